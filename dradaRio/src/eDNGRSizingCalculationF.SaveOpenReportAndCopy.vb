' Keeps NGR sizing designs as rows of the shared "NGR Sizing" table, keyed by Design ID, and moves
' them between that table, the form's controls, an Excel report and an XML scratch file. Each
' handler finds its record with a Select filter on Design ID and puts the matches in the shared
' dradaRioRecordRow array, then works on element 0. eDProjectCalculationRetrieve rebuilds the
' saved-designs grid from the table after a save or copy, while delete removes the grid row
' directly. Save, copy and delete set Me.Tag to "Data Modified", while open, report and XML import
' leave the table unchanged.
Imports System.IO
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Toolkit
Imports unvell.ReoGrid
Imports Crainiate.Diagramming.Forms.Nodes
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Math


Partial Public Class eDNGRSizingCalculationF
    Inherits KryptonForm

    ''' <summary>
    ''' Copies one design row into the input controls. OpenB_Click passes a row from the project
    ''' table and eDOpenProject_Click passes a row read from XML, so both sources must use these
    ''' exact column names. Only Remarks is converted so that a null becomes an empty box; every
    ''' other column is assigned directly.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        Me.ProjectNameT.Text = eDRow("Project Name")
        Me.DesignIDT.Text = eDRow("Design ID")
        Me.RevisionNoT.Text = eDRow("Revision No")
        Me.RevisionDateT.Text = eDRow("Revision Date")
        Me.DesignByT.Text = eDRow("Design By")
        Me.EquipmentIDT.Text = eDRow("Equipment ID")
        Me.DeviceT.Text = eDRow("Device")
        Me.RatingT.Value = eDRow("Rating")
        Me.VoltageHVT.Value = eDRow("VoltageHV")
        Me.VoltageLVT.Value = eDRow("VoltageLV")
        Me.AllowedFaultCurrentHVT.Value = eDRow("Allowed Fault CurrentHV(IFL)")
        Me.AllowedFaultCurrentLVT.Value = eDRow("Allowed Fault CurrentLV(IFL)")
        Me.AllowedFaultCurrentAHVTT.Value = eDRow("Allowed Fault CurrentHV(A)")
        Me.AllowedFaultCurrentALVTT.Value = eDRow("Allowed Fault CurrentLV(A)")
        Me.FullLoadCurrentHVTT.Value = eDRow("Full Load Current(A)1")
        Me.FullLoadCurrentLVTT.Value = eDRow("Full Load Current(A)2")
        Me.PWndUnProtectHVTT.Value = eDRow("Wdg UnProtected(%)1")
        Me.PWndUnProtectLVTT.Value = eDRow("Wdg UnProtected(%)2")
        Me.NGRHVTT.Value = eDRow("NGR Value(Ohm)1")
        Me.NGRLVTT.Value = eDRow("NGR Value(Ohm)2")
        ' A null Remarks gives an empty box, not the previous design's text.
        Me.RemarksT.Text = Convert.ToString(eDRow("Remarks"))
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch, so clearing first stops repeated calls from appending
    ''' duplicate rows. ToTable(True, ...) keeps only distinct combinations of the four columns, and
    ''' it reads through DefaultView, which by default leaves out rows marked deleted. Grid row i
    ''' matches eDDataTable row i and gets header i+1, so three designs show headers "1", "2" and
    ''' "3".
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        Me.SavedDataGridT.Rows.Clear()
        With dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("NGR Sizing")
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
            For i As Integer = 0 To eDDataTable.Rows.Count - 1
                Me.SavedDataGridT.Rows.Add()
                Me.SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString(i + 1)
                Me.SavedDataGridT.Rows(i).Height = 20
                Me.SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDDataTable.Rows(i).Item("Project Name")
                Me.SavedDataGridT.Rows(i).Cells("DesignID").Value = eDDataTable.Rows(i).Item("Design ID")
                Me.SavedDataGridT.Rows(i).Cells("RevisionNo").Value = eDDataTable.Rows(i).Item("Revision No")
                Me.SavedDataGridT.Rows(i).Cells("RevisionDate").Value = eDDataTable.Rows(i).Item("Revision Date")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Checks the six required fields in order and stops at the first empty one. The Design ID is
    ''' upper-cased and written back to the box, so the key that is looked up and stored is the one
    ''' shown. An existing ID needs the user to confirm before its first match is overwritten. A new
    ''' ID gets a fresh row from Rows.Add, which is wrapped in a one-element array so that
    ''' dradaRioRecordRow(0) works on both paths.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Project Name", ProjectNameT) Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design ID", DesignIDT) Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision No", RevisionNoT) Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision Date", RevisionDateT) Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Equipment ID", EquipmentIDT) Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design By", DesignByT) Then Exit Sub

        Me.DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Doubling single quotes keeps an apostrophe inside the filter literal, so O'B becomes
        ' 'O''B' instead of ending the string early.
        If dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & Me.DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & Me.DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & Me.DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add with no values appends a row of column defaults, and
            ' eDSaveProjectParameters then fills it in.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("NGR Sizing").Rows.Add}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the grid so that a newly added Design ID appears in it.
        eDProjectCalculationRetrieve()
    End Sub

    ''' <summary>
    ''' Needs a selected grid row, but takes the Design ID from CurrentRow. If no record matches,
    ''' the controls keep whatever they already held.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        ' Runs the device selection handler by hand, so anything it does when the device changes
        ' also happens for the device that was just loaded.
        DeviceT_SelectionChangeCommitted(sender, e)
        Me.TextExtra = ""
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the chosen design into a new copy of the embedded template "dradaRio.eD-NGR.xls". If
    ''' the chosen file already exists, it is deleted before the copy is made, and the handler stops
    ''' if either the delete or the copy fails. The workbook is opened through the Jet OLE DB
    ''' provider with HDR=NO, so cells are addressed by sheet name and cell reference rather than by
    ''' column headers.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' An empty result means the dialog was cancelled. Otherwise the chosen path is read
            ' back from eDMainF.eDOpenDlg.Tag.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            If File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Threading.Thread.Sleep(500)
                If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-NGR.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Else
                If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-NGR.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
            End If
            ' The connection is opened before the Try, and the Finally closes it whatever happens
            ' while the cells are written.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            Try
            ' If no record matches, indexing element 0 throws. The Finally still closes the
            ' connection, but the success message is not shown.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            dradaRioReportExcelCellWrite("NGR", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("NGR", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("NGR", "C2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("NGR", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("NGR", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("NGR", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("NGR", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("NGR", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("NGR", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
            ' The text comparison is exact. Any device other than "Transformer" writes only its HV
            ' values and puts "Not Applicable" in the LV cells B13, B15, B18, B20, B22 and B24.
            ' Cell B16 is not written on either branch.
            If dradaRioRecordRow(0).Item("Device") = "Transformer" Then
                dradaRioReportExcelCellWrite("NGR", "B10", dradaRioRecordRow(0).Item("Rating"))
                dradaRioReportExcelCellWrite("NGR", "B11", dradaRioRecordRow(0).Item("Device"))
                dradaRioReportExcelCellWrite("NGR", "B12", dradaRioRecordRow(0).Item("VoltageHV"))
                dradaRioReportExcelCellWrite("NGR", "B13", dradaRioRecordRow(0).Item("VoltageLV"))
                dradaRioReportExcelCellWrite("NGR", "B14", dradaRioRecordRow(0).Item("Allowed Fault CurrentHV(IFL)"))
                dradaRioReportExcelCellWrite("NGR", "B15", dradaRioRecordRow(0).Item("Allowed Fault CurrentLV(IFL)"))
                dradaRioReportExcelCellWrite("NGR", "B17", dradaRioRecordRow(0).Item("Allowed Fault CurrentHV(A)"))
                dradaRioReportExcelCellWrite("NGR", "B18", dradaRioRecordRow(0).Item("Allowed Fault CurrentLV(A)"))
                dradaRioReportExcelCellWrite("NGR", "B19", dradaRioRecordRow(0).Item("Full Load Current(A)1"))
                dradaRioReportExcelCellWrite("NGR", "B20", dradaRioRecordRow(0).Item("Full Load Current(A)2"))
                dradaRioReportExcelCellWrite("NGR", "B21", dradaRioRecordRow(0).Item("Wdg UnProtected(%)1"))
                dradaRioReportExcelCellWrite("NGR", "B22", dradaRioRecordRow(0).Item("Wdg UnProtected(%)2"))
                dradaRioReportExcelCellWrite("NGR", "B23", dradaRioRecordRow(0).Item("NGR Value(Ohm)1"))
                dradaRioReportExcelCellWrite("NGR", "B24", dradaRioRecordRow(0).Item("NGR Value(Ohm)2"))
            Else
                dradaRioReportExcelCellWrite("NGR", "B10", dradaRioRecordRow(0).Item("Rating"))
                dradaRioReportExcelCellWrite("NGR", "B11", dradaRioRecordRow(0).Item("Device"))
                dradaRioReportExcelCellWrite("NGR", "B12", dradaRioRecordRow(0).Item("VoltageHV"))
                dradaRioReportExcelCellWrite("NGR", "B13", "Not Applicable")
                dradaRioReportExcelCellWrite("NGR", "B14", dradaRioRecordRow(0).Item("Allowed Fault CurrentHV(IFL)"))
                dradaRioReportExcelCellWrite("NGR", "B15", "Not Applicable")
                dradaRioReportExcelCellWrite("NGR", "B17", dradaRioRecordRow(0).Item("Allowed Fault CurrentHV(A)"))
                dradaRioReportExcelCellWrite("NGR", "B18", "Not Applicable")
                dradaRioReportExcelCellWrite("NGR", "B19", dradaRioRecordRow(0).Item("Full Load Current(A)1"))
                dradaRioReportExcelCellWrite("NGR", "B20", "Not Applicable")
                dradaRioReportExcelCellWrite("NGR", "B21", dradaRioRecordRow(0).Item("Wdg UnProtected(%)1"))
                dradaRioReportExcelCellWrite("NGR", "B22", "Not Applicable")
                dradaRioReportExcelCellWrite("NGR", "B23", dradaRioRecordRow(0).Item("NGR Value(Ohm)1"))
                dradaRioReportExcelCellWrite("NGR", "B24", "Not Applicable")
            End If
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless exactly one grid row is selected. A free suffix is chosen before the
    ''' user is asked, so cancelling simply discards it.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        Dim RandomNo As Integer
        If Not SavedDataGridT.SelectedRows.Count = 1 Then
            Exit Sub
        Else
            Randomize()
            Do
                ' Rnd returns a value in [0,1), so Int(900*Rnd + 100) falls between 100 and 999.
                ' For example, Rnd = 0.5 gives Int(550) = 550, which turns ID "T1" into "T1550".
                ' The loop keeps drawing until no record has that ID.
                RandomNo = CType(Int((((999 - 100) + 1) * Rnd()) + 100), Integer)
            Loop While dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & RandomNo).Replace("'", "''") & "'").Length > 0
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                With dradaRioProjectToolsDataSet.Tables("NGR Sizing")
                    ' The new row is appended first, then takes a copy of the source row's values,
                    ' and only then gets its new Design ID. Because the ID is replaced last, the
                    ' copy matches the source in every other column.
                    dradaRioRecordRow = New DataRow() {.Rows.Add}
                    dradaRioRecordRow(0).ItemArray = .Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                    ' The & operator joins the ID and the number as text, so the copy's ID is not
                    ' upper-cased the way Save does it.
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomNo
                End With
                eDProjectCalculationRetrieve()
                Me.Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works only with exactly one selected row and asks the user to confirm. DataRow.Delete marks
    ''' a saved row as deleted and removes a row that was added and never accepted. The grid row is
    ''' then removed directly instead of rebuilding the grid.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' If no record matches the Design ID, indexing element 0 throws.
                dradaRioRecordRow(0).Delete()
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Loads a single design from an .eDx XML file into the controls, without adding it to the
    ''' project table. Only the first row of the first table is read, and that table must be named
    ''' "NGR Sizing".
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDImportDataSet As New System.Data.DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDXMLReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' Setting XmlResolver to Nothing stops the reader from fetching external DTDs or
            ' entities named in the file.
            eDXMLReader.XmlResolver = Nothing
            eDImportDataSet.ReadXml(eDXMLReader)
            If eDImportDataSet.Tables(0).TableName = "NGR Sizing" Then
                eDOpenProjectParameters(eDImportDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                ' Leaving from inside the Using still disposes the reader.
                Exit Sub
            End If
            End Using
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        ' Switches to the first tab and enables the Results tab, but unlike OpenB_Click it does
        ' not enable SavedTabT.
        Me.eDTabControl.SelectedIndex = 0
        Me.ResultsTabT.Enabled = True
    End Sub

End Class
