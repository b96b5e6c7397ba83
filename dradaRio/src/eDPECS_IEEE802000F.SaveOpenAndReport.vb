' Stores, reopens, copies, deletes and exports to Excel the protective earthing conductor sizing
' calculations entered on this form. Saved calculations are rows of one table in the shared
' project dataset, found by their Design ID value; eDSaveProjectParameters and
' eDOpenProjectParameters move values between the form and a row. Open, report, copy and delete
' all act on the saved-calculations grid's current row, looking it up again through its DesignID
' cell. Scratch-work files hold a single table as XML and are loaded only when that table's name
' matches. Changes to the project table set the form's Tag to "Data Modified".
Imports dradaRio.dradaRioGlobals
Imports System.Data.OleDb
Imports System.Xml
Partial Public Class eDPECS_IEEE802000F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' A False result from the validity check on the six project-detail controls ends the save
        ' before anything is touched.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", New Control() {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT}) = False Then Exit Sub
        ' Upper-casing happens before the duplicate check, so the check and the stored row both
        ' use the upper-case form.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled for the filter expression, so an ID such as O'B becomes 'O''B'
        ' and matches literally instead of ending the quoted value.
        If dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' Only a Yes answer overwrites; any other answer leaves the existing row untouched and
            ' exits.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Overwriting reuses the matching row, and only element 0 is written below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add() adds an empty row to the table at once; wrapping it in an array means
            ' both branches leave an array, so the next step can always use index 0.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
        ' Runs last, after the row already holds the saved values.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        ' The row that is opened is the grid's CurrentRow, not SelectedRows(0).
        If SavedDataGridT.SelectedRows.Count > 0 Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' When no row matches, nothing is loaded, but the tab switch below still happens.
            If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
            TextExtra = ""
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
            ' Exiting here keeps the warning below for the case where no row is selected.
            Exit Sub
        End If
        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
    End Sub

    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count > 0 Then
            ' An empty result means the dialog was cancelled; the chosen path is read from
            ' eDMainF.eDOpenDlg.Tag from here on.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            ' Either way, the report file is freshly created from the embedded template; an
            ' existing file is deleted first, and a failed delete or failed creation stops the
            ' report.
            If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Call Threading.Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS IEEE80.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS IEEE80.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            End If
            ' The dialog's check box sets dradaRioCommandCheckBox, which is read on the next line.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
            ' With the box unchecked, the Excel interop step runs on the new file before the OLE
            ' DB connection opens.
            If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)

            ' Jet 4.0 with Excel 8.0 properties opens the .xls as a data source; HDR=NO keeps the
            ' first sheet row from being taken as column names. The connection goes in a shared
            ' field, and the Try below closes it even if a write throws.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            Try
            ' Every write below reads only the first matching row.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' Header cells A1 to D7 of sheet PECSIEEE80 hold licensee and project details; each
            ' cell address must match the layout of the embedded template.
            dradaRioReportExcelCellWrite("PECSIEEE80", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("PECSIEEE80", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("PECSIEEE80", "E2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("PECSIEEE80", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "D5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "D7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
            ' Inputs go to column B, rows 10 to 14; material data to rows 16 to 24; results to
            ' rows 26 to 31.
            dradaRioReportExcelCellWrite("PECSIEEE80", "B10", dradaRioRecordRow(0)("Symmetrical S C Current"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B11", dradaRioRecordRow(0)("S C Current Diversion Factor"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B12", dradaRioRecordRow(0)("Current Decrement Factor"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B13", dradaRioRecordRow(0)("S C Current Clearing Time"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B14", dradaRioRecordRow(0)("Ambient Temperature"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B16", dradaRioRecordRow(0)("Grid Earthing Material Type"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B17", dradaRioRecordRow(0)("Material conductivity"))
            ' Rounded to five decimals, so 0.0039312 is written as 0.00393.
            dradaRioReportExcelCellWrite("PECSIEEE80", "B18", Math.Round(dradaRioRecordRow(0)("AlphaR Factor At 20 Deg C"), 5))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B19", dradaRioRecordRow(0)("K at 0"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B20", dradaRioRecordRow(0)("Fusinga temperature Tm"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B21", dradaRioRecordRow(0)("pr 20"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B22", dradaRioRecordRow(0)("TCAP Thermal Capacity"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B23", dradaRioRecordRow(0)("Corrosion Allowance"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B24", dradaRioRecordRow(0)("PEC Shape"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B26", dradaRioRecordRow(0)("Design SC Current"))
            ' Rounded to two decimals, so 45.678 is written as 45.68.
            dradaRioReportExcelCellWrite("PECSIEEE80", "B27", Math.Round(dradaRioRecordRow(0)("Conductor Area Req"), 2))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B28", dradaRioRecordRow(0)("Quentity"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B29", dradaRioRecordRow(0)("Size"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B30", dradaRioRecordRow(0)("Shape"))
            dradaRioReportExcelCellWrite("PECSIEEE80", "B31", dradaRioRecordRow(0)("Cross Section Area"))
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
            Exit Sub
        End If
        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
    End Sub

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Copying needs exactly one selected row; otherwise nothing happens and no message is
        ' shown.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value from 0 up to but not including 1, so 900 * Rnd + 100 lies in
            ' [100, 1000) and Int gives 100 to 999; for example, Rnd = 0.5 gives 550.
            Dim eDCopySuffix As Integer = Int((999 - 100 + 1) * Rnd() + 100)
            ' New suffixes are drawn until the design ID plus suffix is unused; for example, DES1
            ' with 550 is tested as DES1550. The suffix is settled before the user confirms.
            Do While dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDCopySuffix & "'").Length > 0
                eDCopySuffix = Int((999 - 100 + 1) * Rnd() + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Rows.Add}
                ' ItemArray copies every column value, Design ID included, and the next line
                ' replaces the ID.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                ' The new ID is the source ID with the suffix appended as text, e.g. DES1 and 550
                ' give DES1550.
                dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDCopySuffix
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Deletion needs exactly one selected row; anything else shows the message in the Else
        ' branch.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete removes a row that was added and not yet accepted; other rows are
                ' marked deleted until changes are accepted.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly, without rebuilding the grid from the table.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
        End If
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim ProjectDS As DataSet = New DataSet
        ' An empty result means the dialog was cancelled; the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using XMLReader As XmlTextReader = New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, external resources referenced by the XML are not fetched while it
            ' is read.
            XMLReader.XmlResolver = Nothing
            ProjectDS.ReadXml(XMLReader)
            End Using
            ' Only the first table's name is checked and only its first row is loaded; a file
            ' without that row throws, and the Catch reports it.
            If ProjectDS.Tables(0).TableName = "Protective Earthing Conductor Sizing IEEE:80" Then
                eDOpenProjectParameters(ProjectDS.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure while reading or loading gets the same not-a-calculation-file message as
            ' a wrong table name.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        Exit Sub
    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' File.Create returns an open stream, which is closed at once so that WriteXml can open
        ' the same path below.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The row goes into a copy of the table's layout, so the file holds this calculation alone,
        ' under the table name that eDOpenProject_Click checks on load, and the project's table is
        ' left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml writes the cloned table, under its table name, with its single row.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Nothing)
        Exit Sub
    End Sub

End Class
