' Handles the saved-calculation tools of an area exhaust fan form. It exports a saved row into an
' Excel report built from an embedded template, and it copies or deletes rows in the shared
' project DataSet table. It also toggles grid column visibility from header context menus, and
' saves or opens one calculation as an XML scratch file. The handlers share dradaRioRecordRow for
' the row being worked on, and they read the path chosen through dradaRioOpenSaveDLG from
' eDMainF.eDOpenDlg.Tag. Changes to the table set the form's Tag to "Data Modified".
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.AdvTree
Imports ComponentFactory.Krypton.Ribbon
Imports DevComponents.DotNetBar
Imports System.Data.OleDb

Partial Public Class eDAreaExhaustFanCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Asks for a target path, recreates the workbook from the embedded template and, if the index
    ''' page is not chosen, calls dradaRioExcelInterOp on it. It then opens an OleDb connection and
    ''' writes header and result cells. The selection check uses SelectedRows, but the data comes
    ''' from CurrentRow.
    ''' </summary>
    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click
        ' With no saved row selected, a notice is shown and no file is touched.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            ' An empty return means the dialog was cancelled; the chosen path is then read from
            ' eDMainF.eDOpenDlg.Tag.
            If (dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "") Then Exit Sub
            ' An existing file is deleted before the template is copied over it, and a failed
            ' delete ends the report with nothing written.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Threading.Thread.Sleep(500)
                If (Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Area Exhaust Fan Sizing.xls", eDMainF.eDOpenDlg.Tag)) Then Exit Sub
            Else
                If (Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Area Exhaust Fan Sizing.xls", eDMainF.eDOpenDlg.Tag)) Then Exit Sub
            End If
            ' The check box result is read through dradaRioCommandCheckBox after the dialog
            ' closes. When it is unchecked, dradaRioExcelInterOp runs on the new file with
            ' argument 1 before any cell is written.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Asterisk)
            If Not dradaRioCommandCheckBox.Checked Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
            ' HDR=NO makes the Jet provider treat the first sheet row as data, so addresses such
            ' as A1 mean the sheet's real first row. Excel 8.0 matches the .xls template format.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            ' The Finally closes the connection even when a lookup or write throws. The exception
            ' still propagates, so the success message is not shown.
            Try
            ' Quotes in the Design ID are doubled so the Select filter stays a valid literal, e.g.
            ' O'Neil becomes 'O''Neil'. Only the first match is used, and an empty result makes
            ' index 0 throw inside the Try.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' Rows 1 to 7 carry licensee contact details, project identity and revision data,
            ' split across columns A and C.
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "C2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "C5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A6", "Area ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "C7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
            ' Inputs go to column B rows 11 to 18 and derived results to rows 21 to 29, so these
            ' addresses must stay in step with the template layout.
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B11", dradaRioRecordRow(0).Item("Room Length"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B12", dradaRioRecordRow(0).Item("Room Width"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B13", dradaRioRecordRow(0).Item("Room Height"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B14", dradaRioRecordRow(0).Item("No Of Air Change/Hour"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B16", dradaRioRecordRow(0).Item("Heat Load"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B17", dradaRioRecordRow(0).Item("Room Temperature"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B18", dradaRioRecordRow(0).Item("Outdoor Temperature"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B21", dradaRioRecordRow(0).Item("Area Volume"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B22", dradaRioRecordRow(0).Item("Air Flow Required"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B23", dradaRioRecordRow(0).Item("Fan Required in Air Change"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B25", dradaRioRecordRow(0).Item("BTU / Hour"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B26", dradaRioRecordRow(0).Item("Tempurature Difference (DeltaT)"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B27", dradaRioRecordRow(0).Item("Air Flow Required CFM"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B28", dradaRioRecordRow(0).Item("Air Flow Required Per Hour"))
            dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B29", dradaRioRecordRow(0).Item("Fan Required in Room Heat Load"))
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Duplicates the current saved calculation as a new row. The new Design ID is the original ID
    ''' with a random three-digit number appended.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As System.Object, e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Int(900 * Rnd() + 100) yields 100 to 999, e.g. Rnd 0.5 gives 550. Randomize seeds
            ' the generator from the timer first.
            Dim eDNo As Integer = CInt(Int((999 - 100 + 1) * Rnd() + 100))
            ' Redraws the suffix while the combined ID already exists, e.g. "EF1" and 550 give
            ' "EF1550".
            Do While dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDNo).Replace("'", "''") & "'").Length > 0
                eDNo = CInt(Int((999 - 100 + 1) * Rnd() + 100))
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' Rows.Add() with no values appends an empty row, whose ItemArray is then
                ' overwritten with every column value of the original.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Rows.Add()}
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray()
                ' The copied ID is replaced right away, so the table never keeps two rows with the
                ' original ID.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNo
                eDProjectCalculationRetrieve()
                ' Same "Data Modified" marker that the delete and save handlers set.
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, removes the current calculation from both the DataTable and the grid.
    ''' </summary>
    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click
        If (SavedDataGridT.SelectedRows.Count = 1) Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Exclamation, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete removes a row added since the last AcceptChanges at once, and
                ' otherwise marks it Deleted until changes are accepted.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly, not through any rebinding, so grid and table
                ' stay matched only while this pairing holds.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Only a right-click on the top-left header cell opens the column menu, and other clicks are
    ''' ignored.
    ''' </summary>
    Private Sub ExhaustFanDataGridT_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ExhaustFanDataGridT.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = ExhaustFanDataGridT.HitTest(e.X, e.Y)
            If ht.Type = DataGridViewHitTestType.TopLeftHeader Then
                eDExhaustFanDataCM.Show(ExhaustFanDataGridT, e.X, e.Y)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same behaviour for the second grid and its own menu.
    ''' </summary>
    Private Sub ExhaustFanDataGridTT_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ExhaustFanDataGridTT.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = ExhaustFanDataGridTT.HitTest(e.X, e.Y)
            If ht.Type = DataGridViewHitTestType.TopLeftHeader Then
                eDExhaustFanDataTTCM.Show(ExhaustFanDataGridTT, e.X, e.Y)
            End If
        End If
    End Sub
    ''' <summary>
    ''' A checked item hides its column and an unchecked one shows it. The item text must equal a
    ''' column name, or Columns.Item throws.
    ''' </summary>
    Private Sub eDExhaustFanDataCM_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles eDExhaustFanDataCM.ItemClicked
        Dim eDContextMenuItem As ToolStripMenuItem
        eDContextMenuItem = CType(e.ClickedItem, ToolStripMenuItem)
        If eDContextMenuItem.Checked Then
            ExhaustFanDataGridT.Columns.Item(eDContextMenuItem.Text).Visible = False
        Else
            ExhaustFanDataGridT.Columns.Item(eDContextMenuItem.Text).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the handler above for the second grid.
    ''' </summary>
    Private Sub eDExhaustFanDataTTCM_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles eDExhaustFanDataTTCM.ItemClicked
        Dim eDContextMenuItem As ToolStripMenuItem
        eDContextMenuItem = CType(e.ClickedItem, ToolStripMenuItem)
        If eDContextMenuItem.Checked Then
            ExhaustFanDataGridTT.Columns.Item(eDContextMenuItem.Text).Visible = False
        Else
            ExhaustFanDataGridTT.Columns.Item(eDContextMenuItem.Text).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Loads a scratch file into a fresh DataSet and passes its first row to
    ''' eDOpenProjectParameters to fill the form.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As System.Object, e As System.EventArgs) Handles eDOpenProject.Click
        Dim dradaRioXMLDataSet As New DataSet
        If (dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "") Then Exit Sub
        Try
            Using xmlFile As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' A Nothing resolver stops the reader from fetching external DTDs or entities
                ' referenced by the file.
                xmlFile.XmlResolver = Nothing
                dradaRioXMLDataSet.ReadXml(xmlFile)
            End Using
            ' The file is accepted only if its first table carries the calculation table's name,
            ' which is what the save handler writes.
            If dradaRioXMLDataSet.Tables(0).TableName = "Area Exhaust Fan Calculation" Then
                eDOpenProjectParameters(dradaRioXMLDataSet.Tables(0).Rows(0))
                ' Clears the caption's extra text after a successful load.
                TextExtra = ""
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' After a successful load the first tab is shown and the results tab is enabled.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the form's current values to a chosen .eDx file as XML, replacing any existing file.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click
        If (dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "") Then Exit Sub
        ' The target file is deleted and recreated empty before WriteXml writes the data.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' A new row is added to an empty clone of the shared table and filled from the form, so
        ' WriteXml writes only that row and opening the file reads it back.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        ' eDSaveProjectParameters copies the form values into the new row.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' DataTable.WriteXml uses the table name as the element name, and the open handler checks
        ' that name after reading the file back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        ' Clears the caption's extra text once the file is written.
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
