' Handles a saved earthing-conductor costing calculation. Its buttons can export the calculation
' to an Excel sheet, copy or delete its rows in the shared "Earthing Conductor Costing" table, and
' load or save the member grid as an XML scratch file. Each file handler first calls
' dradaRioOpenSaveDLG, stops on an empty return, and then reads the chosen path from
' eDMainF.eDOpenDlg.Tag. Rows are always found by Design ID, with single quotes doubled inside the
' Select filter. dradaRioRecordRow is a scratch array reused by every handler. Tag is set to "Data
' Modified" after a change to the data.
Imports System.IO
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System.Data.OleDb
Imports System.Threading
Partial Public Class eDCostCalculationF
    Inherits KryptonForm

    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click

        ' At least one grid row must be selected, but the design that is exported is the one in
        ' CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok")
            Exit Sub
        End If

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing file is deleted before the template is written. If the delete fails, the
        ' report is abandoned. Otherwise the code waits half a second before writing the template
        ' to the same path.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)

            ' Copies the embedded Excel template to the chosen path. Every cell write below goes
            ' into that copy.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cost Calculation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cost Calculation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If

        ' HDR=NO stops the first sheet row being read as column headers, so A1 can be written like
        ' any other cell. The connection is opened before the Try, and the Finally always closes
        ' it.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Returns every member row of the selected design. The quote doubling turns an ID like
        ' O'Neil into 'O''Neil' in the filter.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        dradaRioReportExcelCellWrite("Calculation", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Calculation", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Calculation", "E2", "email : " & dradaRioEmailID)

        ' Project-level fields are read from the first member row only.
        dradaRioReportExcelCellWrite("Calculation", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("Calculation", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("Calculation", "E5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("Calculation", "A6", "System ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("Calculation", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("Calculation", "E7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' Member rows start at sheet row 12, one per member. For example, three members fill rows
        ' 12, 13 and 14.
        eDCellNo = 12
        For i = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("Calculation", "A" & eDCellNo.ToString, dradaRioRecordRow(i).Item("PEC Material"))
            dradaRioReportExcelCellWrite("Calculation", "B" & eDCellNo.ToString, dradaRioRecordRow(i).Item("PEC Shape"))
            dradaRioReportExcelCellWrite("Calculation", "C" & eDCellNo.ToString, dradaRioRecordRow(i).Item("PEC Size"))
            dradaRioReportExcelCellWrite("Calculation", "D" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Length"))
            dradaRioReportExcelCellWrite("Calculation", "E" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Rate"))
            dradaRioReportExcelCellWrite("Calculation", "F" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Density"))
            dradaRioReportExcelCellWrite("Calculation", "G" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Weight"))
            dradaRioReportExcelCellWrite("Calculation", "H" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Cost"))

            eDCellNo = eDCellNo + 1
        Next

        ' Total Cost is taken from the first member row and written to E8, above the member table.
        dradaRioReportExcelCellWrite("Calculation", "E8", dradaRioRecordRow(0).Item("Total Cost"))

        Finally
            ' If a cell write throws, the connection still closes. The exception then propagates,
            ' so the success message is not shown.
            dradaRioReportXLSConnection.Close()
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok")

    End Sub

    Private Sub CreateCopyB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click

        Dim dradaRioKey As Integer
        ' A copy is made only when exactly one row is selected.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub

        ' Rnd is in [0,1), so 900*Rnd+100 falls in [100,1000) and Int gives a key from 100 to 999.
        ' The loop repeats until the source ID with the key appended (for example "D1" & 457 =
        ' "D1457") matches no existing row.
        Randomize()
        Do
            dradaRioKey = Int((900 * Rnd()) + 100)
        Loop While dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & dradaRioKey).Replace("'", "''") & "'").Length > 0

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, _
                          MessageBoxIcon.Information, "NoOk", "Yes", "No", , "NoClose", "NoRetry") = Windows.Forms.DialogResult.Yes Then

            ' For each row (member) with the selected Design ID a blank row is added first and then
            ' filled with the source row's values. The Design ID is changed last so the copy
            ' differs from the source.
            For Each FoundRow In dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & _
                                         Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Rows.Add() with no arguments appends a blank row to the table and returns it.
                ' Wrapping it in a one-element array lets the shared dradaRioRecordRow hold it.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Rows.Add()}
                dradaRioRecordRow(0).ItemArray = FoundRow.ItemArray
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioKey
            Next

            ' The grid is reloaded so the new rows appear. Tag then marks the data as changed.
            eDProjectCalculationRetrieve()
            Tag = "Data Modified"
        End If

    End Sub

    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", , "NoClose", "NoRetry", , , , , _
                              "Permanently Deletes Calculation", , MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                ' Delete marks each member row of the design as Deleted in the table rather than
                ' removing it at once.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                For i = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(i).Delete()
                Next

                ' The grid row is removed directly instead of reloading the grid.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            ' Shown when no row, or more than one row, is selected.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok")
        End If

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        Dim dradaRioRootDataset As New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            ' Setting XmlResolver to Nothing stops the reader from fetching any DTD or external
            ' entity the file refers to.
            Using XmlReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                XmlReader.XmlResolver = Nothing
                dradaRioRootDataset.ReadXml(XmlReader)
            End Using

            ' Only the first table's name is checked. Each of its rows is one member, loaded in
            ' place of the members on screen.
            If dradaRioRootDataset.Tables(0).TableName = "Earthing Conductor Costing" Then
                ' The grid is cleared only after the file has parsed and its first table name has
                ' matched. A file that fails either check leaves the grid as it was.
                eMemberDataGrid.Rows.Clear()
                For eDi As Integer = 0 To dradaRioRootDataset.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(dradaRioRootDataset.Tables(0).Rows(eDi))
                Next
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
                Exit Sub
            End If

        Catch ex As Exception
            ' Any failure gets the same message. This includes a file with no tables, where
            ' Tables(0) throws.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok")
        ' TextExtra is cleared and the first tab is shown, but only after a successful load.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' Both branches leave an empty file at the path. Closing the stream that File.Create
        ' returns releases the file so WriteXml can open it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The rows go into an empty copy of the table, so the file holds only this calculation and
        ' the project table gets no extra rows.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Clone()
        ' Grid row r becomes one table row. eDSaveProjectParameters fills it from that grid row.
        For r = 0 To eMemberDataGrid.Rows.Count - 1
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), r)
        Next

        ' WriteXml names each row element after the table, "Earthing Conductor Costing".
        ' eDOpenProject_Click reads it back and checks that name as the first table's TableName.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        ' Tag is set to "Data Modified" after saving, as after a copy or delete.
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok")

    End Sub


End Class
