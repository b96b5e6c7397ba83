' Three button handlers act on saved short circuit calculations in the shared DataSet table
' "Distribution Network Short Circuit Calculations", where all rows with the same Design ID form
' one design and a row in SavedDataGridT picks the design. The report handler takes a path from a
' save dialog and copies an embedded .xls template there. It then opens the file through Jet OLE
' DB and writes header cells, plus one sheet row per matching record. The copy handler duplicates
' every row of a design under a new ID and then calls eDProjectCalculationRetrieve; the delete
' handler removes the rows from both the table and the grid. All three reuse the shared fields
' dradaRioRecordRow and eDCellNo, and copy and delete set Me.Tag to "Data Modified".
Imports dradaRio.dradaRioGlobals
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports System.Xml.XPath
Imports System.Data
Imports System.Data.OleDb
Imports System.Threading


Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click
        ' At least one selected row is needed, but the Design ID used below is read from
        ' CurrentRow, not from the selection.
        If Me.SavedDataGridT.SelectedRows.Count <= 0 Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty result from the dialog ends the handler; otherwise the target path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = vbNullString Then Exit Sub
        ' Any existing file at the path is deleted and replaced by a fresh template copy, so old
        ' report content is never kept; if the delete or the copy reports failure, nothing is
        ' written.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Short Circuit Calculation-Distribution " & "Network.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Short Circuit Calculation-Distribution " & "Network.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If

        ' HDR=NO keeps the first sheet row as data, so addresses such as A1 point at the sheet's
        ' real first row. Open is called before the Try, so a failed Open skips the Finally and
        ' the success message.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Single quotes in the ID are doubled so the filter keeps it as one string literal, e.g.
        ' O'Neil becomes 'O''Neil'.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit " & "Calculations").Select("[Design ID]='" & Convert.ToString(Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            dradaRioReportExcelCellWrite("Distribution", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("Distribution", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("Distribution", "G2", "email : " & dradaRioEmailID)

            ' Header fields come from the first matching row only, so values that differ in later
            ' rows of the same design are not shown here.
            dradaRioReportExcelCellWrite("Distribution", "A3", "Project : " & dradaRioRecordRow(0)("Project " & "Name"))
            dradaRioReportExcelCellWrite("Distribution", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
            dradaRioReportExcelCellWrite("Distribution", "G5", "Designed By : " & dradaRioRecordRow(0)("Design By"))

            dradaRioReportExcelCellWrite("Distribution", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Network " & "ID"))
            dradaRioReportExcelCellWrite("Distribution", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision" & " No"))
            dradaRioReportExcelCellWrite("Distribution", "G7", "Revision Date : " & dradaRioRecordRow(0)("Revision" & " Date"))


            ' Input block in column F, rows 9 to 13; F11 is always the literal "Grid", not a table
            ' value.
            dradaRioReportExcelCellWrite("Distribution", "F9", dradaRioRecordRow(0)("Base MVA"))
            dradaRioReportExcelCellWrite("Distribution", "F10", dradaRioRecordRow(0)("Base Voltage"))
            dradaRioReportExcelCellWrite("Distribution", "F11", "Grid")
            dradaRioReportExcelCellWrite("Distribution", "F12", dradaRioRecordRow(0)("Source Fault Level"))
            dradaRioReportExcelCellWrite("Distribution", "F13", dradaRioRecordRow(0)("Source Rated Voltage"))

            ' The element table starts at sheet row 16 and moves down one row per record, e.g.
            ' three records fill rows 16, 17 and 18 across columns B to L.
            eDCellNo = 16
            For I = 0 To dradaRioRecordRow.Count - 1
                dradaRioReportExcelCellWrite("Distribution", "B" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Name"))
                dradaRioReportExcelCellWrite("Distribution", "C" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Type"))
                dradaRioReportExcelCellWrite("Distribution", "D" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Rating"))
                dradaRioReportExcelCellWrite("Distribution", "E" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Voltage Rating"))
                dradaRioReportExcelCellWrite("Distribution", "F" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Nominal System Voltage"))
                dradaRioReportExcelCellWrite("Distribution", "G" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Quantity"))

                dradaRioReportExcelCellWrite("Distribution", "H" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Length"))
                dradaRioReportExcelCellWrite("Distribution", "I" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Impedance (Ohm)"))
                dradaRioReportExcelCellWrite("Distribution", "J" & eDCellNo.ToString, dradaRioRecordRow(I)("Element Impedance (pu)"))
                dradaRioReportExcelCellWrite("Distribution", "K" & eDCellNo.ToString, dradaRioRecordRow(I)("Element SC Rating (MVAsc)"))
                dradaRioReportExcelCellWrite("Distribution", "L" & eDCellNo.ToString, dradaRioRecordRow(I)("Element SC Rating (kAsc)"))
                eDCellNo = eDCellNo + 1
            Next I
        End If
        ' When no rows match, the file keeps the bare template and the success message is still
        ' shown. The connection is closed also when a write fails.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' If a cell write throws, the exception leaves the handler after the Finally, so this
        ' message is not shown.
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

 
    Private Sub CreateCopyB_Click(sender As System.Object, e As System.EventArgs) Handles CreateCopyB.Click
        ' Unlike delete, this exits without a message unless exactly one row is selected.
        If Me.SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        ' The source rows are collected before any copy is added, so the new rows are not picked
        ' up by this selection.
        Dim eRows As DataRow() = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit " & "Calculations").Select("[Design ID]='" & Convert.ToString(Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Rnd() is below 1, so the suffix is 100 to 999. One suffix is shared by all copied rows
        ' so they stay grouped, e.g. "D1" becomes "D1457". A suffix that gives an existing ID is
        ' drawn again.
        Randomize()
        Dim ID As Integer = Int((900 * Rnd()) + 100)
        ' The candidate ID is the old ID with the number appended; the whole string is
        ' quote-escaped and looked up, and the loop repeats until no row has it.
        Do While dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Select("[Design ID]='" & (Convert.ToString(Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value) & ID).Replace("'", "''") & "'").Length > 0
            ID = Int((900 * Rnd()) + 100)
        Loop
        For Each eRow As DataRow In eRows
            ' Rows.Add with no values appends a row with column defaults. ItemArray then
            ' overwrites every column from the source, so the new Design ID must be set after it
            ' or it would be lost.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit " & "Calculations").Rows.Add}
            dradaRioRecordRow(0).ItemArray = eRow.ItemArray.ToArray
            dradaRioRecordRow(0).Item("Design ID") = Me.SavedDataGridT.CurrentRow.Cells("DesignID").Value & ID
        Next

        ' The grid is not edited directly here; eDProjectCalculationRetrieve is called after all
        ' rows are added, and Me.Tag flags the form's data as changed.
        eDProjectCalculationRetrieve()
        Me.Tag = "Data Modified"
    End Sub

    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click
        If Me.SavedDataGridT.SelectedRows.Count <> 1 Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        ' Here the ID comes from SelectedRows(0), which the guard above ensures is the only
        ' selected row.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Select("[Design ID]='" & Convert.ToString(Me.SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
        For I = 0 To dradaRioRecordRow.Length - 1
            ' DataRow.Delete marks rows as Deleted rather than taking them out at once, except
            ' rows still in the Added state, which are removed immediately.
            dradaRioRecordRow(I).Delete()
        Next

        ' The grid row is removed directly instead of reloading the grid, so the grid and the
        ' table both lose the design without calling eDProjectCalculationRetrieve.
        Me.SavedDataGridT.Rows.Remove(Me.SavedDataGridT.SelectedRows(0))
        Me.Tag = "Data Modified"
    End Sub

End Class
