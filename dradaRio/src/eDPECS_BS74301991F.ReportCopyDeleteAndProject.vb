' Handles the buttons of the protective earthing conductor sizing form. It writes the selected
' saved calculation into an Excel report, copies it under a new Design ID, deletes it, exports
' worksheet cells to Excel, and saves or opens a calculation as a one-design XML file. Each file
' action first calls dradaRioOpenSaveDLG and goes on only when it returns non-empty, then reads
' the chosen path from eDMainF.eDOpenDlg.Tag. The Excel paths follow one order: a template is
' written from an embedded resource, dradaRioReportXLSConnection is opened, cells are written with
' dradaRioReportExcelCellWrite, and the connection is closed in Finally. The handlers share
' dradaRioRecordRow to hold the row they are working on, and the copy, delete and save handlers
' set MyBase.Tag to "Data Modified".
#Region "Imports"
Imports System.Threading
Imports System.IO
Imports System.Xml
Imports Crainiate.Diagramming
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms.DataVisualization.Charting
#End Region

Partial Public Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Generate Report"
    ''' <summary>
    ''' Builds the report from the grid's current row, so a selection is required before any dialog
    ''' opens. An existing file at the chosen path is replaced by the template. If the delete helper
    ''' or the template writer returns False, the handler stops before any connection is made.
    ''' </summary>
    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click
        'Part 1 of 7 - Create Excel Application
        If SavedDataGridT.SelectedRows.Count <= 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok") : Exit Sub
        'Opens Dialog To Prompt User To Select Spreadsheet Name
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-BS-7430-1991.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-BS-7430-1991.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        'To Export With/Out Index Page
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", , , , , , , "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' The checkbox is read right after the options dialog closes. When "Export Index Page" is
        ' left unchecked, dradaRioExcelInterOp runs on the new file with 1 before the OLE DB
        ' connection opens. When it is checked, the template stays as written.
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        'Part 2 of 7 - Connect To XLS
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        'Part 3 of 7 - Open Connection
        dradaRioReportXLSConnection.Open()
        Try
        'Part 4 of 7 - Copy Datatable To XLS Table
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        'Part 5 Of 7 - Copy Table Cells To XLS Cells
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "C2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))

        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' B10 to B21 get the calculation inputs in row order. The column names are matched exactly
        ' as they are spelled in the table, including "Phase Conductor Coss Section".
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B10", dradaRioRecordRow(0).Item("Operating Area"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B11", dradaRioRecordRow(0).Item("Method Of Installation"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B12", dradaRioRecordRow(0).Item("Earthing Material"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B13", dradaRioRecordRow(0).Item("Insulating Material"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B14", dradaRioRecordRow(0).Item("Type of Joint"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B15", dradaRioRecordRow(0).Item("Short Circuit Current"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B16", dradaRioRecordRow(0).Item("Short Circuit Clearing Time"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B17", dradaRioRecordRow(0).Item("Initial Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B18", dradaRioRecordRow(0).Item("Final Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B19", dradaRioRecordRow(0).Item("Shape Of Earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B20", dradaRioRecordRow(0).Item("Corrosion Allowance"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B21", dradaRioRecordRow(0).Item("Phase Conductor Coss Section"))

        ' B23 to B25 get the derived K factor, current density and required area. B27 to B30 get
        ' the chosen conductor, and B29 repeats the electrode shape already written to B19.
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B23", dradaRioRecordRow(0).Item("Resulting K Factor"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B24", dradaRioRecordRow(0).Item("Resulting Current Density"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B25", dradaRioRecordRow(0).Item("Resulting Cross Section Area Required"))

        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B27", dradaRioRecordRow(0).Item("Resulting No Of Earth Conductor"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B28", dradaRioRecordRow(0).Item("Resulting Size"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B29", dradaRioRecordRow(0).Item("Shape Of Earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizingBS7430", "B30", dradaRioRecordRow(0).Item("Resulting Cross Section Area"))
        Finally
        ' The connection is closed after every cell is written, or when a write fails.
        dradaRioReportXLSConnection.Close()
        End Try
        ' Reached only when every write succeeded. An exception leaves the handler after Finally,
        ' so no success message is shown.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok")
    End Sub

#End Region

    ''' <summary>
    ''' The copy gets the old Design ID with a three-digit number appended. Rnd returns a value in
    ''' [0,1), so 900*Rnd+100 lies in [100,1000) and Int gives 100 to 999. For example, ID EQ1 with
    ''' a draw of 0.3712 gives 434.08, then 434, so the new ID is EQ1434.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As System.Object, e As System.EventArgs) Handles CreateCopyB.Click
        'Copy Selected Calculation Under A New Design ID
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        ' Seeds Rnd from the system timer so repeated runs do not draw the same sequence.
        Randomize()
        Dim eDRandomNumber As Integer = Int(900 * Rnd() + 100)
        ' Draws again while the table already holds the candidate ID, so the new ID is free before
        ' the user is asked.
        Do While dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDRandomNumber & "'").Length > 0
            eDRandomNumber = Int(900 * Rnd() + 100)
        Loop
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, , "Yes", "No") = Windows.Forms.DialogResult.Yes Then
            'Add Record  Set 0
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Rows.Add()}
            ' Rows.Add() appends an empty row, and the whole ItemArray of the source row is copied
            ' into it. The Design ID must be overwritten after this copy; otherwise the copy would
            ' keep the source's ID.
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray.ToArray
            dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomNumber
            ' Called only once the new row is fully filled in.
            eDProjectCalculationRetrieve()
            '--------------------------------------------------------------------------
            MyBase.TextExtra = ""
            ' The delete and save handlers set the same Tag marker.
            MyBase.Tag = "Data Modified"
        End If
    End Sub

    ''' <summary>
    ''' Works on exactly one selected row and asks for confirmation before changing anything.
    ''' </summary>
    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click
        'Delete From Tools Table And DataGridView
        If SavedDataGridT.SelectedRows.Count <> 1 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok") : Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, , "Yes", "No", , , , , , , , "Permanently Deletes Calculation", , MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            ' The row is found by Design ID with quotes escaped, as in the report handler.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' DataRow.Delete marks an existing row as Deleted, while a row added since the last
            ' AcceptChanges is removed outright.
            dradaRioRecordRow(0).Delete()
            ' The grid row is removed on its own; this handler does not rebuild the grid from the
            ' table.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            MyBase.Tag = "Data Modified"
        End If
    End Sub

#Region "Export To Excel"
    ''' <summary>
    ''' Needs no grid selection, because it copies the live worksheet rather than a saved row. It
    ''' also uses a different template, which must contain a sheet named BS7430.
    ''' </summary>
    Private Sub ExportExcelB_Click(sender As System.Object, e As System.EventArgs) Handles ExportExcelB.Click
        'Part 1 of 9 - Create Excel Application
        'Opens Dialog To Prompt User To Select Spreadsheet Name
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Special Calculation-BS7430-2011.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Special Calculation-BS7430-2011.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If

        'Part 2 of 9 - Connect To XLS
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        'Part 3 of 9 - Open Connection
        dradaRioReportXLSConnection.Open()
        Try
        'Part 4 Of 9 Copy Cells
        dradaRioReportExcelCellWrite("BS7430", "C9", eDWorkSheet.Cells("C9").Data)
        dradaRioReportExcelCellWrite("BS7430", "C10", eDWorkSheet.Cells("C10").Data)
        dradaRioReportExcelCellWrite("BS7430", "C11", eDWorkSheet.Cells("C11").Data)
        dradaRioReportExcelCellWrite("BS7430", "C12", eDWorkSheet.Cells("C12").Data)
        dradaRioReportExcelCellWrite("BS7430", "C13", eDWorkSheet.Cells("C13").Data)
        dradaRioReportExcelCellWrite("BS7430", "C14", eDWorkSheet.Cells("C14").Data)
        dradaRioReportExcelCellWrite("BS7430", "C15", eDWorkSheet.Cells("C15").Data)
        dradaRioReportExcelCellWrite("BS7430", "C16", eDWorkSheet.Cells("C16").Data)

        Finally
        ' Runs whether or not a write throws, but only after Open succeeded, since Open sits
        ' before the Try.
        dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Calculation Exported To Excel Sucessfully !!!", MessageBoxIcon.Information, "Ok")
    End Sub
#End Region

#Region "Opens Saved Project TextFile"
    ''' <summary>
    ''' The file is read into a temporary DataSet, so a rejected file never touches the project's
    ''' tables.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As System.Object, e As System.EventArgs) Handles eDOpenProject.Click
        'WorkAround To ClearDataSet Contents
        Dim eDTempDS As New DataSet(), eDXmlReader As XmlTextReader = Nothing
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try 'Checks Whether Opened File Is dradaRio Calculation File
            eDXmlReader = New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' A file that contains a DTD makes ReadXml throw, and the Catch reports it as not a
            ' calculation file.
            eDXmlReader.DtdProcessing = DtdProcessing.Prohibit
            eDTempDS.ReadXml(eDXmlReader)
            ' Only the first table's name is checked and only its last row is loaded. An empty
            ' table makes the row lookup throw, which the Catch reports as not a calculation file.
            If eDTempDS.Tables(0).TableName = "Protective Earthing Conductor Sizing BS:7430" Then
                ' Only the last row is applied; a file holding three rows loads the row at index
                ' 2. The save handler writes one row, so its files load that row.
                eDOpenProjectParameters(eDTempDS.Tables(0).Rows(eDTempDS.Tables(0).Rows.Count - 1))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
            Exit Sub
        Finally
            ' Runs on every path, including both Exit Sub branches, so the file handle is
            ' released.
            If eDXmlReader IsNot Nothing Then eDXmlReader.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok")
        ' Clears TextExtra and shows the first tab, but only after a successful load.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub
#End Region

    ''' <summary>
    ''' Saves the form's current parameters, not a grid selection, to a new .eDx file.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click
        'Opens Dialog To Prompt User To Select File Name To Save Calculation
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Any existing file is replaced by an empty one. File.Create returns an open FileStream,
        ' which is closed at once so that WriteXml can open the path.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        'Add Record  Set 0
        ' The row goes into a copy of the table's layout, so the file holds this design alone and
        ' the project's table is left as it was. Opening a file loads its last row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml writes the table under its own name. The open handler checks
        ' Tables(0).TableName against that same name, so the two strings must stay identical.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        MyBase.TextExtra = ""
        ' Sets the same "Data Modified" marker as the copy and delete handlers.
        MyBase.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok")
    End Sub

End Class
