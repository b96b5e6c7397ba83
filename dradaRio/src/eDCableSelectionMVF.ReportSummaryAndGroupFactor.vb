' Exports the MV cable-selection records to an Excel report, copies or deletes a saved
' calculation, and opens the group derating factor picker. The export creates the workbook from an
' embedded template at the path held in eDMainF.eDOpenDlg.Tag. It then writes header cells and one
' sheet row per record of the "Cable Selection - MV System" table through the shared
' dradaRioReportXLSConnection. Copy and delete find their data row by matching Design ID against
' the grid's current row, and both set the form's Tag to "Data Modified". The picker makes grid
' columns editable according to the core count and shows the popup modally, and its OK handler
' copies GFT.WatermarkText into GroupFactorDFT.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Threading

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Form-level counters for the report loop: eDRecordNo is the zero-based table row and eDCellNo
    ''' is the sheet row it is written to. Both keep their last values after a run.
    ''' </summary>
    Dim eDRecordNo%, eDCellNo%

    Private Sub eDKReportSummary_Click(sender As Object, e As EventArgs) Handles eDKReportSummary.Click
        ' The selection only gates the export; the loop below writes every row of the table, not
        ' just the selected one.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim dradaRioProjectToolsReportTable As DataTable
        ' An empty return means the dialog was cancelled; every later step reads the chosen path
        ' back from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted before the template is copied over it. If the delete fails,
        ' or the template copy fails, the export stops before any connection is opened.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSummary-MV.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSummary-MV.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' The dialog's checkbox decides the index page. When it is left unchecked,
        ' dradaRioExcelInterOp runs on the file with argument 1 before the OLE DB connection
        ' opens.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)

        ' HDR=NO keeps Jet from treating the sheet's first row as column names. The connection
        ' goes into the shared field rather than being passed to dradaRioReportExcelCellWrite.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' Open sits outside the Try, so if it throws, the Finally never runs and there is no open
        ' connection to close.
        dradaRioReportXLSConnection.Open()
        Try

        ' Header values come from row 0 only. An empty table makes Rows(0) throw, which passes
        ' through the Finally and skips the success message.
        dradaRioProjectToolsReportTable = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System")

        dradaRioReportExcelCellWrite("CableSummary-Technical", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("CableSummary-Technical", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("CableSummary-Technical", "D2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("CableSummary-Technical", "A3", "Project : " & dradaRioProjectToolsReportTable.Rows(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("CableSummary-Technical", "A5", "Design ID : " & dradaRioProjectToolsReportTable.Rows(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("CableSummary-Technical", "K5", "Designed By : " & dradaRioProjectToolsReportTable.Rows(0).Item("Design By"))
        dradaRioReportExcelCellWrite("CableSummary-Technical", "A6", "Revision No : " & dradaRioProjectToolsReportTable.Rows(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("CableSummary-Technical", "K6", "Revision Date : " & dradaRioProjectToolsReportTable.Rows(0).Item("Revision Date"))

        ' Data starts at sheet row 9 and column A gets a one-based serial. For example, record 0
        ' goes to row 9 with serial 1, and record 4 goes to row 13 with serial 5.
        eDCellNo = 9
        For eDRecordNo = 0 To dradaRioProjectToolsReportTable.Rows.Count - 1
            dradaRioReportExcelCellWrite("CableSummary-Technical", "A" & eDCellNo.ToString, (eDRecordNo + 1).ToString)
            dradaRioReportExcelCellWrite("CableSummary-Technical", "B" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("From Location"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "C" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("To Location"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "D" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Cable Length"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "E" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Operating  Load"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "F" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Operating  Load Unit"))
            ' The Motorised flag decides the text in column G and, further down, whether columns Q
            ' to W get motor data or "N.A.".
            If dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Motorised") = True Then
                dradaRioReportExcelCellWrite("CableSummary-Technical", "G" & eDCellNo.ToString, "Motorised")
            Else
                dradaRioReportExcelCellWrite("CableSummary-Technical", "G" & eDCellNo.ToString, "Non-Motorised")
            End If
            ' Full load current is rounded to two decimals, so 123.456 is written as 123.46.
            dradaRioReportExcelCellWrite("CableSummary-Technical", "H" & eDCellNo.ToString, Math.Round(dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Full Load Current"), 2))

            If dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Installation Method") = "Ground" Then
                dradaRioReportExcelCellWrite("CableSummary-Technical", "I" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Current Rating in Ground"))
            ElseIf dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Installation Method") = "Duct" Then
                dradaRioReportExcelCellWrite("CableSummary-Technical", "I" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Current Rating in Duct"))
            ElseIf dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Installation Method") = "Air" Then
                dradaRioReportExcelCellWrite("CableSummary-Technical", "I" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Current Rating in Air"))
            End If

            dradaRioReportExcelCellWrite("CableSummary-Technical", "J" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Installation Method"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "K" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Selected DF"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "L" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Nominal Voltage Drop Limit"))
            ' The resulting voltage drop is rounded to three decimals, so 2.34567 becomes 2.346.
            dradaRioReportExcelCellWrite("CableSummary-Technical", "M" & eDCellNo.ToString, Math.Round(dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Nominal Voltage Drop"), 3))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "N" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Short Circuit Current"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "O" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Actual Short Circuit Current"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "P" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Trip Time for Switchgear"))
            ' Starter, efficiency, load factor, starting PF, inrush and both starting voltage
            ' drops apply only to motorised rows.
            If dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Motorised") = True Then
                dradaRioReportExcelCellWrite("CableSummary-Technical", "Q" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Starter"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "R" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Motor Efficiency"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "S" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Load Factor"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "T" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Starting PF"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "U" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Inrush Current"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "V" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Starting Voltage Drop"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "W" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Starting Voltage Drop"))
            Else
                dradaRioReportExcelCellWrite("CableSummary-Technical", "Q" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "R" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "S" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "T" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "U" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "V" & eDCellNo.ToString, "N.A.")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "W" & eDCellNo.ToString, "N.A.")
            End If
            ' X and Z append units to the raw values, so 2 cables of size 95 appear as "2 No" and
            ' "95 mm²".
            dradaRioReportExcelCellWrite("CableSummary-Technical", "X" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting No of Cables (Selection)") & " No")
            dradaRioReportExcelCellWrite("CableSummary-Technical", "Y" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Cores"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "Z" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Cable Size (Selection)") & " mm²")
            dradaRioReportExcelCellWrite("CableSummary-Technical", "AA" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Phase Conductor Material"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "AB" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Insulation Type"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "AC" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Armour"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "AD" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("System"))
            ' Builds the full cable description from the same fields. For example, 2 cables, 3
            ' cores, size 95, Cu, XLPE, SWA, system 3Ph gives "2No. 3x 95mm² Cu XLPE
            ' SWA(3Ph)Cable", with no space before "Cable".
            dradaRioReportExcelCellWrite("CableSummary-Technical", "AE" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting No of Cables (Selection)") & "No. " & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Cores") & "x " & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Resulting Cable Size (Selection)") & "mm² " & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Phase Conductor Material") & " " & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Insulation Type") & " " & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Armour") & "(" & dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("System") & ")" & "Cable")

            dradaRioReportExcelCellWrite("CableSummary-Technical", "AF" & eDCellNo.ToString, dradaRioProjectToolsReportTable.Rows(eDRecordNo).Item("Remarks"))
            eDCellNo += 1
        Next
        ' The connection is closed once the records are written, or when a write fails. Clearing the local
        ' reference leaves the data set's table untouched.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioProjectToolsReportTable = Nothing
        ' Reached only when every write succeeded, since an exception leaves the Sub after the
        ' Finally.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Copying acts only when exactly one grid row is selected; otherwise it returns silently.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        ' Randomize seeds from the timer. Int(900 * Rnd() + 100) yields a whole number from 100 to
        ' 999, which becomes a suffix on the Design ID.
        Randomize()
        Dim dradaRioRandomNo% = CInt(Int((900 * Rnd()) + 100))
        ' Draws again while the source ID with the suffix appended already exists in the table.
        ' Single quotes are doubled so the value stays inside the Select filter's quoted literal.
        Do While dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & (SavedDataGridT.CurrentRow.Cells("DesignID").Value.ToString & dradaRioRandomNo).Replace("'", "''") & "'").Length > 0
            dradaRioRandomNo = CInt(Int((900 * Rnd()) + 100))
        Loop
        ' The unused suffix is chosen before the user confirms; answering No discards it.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            ' Rows.Add() with no arguments appends a row of default values. It is wrapped in a
            ' one-element array because dradaRioRecordRow is typed as a DataRow array.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Rows.Add()}
            ' Copies every column value from the original row, found by its Design ID. The Design
            ' ID is then overwritten, so the copy differs from the original only in that column.
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & SavedDataGridT.CurrentRow.Cells("DesignID").Value.ToString.Replace("'", "''") & "'")(0).ItemArray.ToArray()
            ' The suffix is concatenated as text, so "D-12" with 457 becomes "D-12457".
            dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioRandomNo

            ' The table changes before the refresh, so the retrieved view includes the new copy.
            eDProjectCalculationRetrieve()
            Tag = "Data Modified"
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Finds the data row by the grid's Design ID, with quotes escaped as in the copy
                ' handler. DataRow.Delete removes a newly added row outright and only marks other
                ' rows as deleted until changes are accepted.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & SavedDataGridT.CurrentRow.Cells("DesignID").Value.ToString.Replace("'", "''") & "'")
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed separately because nothing here re-reads the table into
                ' the grid.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If

        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    Private Sub GroupFactorDFT_ButtonCustomClick(sender As Object, e As EventArgs) Handles GroupFactorDFT.ButtonCustomClick
        ' Assumes the picker grid has at least one row and one column; Rows(0) throws otherwise.
        eDSelectDataGrid.Rows(0).Cells(0).Selected = False
        ' Every column is made read-only first, so the core-count branch below only has to reopen
        ' its own range. Column 0 stays read-only in both branches.
        For c As Integer = 0 To eDSelectDataGrid.Columns.Count - 1 Step 1
            eDSelectDataGrid.Columns(c).ReadOnly = True
        Next
        ' Single-core cables offer only trefoil touching and columns 1 to 5. Multi-core cables
        ' offer horizontal or tier formation and columns 6 to 15.
        If CoreT.Text = "1C" Then
            HorizontalFormationCB.Enabled = False
            TierFormationCB.Enabled = False
            TrefoilTouchingCB.Enabled = True
            TrefoilTouchingCB.Checked = True
            For n As Integer = 1 To 5
                eDSelectDataGrid.Columns(n).ReadOnly = False
                eDSelectDataGrid.Columns(n).DefaultCellStyle.ForeColor = Color.Blue
            Next
            For n As Integer = 6 To 15
                eDSelectDataGrid.Columns(n).DefaultCellStyle.ForeColor = Color.Gray
            Next
        Else
            TrefoilTouchingCB.Enabled = False
            HorizontalFormationCB.Enabled = True
            TrefoilTouchingCB.Checked = False
            TierFormationCB.Enabled = True
            ' This loop greys columns 1 to 6, but the next loop sets column 6 back to blue and
            ' editable. In the multi-core case, columns 6 to 15 end up editable.
            For n As Integer = 1 To 6
                eDSelectDataGrid.Columns(n).DefaultCellStyle.ForeColor = Color.Gray
            Next
            For n As Integer = 6 To 15
                eDSelectDataGrid.Columns(n).ReadOnly = False
                eDSelectDataGrid.Columns(n).DefaultCellStyle.ForeColor = Color.Blue
            Next
        End If
        ' If the current cell sits in a column that is now read-only, it is deselected and GFT is
        ' cleared. GFT.WatermarkText is the value eDSelectOKB_Click copies into GroupFactorDFT.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False
                GFT.WatermarkText = ""
            End If
        End If

        ' Each If assigns the property the value it already has, so these blocks leave tab
        ' enablement and ResultB visibility as they were.
        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If
        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If
        ' The popup is modal; the call returns only once the popup is hidden or closed, as
        ' eDSelectOKB_Click does.
        eDSelectDFMVPopUP.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Repeats the same state blocks as the picker handler, leaving each property at its current
    ''' value.
    ''' </summary>
    Private Sub eDSelectCloseB_Click(sender As Object, e As EventArgs)
        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If
        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If
    End Sub

    Private Sub eDSelectOKB_Click(sender As Object, e As EventArgs)
        ' GroupFactorDFT is only updated when a grid cell is selected; with no selection it keeps
        ' its previous value.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            GroupFactorDFT.Value = GFT.WatermarkText
        Else

        End If

        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If
        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If
        ' Hide rather than Close keeps the popup instance for the next ShowDialog and ends the
        ' modal call in GroupFactorDFT_ButtonCustomClick.
        eDSelectDFMVPopUP.Hide()
    End Sub

End Class
