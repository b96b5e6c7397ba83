' Manages the stored battery sizing calculations in the shared dataset table "Battery
' Sizing-Substation", where one design is a group of rows sharing a Design ID. Saving writes one
' row per grid line of the battery and duty grids. Opening hands each stored row back to the form,
' and copy and delete act on every row of the selected design. After a change the saved-designs
' grid is rebuilt or trimmed and the form's Tag is set to "Data Modified". Reports copy an
' embedded Excel template to a chosen path and write stored values into its "Battery" sheet.
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Imports dradaRio.dradaRioGlobals

Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Rebuilds the saved-designs grid from scratch, one line per design rather than one per stored
    ''' row.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation")
            ' ToTable(True, ...) keeps only distinct combinations of these six columns, so the
            ' many rows of one design collapse into a single line. If rows of one Design ID
            ' differed in any of these columns, they would appear as separate lines. The default
            ' view shows current rows only, so rows marked deleted are not listed.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date", "Battery ID", "Design By")
            For i1 As Integer = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' Row headers count from 1, so the third line is headed "3".
                SavedDataGridT.Rows(i1).HeaderCell.Value = Convert.ToString(i1 + 1)
                SavedDataGridT.Rows(i1).Height = 20
                SavedDataGridT.Rows(i1).Cells("ProjectName").Value = eDDataTable.Rows(i1).Item("Project Name")
                SavedDataGridT.Rows(i1).Cells("DesignID").Value = eDDataTable.Rows(i1).Item("Design ID")
                SavedDataGridT.Rows(i1).Cells("RevisionNo").Value = eDDataTable.Rows(i1).Item("Revision No")
                SavedDataGridT.Rows(i1).Cells("RevisionDate").Value = eDDataTable.Rows(i1).Item("Revision Date")
                SavedDataGridT.Rows(i1).Cells("BatteryID").Value = eDDataTable.Rows(i1).Item("Battery ID")
                SavedDataGridT.Rows(i1).Cells("DesignBy").Value = eDDataTable.Rows(i1).Item("Design By")
            Next
        End With

    End Sub
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' Nothing is saved unless all six project fields pass the validity check.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, BatteryIDT) = False Then Exit Sub
        ' The ID is stored in uppercase, and the duplicate lookup below uses that same uppercase
        ' text.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so that an ID such as O'B stays a valid literal inside the
        ' Select filter.
        If dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  " & "[" & DesignIDT.Text & "]" & "  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Overwrite deletes every old row of the design before new rows are added, so the
                ' design never holds old and new rows together.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                For i1 As Integer = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(i1).Delete()
                Next
            Else
                ' Answering No leaves the stored design untouched and saves nothing.
                Exit Sub
            End If
        End If
        ' One record is written per line up to the longer of the two grids. For example, 4 battery
        ' lines and 6 duty lines give 6 records with indexes 0 to 5, and the index tells
        ' eDSaveProjectParameters which grid lines to read.
        For i1 As Integer = 0 To Math.Max(BatteryDataGrid.Rows.Count, DutyDataGrid.Rows.Count) - 1
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), i1)
        Next
        MyBase.TextExtra = ""
        MyBase.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The saved-designs grid is rebuilt so the new or overwritten design shows at once.
        eDProjectCalculationRetrieve()

    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' A selected line is required, although the Design ID is read from CurrentRow below.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Both grids are emptied first, so nothing from the previously shown design remains among
        ' the rows eDOpenProjectParameters loads.
        DutyDataGrid.Rows.Clear()
        BatteryDataGrid.Rows.Clear()
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        For I1 As Integer = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(I1))
        Next
        MyBase.TextExtra = ""
        ' Switches to the first tab and enables the saved and results tabs once a design is
        ' loaded.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True

    End Sub
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty return means the dialog was cancelled; the chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file at the path is deleted first, with a 500 ms pause before a fresh copy
        ' of the embedded template is written. Either branch stops if its file step fails.
        If File.Exists(My.Forms.eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(My.Forms.eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Battery Sizing-Substation.xls", My.Forms.eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Battery Sizing-Substation.xls", My.Forms.eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If

        ' HDR=NO treats the first sheet row as data, so cells such as A1 can be addressed
        ' directly.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Forms.eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' Finally closes the connection even if a write throws, and the success message is reached
        ' only when every write has completed.
        Try

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        dradaRioReportExcelCellWrite("Battery", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Battery", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Battery", "E2", "email : " & dradaRioEmailID)
        ' Project and header fields come from the first matched row only.
        dradaRioReportExcelCellWrite("Battery", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("Battery", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("Battery", "E5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("Battery", "A6", "Battery ID: " & dradaRioRecordRow(0).Item("Battery ID"))
        dradaRioReportExcelCellWrite("Battery", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("Battery", "E7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        dradaRioReportExcelCellWrite("Battery", "B17", dradaRioRecordRow(0).Item("End of Cell Volt"))
        dradaRioReportExcelCellWrite("Battery", "B20", dradaRioRecordRow(0).Item("Aging Factor"))
        dradaRioReportExcelCellWrite("Battery", "B22", dradaRioRecordRow(0).Item("Design Factor"))
        dradaRioReportExcelCellWrite("Battery", "B23", dradaRioRecordRow(0).Item("Room Temp"))
        dradaRioReportExcelCellWrite("Battery", "B98", dradaRioRecordRow(0).Item("Battery Size"))

        ' Load lines start at sheet row 38, one row per stored record, so three records fill rows
        ' 38 to 40. Column names are used exactly as stored, including the double space in "To
        ' (Minite)".
        eDCellNo = 38
        For I1 As Integer = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("Battery", "A" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Load ID"))
            dradaRioReportExcelCellWrite("Battery", "B" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Current (Amp)"))
            dradaRioReportExcelCellWrite("Battery", "C" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("From (Minite)"))
            dradaRioReportExcelCellWrite("Battery", "D" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("To  (Minite)"))
            dradaRioReportExcelCellWrite("Battery", "E" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Sr no"))
            dradaRioReportExcelCellWrite("Battery", "F" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Duty"))
            dradaRioReportExcelCellWrite("Battery", "G" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Duty Amp"))
            dradaRioReportExcelCellWrite("Battery", "H" & eDCellNo.ToString, dradaRioRecordRow(I1).Item("Duty Duration"))
            eDCellNo = eDCellNo + 1
        Next

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click

        ' Does nothing unless exactly one saved design is selected.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
            Dim Rows() As DataRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' Rnd is in [0, 1), so this gives a whole number from 100 to 999. It is appended to
            ' the old ID, so "D1" becomes something like "D1537"; it is drawn again while that ID
            ' already exists.
            Randomize()
            Dim cCopyNo As Integer = CInt(Int(900 * Rnd() + 100))
            Do While dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & cCopyNo).Replace("'", "''") & "'").Length > 0
                cCopyNo = CInt(Int(900 * Rnd() + 100))
            Loop
            ' Every row of the original design gets the same new ID, so the copy stays grouped as
            ' one design.
            For Each eDRow As DataRow In Rows
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Rows.Add()}
                ' The blank row added above is filled with all values of the source row, and only
                ' its Design ID is replaced afterwards.
                dradaRioRecordRow(0).ItemArray = eDRow.ItemArray.ToArray
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & cCopyNo
            Next
            eDProjectCalculationRetrieve()
            MyBase.TextExtra = ""
            MyBase.Tag = "Data Modified"
        End If

    End Sub
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click

        ' Deletion needs exactly one selected line; otherwise a message is shown and nothing
        ' changes.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Every stored row with the selected Design ID is marked deleted, not just one.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                For I1 As Integer = 0 To dradaRioRecordRow.Count - 1
                    dradaRioRecordRow(I1).Delete()
                Next
                ' The grid line is removed directly instead of rebuilding the grid from the
                ' dataset.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                MyBase.Tag = "Data Modified"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each of these handlers closes the flyout that belongs to its own close button.
    ''' </summary>
    Private Sub eDBaseLoadFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDBaseLoadFlyCloseB.Click

        eDBaseLoadFlyout.Close()

    End Sub
    Private Sub eDNewLoadFlyOutCloseB_Click_1(sender As Object, e As EventArgs) Handles eDNewLoadFlyOutCloseB.Click

        eDNewLoadFlyout.Close()

    End Sub
    Private Sub eDRandomLoadFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDRandomLoadFlyCloseB.Click

        eDRandomLoadFlyout.Close()

    End Sub
    Private Sub eDFactorsFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDFactorsFlyOutCloseB.Click

        eDFactorsFlyout.Close()

    End Sub
    Private Sub eDGraphFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDGraphFlyCloseB.Click

        eDGraphFlyout.Close()

    End Sub
    Private Sub TitleCB_CheckedChanged(sender As Object, e As EventArgs) Handles TitleCB.CheckedChanged

        ' The title is drawn straight into the graph bitmap at (250, 10) in bold 14-point Tahoma.
        If TitleCB.Checked = True Then
            Using g As Graphics = Graphics.FromImage(eDPictureBox.Image), f As New Font("Tahoma", 14, FontStyle.Bold)
                g.DrawString(TitleTextT.Text, f, Brushes.Magenta, New Point(250, 10))
            End Using
        Else
            ' Unchecking paints the same text in white over the title. It hides the title only
            ' where the background is white and the text still matches what was drawn.
            Using g As Graphics = Graphics.FromImage(eDPictureBox.Image), f As New Font("Tahoma", 14, FontStyle.Bold)
                g.DrawString(TitleTextT.Text, f, Brushes.White, New Point(250, 10))
            End Using
        End If
        ' Drawing into the Image does not repaint the control, so Refresh is needed for the change
        ' to show.
        eDPictureBox.Refresh()

    End Sub

End Class
