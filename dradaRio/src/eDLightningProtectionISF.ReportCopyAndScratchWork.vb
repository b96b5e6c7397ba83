' Handlers that act on saved lightning-protection risk assessment records, which live in a shared
' dataset table keyed by Design ID. The report handler copies an embedded Excel template to a
' chosen path, then fills fixed cells of sheet LPIS2309 over a Jet OLE DB connection from the
' record of the grid's current row. The copy and delete handlers add a duplicate of that record
' under a new Design ID or delete it, and both set the form's Tag to "Data Modified". Open and
' save move a single record between the form and an .eDx XML file through DataSet ReadXml and
' DataTable WriteXml. The shared field dradaRioRecordRow is reassigned by the report, copy, delete
' and save handlers, so its contents only mean something inside the handler that last set it.
Imports System.Xml
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls

Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "-> Report Saved Recorded"

    ''' <summary>
    ''' Builds the Excel report for the saved record; each step that fails ends the handler before
    ''' the template is opened, so no connection is left open.
    ''' </summary>
    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click

        ' The guard checks the selected rows, but the record lookup below reads the grid's
        ' CurrentRow.
        If Not SavedDataGridT.SelectedRows.Count > 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub

        ' An empty return means no file was chosen; otherwise the chosen path is read back from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then

            ' An existing file must be deleted first; if the delete helper reports False, the old
            ' file stays and nothing else happens.
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            ' The report always starts from a fresh copy of the embedded template, so any cells
            ' the template does not fill start out as the template left them.
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Lightning Protection IS-2309.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub

        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Lightning Protection IS-2309.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub

        End If

        ' HDR=NO makes Jet treat the first sheet row as data and not as column names, which lets
        ' cells such as A1 be addressed and written.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        '---------------------------------------------------------------------------------------------------------------'

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Rows 1 to 7 combine a label with a licensee value or a record value; the sheet name must
        ' match the one in the template.
        dradaRioReportExcelCellWrite("LPIS2309", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("LPIS2309", "A2", "Phone : " & dradaRioContactNo)

        dradaRioReportExcelCellWrite("LPIS2309", "C2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("LPIS2309", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))

        dradaRioReportExcelCellWrite("LPIS2309", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("LPIS2309", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))

        dradaRioReportExcelCellWrite("LPIS2309", "A6", "Building ID: " & dradaRioRecordRow(0).Item("Equipment ID"))

        dradaRioReportExcelCellWrite("LPIS2309", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("LPIS2309", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' From B10 to B54 each record column is written unchanged into column B; rows 32 and 40
        ' are skipped, and "Thunder Storm Days/Annum" is written twice, to B14 and to B33.
        dradaRioReportExcelCellWrite("LPIS2309", "B10", dradaRioRecordRow(0).Item("Building Length"))
        dradaRioReportExcelCellWrite("LPIS2309", "B11", dradaRioRecordRow(0).Item("Building Width"))
        dradaRioReportExcelCellWrite("LPIS2309", "B12", dradaRioRecordRow(0).Item("Building Height"))

        dradaRioReportExcelCellWrite("LPIS2309", "B13", dradaRioRecordRow(0).Item("Place / Close To"))

        dradaRioReportExcelCellWrite("LPIS2309", "B14", dradaRioRecordRow(0).Item("Thunder Storm Days/Annum"))
        dradaRioReportExcelCellWrite("LPIS2309", "B15", dradaRioRecordRow(0).Item("Lightning Flashes / Annum"))

        dradaRioReportExcelCellWrite("LPIS2309", "B16", dradaRioRecordRow(0).Item("Air Termination Network"))
        dradaRioReportExcelCellWrite("LPIS2309", "B17", dradaRioRecordRow(0).Item("Horizontal Mesh Diamention"))
        dradaRioReportExcelCellWrite("LPIS2309", "B18", dradaRioRecordRow(0).Item("Mounting Height"))
        dradaRioReportExcelCellWrite("LPIS2309", "B19", dradaRioRecordRow(0).Item("Cone of Protection"))

        dradaRioReportExcelCellWrite("LPIS2309", "B20", dradaRioRecordRow(0).Item("Acceptable Risk"))
        dradaRioReportExcelCellWrite("LPIS2309", "B21", dradaRioRecordRow(0).Item("LPS Conductor Shape"))
        dradaRioReportExcelCellWrite("LPIS2309", "B22", dradaRioRecordRow(0).Item("LPS Conductor Size"))

        dradaRioReportExcelCellWrite("LPIS2309", "B23", dradaRioRecordRow(0).Item("Factor A Radio Button"))
        dradaRioReportExcelCellWrite("LPIS2309", "B24", dradaRioRecordRow(0).Item("Factor B Radio Button"))
        dradaRioReportExcelCellWrite("LPIS2309", "B25", dradaRioRecordRow(0).Item("Factor C Radio Button"))
        dradaRioReportExcelCellWrite("LPIS2309", "B26", dradaRioRecordRow(0).Item("Factor D Radio Button"))
        dradaRioReportExcelCellWrite("LPIS2309", "B27", dradaRioRecordRow(0).Item("Factor E Radio Button"))

        dradaRioReportExcelCellWrite("LPIS2309", "B28", dradaRioRecordRow(0).Item("General Arrangement"))

        dradaRioReportExcelCellWrite("LPIS2309", "B29", dradaRioRecordRow(0).Item("Building Height (H1)"))
        dradaRioReportExcelCellWrite("LPIS2309", "B30", dradaRioRecordRow(0).Item("Building Height (H2)"))
        dradaRioReportExcelCellWrite("LPIS2309", "B31", dradaRioRecordRow(0).Item("Building Height (H3)"))

        dradaRioReportExcelCellWrite("LPIS2309", "B33", dradaRioRecordRow(0).Item("Thunder Storm Days/Annum"))
        dradaRioReportExcelCellWrite("LPIS2309", "B34", dradaRioRecordRow(0).Item("Lightning Flashes/sq km per Annum"))
        dradaRioReportExcelCellWrite("LPIS2309", "B35", dradaRioRecordRow(0).Item("Collection Area"))
        dradaRioReportExcelCellWrite("LPIS2309", "B36", dradaRioRecordRow(0).Item("Probability of Lightning Struck"))
        dradaRioReportExcelCellWrite("LPIS2309", "B37", dradaRioRecordRow(0).Item("Weighting Factor"))

        dradaRioReportExcelCellWrite("LPIS2309", "B38", dradaRioRecordRow(0).Item("Overall Risk Factor"))

        dradaRioReportExcelCellWrite("LPIS2309", "B39", dradaRioRecordRow(0).Item("Suggestion"))

        dradaRioReportExcelCellWrite("LPIS2309", "B41", dradaRioRecordRow(0).Item("Total Roof Area"))
        dradaRioReportExcelCellWrite("LPIS2309", "B42", dradaRioRecordRow(0).Item("Protected Zone"))
        dradaRioReportExcelCellWrite("LPIS2309", "B43", dradaRioRecordRow(0).Item("Length of Perimeter conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B44", dradaRioRecordRow(0).Item("Length Wise Conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B45", dradaRioRecordRow(0).Item("Width Wise Conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B46", dradaRioRecordRow(0).Item("No of Down Conductors"))
        dradaRioReportExcelCellWrite("LPIS2309", "B47", dradaRioRecordRow(0).Item("Length Wise Length of Conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B48", dradaRioRecordRow(0).Item("Width Wise Length of Conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B49", dradaRioRecordRow(0).Item("Spacing Between Conductor Length Wise"))
        dradaRioReportExcelCellWrite("LPIS2309", "B50", dradaRioRecordRow(0).Item("Spacing Between Conductor Width Wise"))
        dradaRioReportExcelCellWrite("LPIS2309", "B51", dradaRioRecordRow(0).Item("Total Conductor On Roof"))
        dradaRioReportExcelCellWrite("LPIS2309", "B52", dradaRioRecordRow(0).Item("Length of Down Conductor"))
        dradaRioReportExcelCellWrite("LPIS2309", "B53", dradaRioRecordRow(0).Item("No of Earth Pits"))
        dradaRioReportExcelCellWrite("LPIS2309", "B54", dradaRioRecordRow(0).Item("No of Test Links"))

        ' The arrangement letter chooses one marker row: "A" marks B58, and so on up to "E", which
        ' marks B62; any other value writes no marker.
        Select Case dradaRioRecordRow(0).Item("General Arrangement")
            Case "A" : dradaRioReportExcelCellWrite("LPIS2309", "B58", "Selected")
            Case "B" : dradaRioReportExcelCellWrite("LPIS2309", "B59", "Selected")
            Case "C" : dradaRioReportExcelCellWrite("LPIS2309", "B60", "Selected")
            Case "D" : dradaRioReportExcelCellWrite("LPIS2309", "B61", "Selected")
            Case "E" : dradaRioReportExcelCellWrite("LPIS2309", "B62", "Selected")

        End Select

        ' The connection is closed after the cell writes, or when any of them fails, and before the
        ' success message is shown.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' Only reached when every write succeeded; an exception thrown in the Try block passes on
        ' after the Finally and skips this message.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)


    End Sub

#End Region

#Region "-> Save Selected Record As Different Calculation With DesignID"

    ''' <summary>
    ''' Does nothing, and shows no message, unless exactly one grid row is selected.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As System.Object, e As System.EventArgs) Handles CreateCopyB.Click

        If SavedDataGridT.SelectedRows.Count = 1 Then

            ' Randomize seeds from the timer; Rnd is in [0,1), so Int(900 * Rnd + 100) is between
            ' 100 and 999, e.g. Rnd 0.5 gives 550.
            Randomize()
            Dim RandomNumber As Int32 = CInt(Int(900 * Rnd() + 100))
            ' Retries until the source ID with the number appended is not in the table, e.g. "D1"
            ' with 550 gives "D1550"; the same concatenation is used when the ID is assigned
            ' below.
            Do While dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomNumber).Replace("'", "''") & "'").Length > 0
                RandomNumber = CInt(Int(900 * Rnd() + 100))
            Loop

            ' The suffix is picked before asking; answering No leaves the table unchanged.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                ' Rows.Add() with no arguments appends an empty row to the shared table at once;
                ' the one-element array lets it be reached as dradaRioRecordRow(0).
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Rows.Add()}

                ' The new row's Design ID is still empty here, so the filter finds only the source
                ' row, and all of its column values are copied, the Design ID included.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray

                ' Replaces the copied Design ID with the unique one found by the loop above.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomNumber

                ' Runs only after the copy already has its new Design ID.
                eDProjectCalculationRetrieve()

                Me.Tag = "Data Modified"

            End If

        End If

    End Sub

#End Region

#Region "-> Delete/Remove Particular Selected Record Form DataBase"

    ''' <summary>
    ''' Deletes the record of the current grid row after the user confirms, and removes the selected
    ''' row from the grid as a separate step.
    ''' </summary>
    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click

        If SavedDataGridT.SelectedRows.Count = 1 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" & Convert.ToString(Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete removes a row that was added and never accepted; any other row is
                ' only marked Deleted, which keeps it in the table until changes are accepted.
                dradaRioRecordRow(0).Delete()
                Me.SavedDataGridT.Rows.Remove(Me.SavedDataGridT.SelectedRows(0))

                Me.Tag = "Data Modified"

            End If

        Else

            ' Shown both when no row is selected and when more than one row is selected.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub

#End Region

#Region "-> Open/Retrieve Parameters From Saved dradaRio Scratch Work File (*.eDx)"

    '*****************************************************************************************************************************************'
    'In This Function We Are Passing dradaRio Scratch Work File (*.eDx) To Retrieve Parameters From Saved Project File Record To Calculation   '
    'Function. As .eDx File Contains Records Saved In The XML Based DataSet Table Structure                                                   '
    '*****************************************************************************************************************************************'

    Private Sub eDOpenProject_Click(sender As System.Object, e As System.EventArgs) Handles eDOpenProject.Click

        ' An untyped DataSet takes whatever tables the file describes, so the table name has to be
        ' checked below.
        Dim eDProjectFile As New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try

            ' The Using block closes the reader even when ReadXml throws; with XmlResolver set to
            ' Nothing the reader resolves no external resources that the file references.
            Using eDXMLRead As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            eDXMLRead.XmlResolver = Nothing
            eDProjectFile.ReadXml(eDXMLRead)
            End Using

            ' A file with no tables makes Tables(0) throw, and the Catch reports it as the wrong
            ' file type; the name must equal the table name that the save handler writes.
            If eDProjectFile.Tables(0).TableName = "Lightning Protection Risk Assessment IS:2309" Then

                ' Only the last row, the one most recently saved, is loaded. An empty table makes the
                ' row index invalid, and the Catch below reports this as a wrong file type.
                eDOpenProjectParameters(eDProjectFile.Tables(0).Rows(eDProjectFile.Tables(0).Rows.Count - 1))

            Else : dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub

            End If

        Catch ex As Exception : dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub

        End Try

        ' Reached only after the parameters loaded, since both failure paths exit first.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Clears TextExtra, switches to the first tab and enables the results tab so the loaded
        ' values can be seen.
        Me.TextExtra = ""
        Me.eDTabControl.SelectedIndex = 0
        Me.ResultsTabT.Enabled = True

    End Sub

#End Region

#Region "-> Save All Parameters To dradaRio Scratch Work File (*.eDx) From Calculation"

    '*****************************************************************************************************************************************'
    'In This Function We Are Saving the Selects/Fields/Output Result/Chart etc To dradaRio Scratch File (*.eDx) With XML Table Structured DataSet'
    '*****************************************************************************************************************************************'

    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click

        ' Writes the current form values as a single-row .eDx file; an empty return from the
        ' dialog means no path was chosen.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' Both branches leave an empty file at the path; the stream that File.Create returns is
        ' closed at once, so the handle is released before WriteXml opens the same path.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then

            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' A new row is added to an empty copy of the shared table and filled from the current form
        ' values; the shared table itself is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}

        ' Fills the row from the form's current values; this has to happen before WriteXml, or the
        ' file would hold an empty row.
        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' WriteXml writes only the row just added. The table name becomes the element name that
        ' the open routine checks against.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        Me.TextExtra = ""
        ' Flags the form as modified, as the copy and delete handlers also do.
        Me.Tag = "Data Modified"

        ' Shown only if every step above succeeded; none of them is wrapped in Try, so an
        ' exception ends the handler before this message.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

#End Region

End Class
