' Handles the back-pressure form's actions on saved calculations and on scratch-work files. A
' selected row of the saved-calculations grid is looked up by its Design ID in the shared "DG Set
' Exhaust Pipe Back Pressure" table. That row is then written into a fresh copy of an embedded
' Excel template, duplicated under a new ID, or deleted, and edits to the table set the form's Tag
' to "Data Modified". Scratch-work files are XML holding one row of that table's structure, filled
' from the form by eDSaveProjectParameters and read back through eDOpenProjectParameters, with
' each file dialog leaving its chosen path in eDMainF.eDOpenDlg.Tag for the later steps.
Imports System.Windows.Forms
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb
Imports System.Xml
Imports eDMathParser
Imports System.Math
Imports System.Collections.Generic
Imports System.Threading.Thread
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO.OpenXML.Schema
Imports unvell.ReoGrid.Formula
Imports unvell.ReoGrid.Utility
Imports unvell.ReoGrid.IO.OpenXML
Imports unvell.ReoGrid.IO

Partial Public Class eDDGBackPresureCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Builds an Excel report for the selected saved calculation by copying the template to the
    ''' chosen path and writing header text, stored inputs and results into fixed cells of its "DG
    ''' back pressure" sheet.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the dialog was cancelled; otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted before the template is copied, and if that delete does not
        ' succeed nothing is written.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Back Pressure.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Back Pressure.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' Jet 4.0 with Excel 8.0 opens the .xls as a database; HDR=NO treats the first row as
        ' ordinary data, so cells from A1 down can be addressed. The connection is opened before
        ' the cell writes and closed in Finally even if one of them throws.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try
        ' Single quotes in the ID are doubled so the filter stays a valid string literal, e.g.
        ' O'Neil becomes 'O''Neil'; appending "" turns a Nothing cell value into an empty string.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        ' Rows 1 to 2 take the licensee details and rows 3 to 7 identify the record.
        dradaRioReportExcelCellWrite("DG back pressure", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("DG back pressure", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("DG back pressure", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("DG back pressure", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))

        dradaRioReportExcelCellWrite("DG back pressure", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("DG back pressure", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))

        dradaRioReportExcelCellWrite("DG back pressure", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))

        dradaRioReportExcelCellWrite("DG back pressure", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("DG back pressure", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' Column B rows 9 to 15 receive the stored inputs and rows 17 to 19 the results; the
        ' column names, spelling included, must match the table's columns exactly.
        dradaRioReportExcelCellWrite("DG back pressure", "B9", dradaRioRecordRow(0).Item("Exhuast Gas Flow"))
        dradaRioReportExcelCellWrite("DG back pressure", "B10", dradaRioRecordRow(0).Item("Exhuast Gas Temperature"))
        dradaRioReportExcelCellWrite("DG back pressure", "B11", dradaRioRecordRow(0).Item("Pipe Diameter"))
        dradaRioReportExcelCellWrite("DG back pressure", "B12", dradaRioRecordRow(0).Item("Pipe Length"))
        dradaRioReportExcelCellWrite("DG back pressure", "B13", dradaRioRecordRow(0).Item("No of 45 o Bands"))
        dradaRioReportExcelCellWrite("DG back pressure", "B14", dradaRioRecordRow(0).Item("No of 90 o Bands"))
        dradaRioReportExcelCellWrite("DG back pressure", "B15", dradaRioRecordRow(0).Item("Exhuast Silencer Size"))
        dradaRioReportExcelCellWrite("DG back pressure", "B17", dradaRioRecordRow(0).Item("Total Pipe Exhuast Back Pressure"))
        dradaRioReportExcelCellWrite("DG back pressure", "B18", dradaRioRecordRow(0).Item("Silencer Back Pressure"))
        dradaRioReportExcelCellWrite("DG back pressure", "B19", dradaRioRecordRow(0).Item("Total Exhuast System Back Pressure"))

        Finally
            dradaRioReportXLSConnection.Close()
        End Try


        ' Reached only when every write succeeded; an exception leaves the method after Finally
        ' closes the connection, so this message is not shown.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub
    ''' <summary>
    ''' Duplicates the selected record under a new Design ID formed by appending a random
    ''' three-digit suffix to the current one.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value in [0, 1), so the suffix falls in 100 to 999; e.g. Rnd = 0.5
            ' gives 550, turning "DG1" into "DG1550".
            Dim DuplicateRecordNumber As Integer = Int(Rnd() * 900 + 100)
            ' Draws again until no existing row carries the candidate ID.
            Do While dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & DuplicateRecordNumber, "'", "''") & "'").Length > 0
                DuplicateRecordNumber = Int(Rnd() * 900 + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                ' Rows.Add() appends an empty row to the shared table, and ItemArray then copies
                ' every value of the source row, including its Design ID, which the next line
                ' replaces so the two IDs differ.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Rows.Add()}
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & DuplicateRecordNumber
                ' The copy is already in the table when eDProjectCalculationRetrieve runs; Tag is
                ' set as for the other table edits.
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only when exactly one grid row is selected; otherwise an information message is shown.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        If SavedDataGridT.SelectedRows.Count = 1 Then
            If SavedDataGridT.SelectedRows.Count = 1 Then
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                    dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
                    ' DataRow.Delete removes a newly added row outright and marks any other row as
                    ' Deleted until changes are accepted; the grid row is removed separately.
                    dradaRioRecordRow(0).Delete()
                    SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                    Tag = "Data Modified"
                End If
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Reads a scratch-work XML file into a new DataSet and loads its first row into the form when
    ''' its first table has the expected name.
    ''' </summary>
    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDCalcDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDCalcReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With DTD processing prohibited, a file containing a DOCTYPE makes ReadXml throw,
            ' which the Catch below reports.
            eDCalcReader.DtdProcessing = DtdProcessing.Prohibit
            eDCalcDataSet.ReadXml(eDCalcReader)
            End Using
            ' Only the first table is checked, and only its first row is loaded. A file holds only
            ' the calculation that was saved into it.
            If eDCalcDataSet.Tables(0).TableName = "DG Set Exhaust Pipe Back Pressure" Then
                eDOpenProjectParameters(eDCalcDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' TextExtra is cleared and the first tab selected only after a successful load.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes the form's current values to a scratch-work XML file at the chosen path.
    ''' </summary>
    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' The target is always left as an empty file; Close releases the handle File.Create opened
        ' so WriteXml can open the path itself.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The form is saved as a row of a copy of the table's structure, so the shared table is
        ' left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml writes only that row. Because no schema is written, opening the file infers
        ' every column as a string.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        ' Clears TextExtra as a successful open does and sets Tag to "Data Modified" before
        ' confirming the save.
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub




End Class
