' Handles the calculation menu of the equipment foundation sizing form: opening, reporting,
' copying and deleting stored calculations, and loading or saving a single calculation as a
' scratch file. Stored calculations sit in the shared "Equipment Foundation Sizing" table of
' dradaRioProjectToolsDataSet and are found by the Design ID in the grid's current row. File
' handlers call dradaRioOpenSaveDLG first, treat an empty return as cancel, then read the chosen
' path from eDMainF.eDOpenDlg.Tag. eDOpenProjectParameters and eDSaveProjectParameters move a
' calculation between a DataRow and the form, and copy, delete and scratch-save set Me.Tag to
' "Data Modified".
Imports System.IO
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Math
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Toolkit
Imports System.Xml
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Navigator

Partial Public Class eDEquipmentFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ' Calculation Menu Buttons ------------------------------------------------------------------------------

    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click

        ' The guard only checks that some row is selected; the record itself is taken from
        ' CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
        Else
            ' Single quotes are doubled for the Select filter, so a Design ID of O'Neil gives
            ' [Design ID]='O''Neil'; appending "" turns a null cell value into an empty string
            ' instead of failing.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' When no stored row matches, nothing is loaded, but the tab switch and enabling below
            ' still run.
            If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
            Me.TextExtra = ""
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
            ResultsTabT.Enabled = True

        End If

    End Sub

    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        ' With nothing selected, the handler shows the message and returns before any file dialog
        ' appears.
        If SavedDataGridT.SelectedRows.Count <= 0 Then Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing report file must be deleted before the template is written to the same path;
        ' if the delete reports failure the report is abandoned, and the half-second pause comes
        ' before the template is recreated.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Equipment Foundation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Equipment Foundation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If


        ' HDR=NO keeps Jet from treating the first sheet row as column headers, so fixed cells
        ' such as A1 are addressed as data.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")

        ' Opening before the Try means the Finally only ever closes a connection that actually
        ' opened.
        dradaRioReportXLSConnection.Open()
        Try

        ' Looks the record up again the same way as opening does; every write below reads row 0 of
        ' the result.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        dradaRioReportExcelCellWrite("foundation", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("foundation", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("foundation", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("foundation", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("foundation", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("foundation", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("foundation", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("foundation", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("foundation", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
        ' These column names join words with ChrW(160), a non-breaking space, and must match the
        ' table's column names exactly or the Item lookup fails.
        dradaRioReportExcelCellWrite("foundation", "B9", dradaRioRecordRow(0).Item("Equipment" & ChrW(160) & "Name"))
        dradaRioReportExcelCellWrite("foundation", "B10", dradaRioRecordRow(0).Item("Equipment" & ChrW(160) & "Weight"))
        dradaRioReportExcelCellWrite("foundation", "C10", dradaRioRecordRow(0).Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "Unit"))
        dradaRioReportExcelCellWrite("foundation", "B11", dradaRioRecordRow(0).Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length"))
        dradaRioReportExcelCellWrite("foundation", "C11", dradaRioRecordRow(0).Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Unit"))
        dradaRioReportExcelCellWrite("foundation", "B12", dradaRioRecordRow(0).Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width"))
        dradaRioReportExcelCellWrite("foundation", "B13", dradaRioRecordRow(0).Item("Nature of Soil"))
        dradaRioReportExcelCellWrite("foundation", "B14", dradaRioRecordRow(0).Item("Soil Bearing Capacity"))
        dradaRioReportExcelCellWrite("foundation", "B15", dradaRioRecordRow(0).Item("Foundation Type"))
        dradaRioReportExcelCellWrite("foundation", "B16", dradaRioRecordRow(0).Item("Foundation Length"))
        dradaRioReportExcelCellWrite("foundation", "C16", dradaRioRecordRow(0).Item("Foundation Unit"))
        dradaRioReportExcelCellWrite("foundation", "B17", dradaRioRecordRow(0).Item("Foundation Width"))
        dradaRioReportExcelCellWrite("foundation", "B18", dradaRioRecordRow(0).Item("Min Foundation Depth"))
        dradaRioReportExcelCellWrite("foundation", "C18", dradaRioRecordRow(0).Item("Min Foundation Depth Unit"))
        dradaRioReportExcelCellWrite("foundation", "B19", dradaRioRecordRow(0).Item("Foundation" & ChrW(160) & "Weight"))
        dradaRioReportExcelCellWrite("foundation", "B21", dradaRioRecordRow(0).Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "LBS"))
        dradaRioReportExcelCellWrite("foundation", "B22", dradaRioRecordRow(0).Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length" & ChrW(160) & "(Ft)"))
        dradaRioReportExcelCellWrite("foundation", "B23", dradaRioRecordRow(0).Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width" & ChrW(160) & "(Ft)"))
        dradaRioReportExcelCellWrite("foundation", "B24", dradaRioRecordRow(0).Item("Foundation" & ChrW(160) & "Depth"))
        dradaRioReportExcelCellWrite("foundation", "B25", dradaRioRecordRow(0).Item("Minimum" & ChrW(160) & "Foundation" & ChrW(160) & "Depth" & ChrW(160) & "Required"))
        dradaRioReportExcelCellWrite("foundation", "B26", dradaRioRecordRow(0).Item("Load"))
        dradaRioReportExcelCellWrite("foundation", "B27", dradaRioRecordRow(0).Item("Foundation Dimension"))
        dradaRioReportExcelCellWrite("foundation", "B28", dradaRioRecordRow(0).Item("Design Suggestion"))

        Finally
            ' The connection is closed even when a cell write throws; in that case the exception
            ' continues and the success message below is not shown.
            dradaRioReportXLSConnection.Close()
        End Try
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click

        ' Copying needs exactly one selected row and returns silently otherwise.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub

        Randomize()
        ' Rnd returns a value in [0, 1), so 900 * Rnd + 100 lies in [100, 1000) and Int gives a
        ' three-digit suffix from 100 to 999; Rnd = 0.5 gives 550, so Design ID F1 would become
        ' F1550.
        Dim Suffix As Integer = Int((900 * Rnd()) + 100)
        ' A new suffix is drawn until no stored Design ID equals the source ID with that suffix
        ' appended.
        Do While dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & Suffix, "'", "''") & "'").Length > 0
            Suffix = Int((900 * Rnd()) + 100)
        Loop

        ' The suffix is chosen before asking; answering No leaves the table untouched.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> DialogResult.Yes Then Exit Sub

        ' Rows.Add with no values puts an empty row straight into the shared table, wrapped in a
        ' one-element array to fit dradaRioRecordRow.
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Rows.Add()}
        ' Every value of the source row is copied, including its Design ID, which is why the next
        ' line must overwrite it.
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray.ToArray
        dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & Suffix
        ' Runs only after the copy carries its new Design ID.
        Call eDProjectCalculationRetrieve()

        Me.Tag = "Data Modified"

    End Sub

    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        ' Delete also requires exactly one selected row; zero or several both lead to the "No
        ' Calculation To Delete" message.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) <> DialogResult.Yes Then Exit Sub
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' DataRow.Delete marks the row Deleted so later Select calls no longer find it, or
            ' drops it outright if it was added and never accepted.
            dradaRioRecordRow(0).Delete()
            ' The grid row is removed separately, because deleting the DataRow does not touch the
            ' grid here.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Me.Tag = "Data Modified"
        Else
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If


    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        ' A fresh DataSet receives the file so the shared project data set is not altered by
        ' loading.
        Dim eDSaveThisDataSet As DataSet = New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            Using reader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' DTD processing is prohibited and the resolver removed, so the reader neither expands
            ' DTDs nor fetches external resources.
            reader.DtdProcessing = DtdProcessing.Prohibit
            reader.XmlResolver = Nothing
            eDSaveThisDataSet.ReadXml(reader)
            ' A file counts as a calculation only when its first table has this name; only its
            ' first row is loaded, and an empty table makes Rows(0) throw into the Catch.
            If eDSaveThisDataSet.Tables(0).TableName = "Equipment Foundation Sizing" Then
                eDOpenProjectParameters(eDSaveThisDataSet.Tables(0).Rows(0))
            Else
                ' Exit Sub inside Using still disposes the reader.
                Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
            End If
            End Using
        Catch ex As Exception
            ' Any failure while reading or loading, including malformed XML, gives the same
            ' not-a-calculation message.
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        End Try


        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ' Unlike opening from the grid, only the results tab is enabled here.
        ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' An existing file is deleted and recreated empty; WriteXml below writes the content to
        ' that path.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If


        ' The new row goes into a copy of the table's structure, so the shared table is left as it
        ' was.
        Dim eDSaveThisTable As DataTable = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveThisTable.Rows.Add()}
        ' eDSaveProjectParameters receives the empty row and has to fill it before the table is
        ' written.
        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' WriteXml writes the whole copy, so the file holds only the new row.
        eDSaveThisTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        ' Reached only when WriteXml did not throw.
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)


    End Sub


End Class
