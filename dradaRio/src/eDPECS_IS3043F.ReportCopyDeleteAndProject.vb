Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Copy, delete, report and the scratch-work open/save of a protective earthing conductor
''' calculation, as the neutral earthing sibling (eDNeutral_IS3043F) does them on its own table.
''' </summary>
Partial Public Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies the single selected saved record under a new Design ID, made by appending a
    ''' three-digit suffix to the old one. For example, "PEC1" with suffix 457 becomes "PEC1457". No
    ''' other row can already have that ID.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then Return
        ' Seeds Rnd from the system timer so that each run draws a different sequence of suffixes.
        Randomize()
        ' Rnd returns a value in [0, 1), so 900 * Rnd() + 100 falls in [100, 1000). Int then gives
        ' 100..999, which is always three digits.
        Dim eDCopySuffix As Integer = CInt(Int((900 * Rnd()) + 100))
        ' Draws again while the table already holds the candidate ID. Single quotes in the old ID
        ' are doubled so the Select filter string stays valid.
        Do While dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDCopySuffix & "'").Length > 0
            eDCopySuffix = CInt(Int((900 * Rnd()) + 100))
        Loop
        ' The unique suffix is chosen before the user is asked. Any answer other than Yes returns
        ' with the table unchanged.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> Windows.Forms.DialogResult.Yes Then Return
        ' Finds the source record by the unsuffixed ID and takes the first match.
        Dim eDSource As DataRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0)
        ' Rows.Add() with no arguments appends an empty row already attached to the table. The
        ' one-element array keeps dradaRioRecordRow in the array form the rest of the form reads.
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Rows.Add()}
        ' Copies every column, including Design ID, which the next line replaces with the suffixed
        ' value.
        dradaRioRecordRow(0).ItemArray = eDSource.ItemArray.ToArray
        dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDCopySuffix
        ' Runs the same retrieve step as the form load, now after the new row has been added to
        ' the table.
        eDProjectCalculationRetrieve()
        ' With no unsaved marker set, FormClosing turns this Tag into "Modified".
        Tag = "Data Modified"
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row. With none, or with several, it only shows a notice.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ElseIf dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' DataRow.Delete marks the row as deleted in the table. A row that was added and never
            ' accepted is removed outright.
            dradaRioRecordRow(0).Delete()
            ' The grid row is removed separately, so the grid and the table both drop the record.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Tag = "Data Modified"
        End If
    End Sub

    ''' <summary>
    ''' Fills a copy of an embedded Excel template with the selected record, writing cell by cell
    ''' through an OLE DB connection to the workbook.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the dialog was cancelled. Otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag from here on.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted before the template is copied. If deletion fails, the report
        ' stops.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            ' Pauses 500 ms after the delete and before the new file is created at the same path.
            Threading.Thread.Sleep(500)
        End If
        ' Puts a fresh copy of the template at the chosen path. If the copy fails, nothing is
        ' written.
        If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-IS-3043.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        ' The dialog's return value is ignored. The index-page choice is read afterwards from
        ' dradaRioCommandCheckBox.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        ' The Jet 4.0 provider with Excel 8.0 opens .xls workbooks. HDR=NO keeps row 1 as data, so
        ' the cell addresses below match the sheet directly.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' Finally closes the connection even when a cell write throws.
        Try
        ' Looks the record up again by the Design ID of the grid's current row.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A4", "Document Title: Protective Earthing Conductor Sizing (IS 3043:2018)")
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B10", dradaRioRecordRow(0)("Operating Area"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B11", dradaRioRecordRow(0)("Method Of Installation"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B12", dradaRioRecordRow(0)("Earthing Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B13", dradaRioRecordRow(0)("Insulating Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B14", dradaRioRecordRow(0)("Type of Joint"))
        ' Writes the row label in A15 as well as the value, unlike the neighbouring rows, which
        ' receive only values in column B.
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A15", "Short Circuit Current")
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B15", dradaRioRecordRow(0)("Short Circuit Current"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B16", dradaRioRecordRow(0)("Short Circuit Clearing Time"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B17", dradaRioRecordRow(0)("Initial Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B18", dradaRioRecordRow(0)("Final Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B19", dradaRioRecordRow(0)("Shape Of Earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B20", dradaRioRecordRow(0)("PEC Corrosion Protection Criteria"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B21", dradaRioRecordRow(0)("Corrosion Allowance"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B22", dradaRioRecordRow(0)("PEC Material Vs Phase Conductor Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B23", dradaRioRecordRow(0)("Phase Conductor Coss Section"))
        ' Rows 25 to 32 take the stored results. Rows 24 and 28 are skipped, leaving the
        ' template's own content there.
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B25", dradaRioRecordRow(0)("Resulting K Factor"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B26", dradaRioRecordRow(0)("Resulting Current Density"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B27", dradaRioRecordRow(0)("Resulting Cross Section Area Required"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B29", dradaRioRecordRow(0)("Resulting No Of Earth Conductor"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B30", dradaRioRecordRow(0)("Resulting Size"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B31", dradaRioRecordRow(0)("Resulting Shape"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B32", dradaRioRecordRow(0)("Resulting Cross Section Area"))
        Finally
        dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    ''' <summary>
    ''' Loads one calculation from an .eDx XML file into the inputs through eDOpenProjectParameters.
    ''' The open and save handlers only work together because save writes a table with the same
    ''' name.
    ''' </summary>
    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Return
        Try
            Using eDXMLFileReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' Stops the reader from fetching external resources that the file refers to.
            eDXMLFileReader.XmlResolver = Nothing
            eDDataSet.ReadXml(eDXMLFileReader)
            End Using
            ' A wrong table name raises an error here. A file with no table or no row fails on the
            ' indexing instead. Both cases land in the catch block with the same message.
            If eDDataSet.Tables(0).TableName <> "Protective Earthing Conductor Sizing IS:3043" Then Throw New InvalidDataException()
            ' Only the first row of the file is used.
            eDOpenProjectParameters(eDDataSet.Tables(0).Rows(0))
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Clears the unsaved marker, so values just loaded do not trigger the close prompt.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Saves the current inputs as a one-row XML file that eDOpenProject can read back.
    ''' </summary>
    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Return
        ' The old file is removed and an empty one is created and closed before WriteXml writes to
        ' the path.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then File.Delete(eDMainF.eDOpenDlg.Tag)
        File.Create(eDMainF.eDOpenDlg.Tag).Close()
        ' Clone copies the schema and the table name but no rows, so only the current inputs are
        ' written.
        Dim eDTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Clone()
        ' Rows.Add() attaches an empty row, which eDSaveProjectParameters then fills from the
        ' form.
        eDSaveProjectParameters(eDTable.Rows.Add())
        eDTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        ' Clears the unsaved marker but sets Tag to "Data Modified", so a later close records
        ' "Modified".
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
