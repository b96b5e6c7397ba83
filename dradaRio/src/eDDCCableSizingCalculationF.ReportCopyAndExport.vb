' Builds Excel reports and exports for the DC cable sizing form, and handles copying, deleting and
' library-filtering of saved calculations. ReportB_Click and ExportExcelB_Click follow the same
' sequence: ask for a target file, rebuild it from an embedded workbook template, open the shared
' dradaRioReportXLSConnection, write cells through dradaRioReportExcelCellWrite, and close the
' connection in a Finally block. The report reads one saved row from the "DC Cable Sizing
' Calculation" table, while the export copies cells from eDWorkSheet. CreateCopyB_Click and
' DeleteB_Click change that same table and set Me.Tag to "Data Modified".
Imports System.IO, System.Drawing.Drawing2D, System.ComponentModel
Imports System.Data.OleDb
Imports System.Threading
Imports System.Delegate
Imports System.Object
Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Fills the "DC System" sheet of a fresh copy of the cable-selection template with the saved
    ''' calculation whose Design ID is in the grid's current row.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim eDReportFileName As String
        ' The returned name is only checked for Nothing (the user cancelled); every later step
        ' uses the path held in eDMainF.eDOpenDlg.Tag.
        eDReportFileName = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
        If eDReportFileName = Nothing Then Exit Sub
        ' An existing file is deleted and then recreated from the template, so the report never
        ' keeps old cell contents; failing to delete or to create the file aborts without a
        ' message here.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            ' Pauses half a second between deleting the old file and writing the new template to
            ' the same path.
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-DC.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-DC.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' dradaRioExcelInterOp is called with option 1 only when the "Export Index Page" checkbox
        ' in the options dialog is left unchecked.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If
        ' HDR=NO makes the Jet provider treat row 1 as data rather than column headers, so
        ' addresses such as A1 stay plain cells.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' Open is outside the Try, so if opening fails there is nothing for the Finally block to
        ' close.
        dradaRioReportXLSConnection.Open()
        Try
        ' Single quotes in the Design ID are doubled so the value stays one literal in the
        ' DataTable.Select expression; for example, O'Neil becomes 'O''Neil'.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' If no row matches, no cells are written, but the success message below is still shown
        ' because only an exception skips it.
        If dradaRioRecordRow.Count > 0 Then
            dradaRioReportExcelCellWrite("DC System", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("DC System", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("DC System", "C2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("DC System", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("DC System", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("DC System", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("DC System", "A6", "From Location : " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("DC System", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("DC System", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
            dradaRioReportExcelCellWrite("DC System", "B10", dradaRioRecordRow(0).Item("Conductor Material"))
            dradaRioReportExcelCellWrite("DC System", "B11", dradaRioRecordRow(0).Item("Core"))
            dradaRioReportExcelCellWrite("DC System", "B12", dradaRioRecordRow(0).Item("Insulation Type"))
            dradaRioReportExcelCellWrite("DC System", "B13", dradaRioRecordRow(0).Item("Armour"))
            dradaRioReportExcelCellWrite("DC System", "B14", dradaRioRecordRow(0).Item("Armour Type"))
            dradaRioReportExcelCellWrite("DC System", "B15", dradaRioRecordRow(0).Item("Operating Voltage"))
            dradaRioReportExcelCellWrite("DC System", "B16", dradaRioRecordRow(0).Item("Operating  Load"))
            dradaRioReportExcelCellWrite("DC System", "B17", dradaRioRecordRow(0).Item("Nominal Voltage Drop Limit"))
            dradaRioReportExcelCellWrite("DC System", "B18", dradaRioRecordRow(0).Item("Cable Length"))
            dradaRioReportExcelCellWrite("DC System", "B19", dradaRioRecordRow(0).Item("Installation Method"))
            dradaRioReportExcelCellWrite("DC System", "B20", dradaRioRecordRow(0).Item("Ambient Temp"))
            dradaRioReportExcelCellWrite("DC System", "B21", dradaRioRecordRow(0).Item("S C Current"))
            dradaRioReportExcelCellWrite("DC System", "B22", dradaRioRecordRow(0).Item("Time"))

            Dim eDReportCableSelection As String
            ' Builds the cable description from stored columns; for example, 2 cables, core 3,
            ' size 95, Copper, XLPE, Armoured gives "2 No. 3 x 95 sqmm Copper XLPE Armoured
            ' Cable".
            eDReportCableSelection = dradaRioRecordRow(0).Item("No Of Cables").ToString & " No. " & dradaRioRecordRow(0).Item("Core") & " x " & dradaRioRecordRow(0).Item("Cable Size").ToString & " sqmm " & dradaRioRecordRow(0).Item("Conductor Material") & " " & dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioRecordRow(0).Item("Armour") & " Cable"

            dradaRioReportExcelCellWrite("DC System", "B24", eDReportCableSelection)
            ' A flag of 1 is written as "Library Data" and 0 as "Custom Data"; any other value
            ' leaves B25 as the template had it.
            Select Case dradaRioRecordRow(0).Item("Ambient Temp DF")
                Case 1
                    dradaRioReportExcelCellWrite("DC System", "B25", "Library Data")
                Case 0
                    dradaRioReportExcelCellWrite("DC System", "B25", "Custom Data")
            End Select
            ' The current rating is taken from the column that matches the installation method; a
            ' method other than "On Surface" or "Air" leaves B26 unwritten.
            Select Case dradaRioRecordRow(0).Item("Installation Method")
                Case "On Surface"
                    dradaRioReportExcelCellWrite("DC System", "B26", dradaRioRecordRow(0).Item("Selected Current Rating On Surface"))
                Case "Air"
                    dradaRioReportExcelCellWrite("DC System", "B26", dradaRioRecordRow(0).Item("Selected Current Rating In Air"))
            End Select

            dradaRioReportExcelCellWrite("DC System", "B27", dradaRioRecordRow(0).Item("S C Withstand Capacity"))
            dradaRioReportExcelCellWrite("DC System", "B28", dradaRioRecordRow(0).Item("Resistance at 20 Deg C"))
            dradaRioReportExcelCellWrite("DC System", "B30", dradaRioRecordRow(0).Item("Derated Current"))
            dradaRioReportExcelCellWrite("DC System", "B31", dradaRioRecordRow(0).Item("Short Circuit Current"))
            dradaRioReportExcelCellWrite("DC System", "B32", dradaRioRecordRow(0).Item("Resistance At Amb Temp"))
            dradaRioReportExcelCellWrite("DC System", "B33", dradaRioRecordRow(0).Item("Voltage Drop"))
            dradaRioReportExcelCellWrite("DC System", "B34", dradaRioRecordRow(0).Item("Voltage Drop Per"))
            dradaRioReportExcelCellWrite("DC System", "B35", dradaRioRecordRow(0).Item("Power Loss"))
            dradaRioReportExcelCellWrite("DC System", "B36", dradaRioRecordRow(0).Item("Power Loss Per"))
        End If
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Duplicates the selected saved calculation under a new Design ID made by appending a random
    ''' three-digit number to the original ID.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Dim eDTempNo As Integer
            ' Randomize seeds Rnd from the system timer, so each click can produce a different
            ' suffix.
            Randomize()
            Do
                ' Rnd returns values in [0, 1), so 900 * Rnd() + 100 truncated by Int gives 100 to
                ' 999; for example, Rnd() = 0.4567 gives Int(511.03) = 511.
                eDTempNo = Int((999 - 100 + 1) * Rnd() + 100)
            Loop While dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDTempNo).Replace("'", "''") & "'").Length > 0
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No") = DialogResult.Yes Then
                ' Rows.Add() with no values appends a row filled with column defaults.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Rows.Add()}
                ' The source row is looked up after the blank row has been added, and its whole
                ' ItemArray, including the original Design ID, is copied over the blank row's
                ' values.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                ' The Design ID must be overwritten after copying the ItemArray; otherwise the
                ' table would hold two rows with the same ID.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDTempNo
                ' eDProjectCalculationRetrieve runs only after the new row has its final Design
                ' ID.
                eDProjectCalculationRetrieve()
                ' Sets the same "Data Modified" marker that DeleteB_Click sets, so other code can
                ' tell the table has changed.
                Me.Tag = "Data Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected saved calculation from the DataTable and from the grid after the user
    ''' confirms.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", , , , , , , , "Permanently Deletes Calculation", , MessageBoxIcon.Information) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete marks a row loaded from storage as Deleted so that a later update
                ' can remove it, and drops a row added since the last AcceptChanges at once.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly as well as marking the DataTable row deleted.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Copies the cable comparison values shown in eDWorkSheet into the "CableCompare" sheet of a
    ''' fresh copy of the loss-comparison template, using the same cell addresses on both sides.
    ''' </summary>
    Private Sub ExportExcelB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportExcelB.Click
        Dim eDReportFileName As String
        eDReportFileName = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
        If eDReportFileName = Nothing Then Exit Sub
        ' File preparation mirrors ReportB_Click but uses the loss-comparison template, and it
        ' runs whether or not a saved calculation is selected.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableLossCompare-DC.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableLossCompare-DC.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Cells are copied in groups D9 to D15, D17 to E20 and D22 to E25, and each value is
        ' written to the same address it came from.
        dradaRioReportExcelCellWrite("CableCompare", "D9", eDWorkSheet.Cells("D9").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D10", eDWorkSheet.Cells("D10").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D11", eDWorkSheet.Cells("D11").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D12", eDWorkSheet.Cells("D12").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D13", eDWorkSheet.Cells("D13").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D14", eDWorkSheet.Cells("D14").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D15", eDWorkSheet.Cells("D15").Data)

        dradaRioReportExcelCellWrite("CableCompare", "D17", eDWorkSheet.Cells("D17").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D18", eDWorkSheet.Cells("D18").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D19", eDWorkSheet.Cells("D19").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D20", eDWorkSheet.Cells("D20").Data)

        dradaRioReportExcelCellWrite("CableCompare", "E17", eDWorkSheet.Cells("E17").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E18", eDWorkSheet.Cells("E18").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E19", eDWorkSheet.Cells("E19").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E20", eDWorkSheet.Cells("E20").Data)

        dradaRioReportExcelCellWrite("CableCompare", "D22", eDWorkSheet.Cells("D22").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E22", eDWorkSheet.Cells("E22").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E23", eDWorkSheet.Cells("E23").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E24", eDWorkSheet.Cells("E24").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E25", eDWorkSheet.Cells("E25").Data)
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Calculation Exported To Excel Sucessfully !!!", MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Narrows the cable library grid to entries that match the form's core, insulation, voltage
    ''' and short-circuit inputs, then shows the matches in a modal pop-up.
    ''' </summary>
    Private Sub eDSelectData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDLibraryDataB.Click
        ' Both the grid filter and the DataTable's DefaultView.RowFilter are cleared, so earlier
        ' selections do not limit this search.
        eDDCCableDataGDT.ClearFilter(True, Nothing)
        eDDataTable.DefaultView.RowFilter = String.Empty
        ' Each criterion is tested on its own, in the order core, insulation, voltage and kA, and
        ' the first one that leaves no rows stops the search with a message naming that criterion.
        eDDCCableDataGDT.LoadFilter("[Cores]='" & CoreT.Text & "'", Nothing)
        If eDDCCableDataGDT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Library Doesn't Have Data For Cable Configuration (Core)", MessageBoxIcon.Information, , , , , , , , , , , "Select Different Values: Core\Insulation\Voltage", , MessageBoxIcon.Information)
            Exit Sub
        End If
        eDDCCableDataGDT.LoadFilter("[Insulation Type]='" & InsulationTypeT.Text & "'", Nothing)
        If eDDCCableDataGDT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Library Doesn't Have Data For Cable Configuration (Insulation)", MessageBoxIcon.Information, , , , , , , , , , , "Select Different Values: Core\Insulation\Voltage", , MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The voltage and kA limits are placed inside quotes in the filter text, just as the core
        ' and insulation text values are.
        eDDCCableDataGDT.LoadFilter("[DC Voltage Rating (Volt)] >='" & OperatingVoltageT.Value & "'", Nothing)
        If eDDCCableDataGDT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Library Doesn't Have Data For Cable Configuration (Voltage Class)", MessageBoxIcon.Information, , , , , , , , , , , "Select Different Values: Core\Insulation\Voltage", , MessageBoxIcon.Information)
            Exit Sub
        End If
        eDDCCableDataGDT.LoadFilter("[Short Circuit Withstand Capacity (kA)] >='" & SCCurrentTT.Value & "'", Nothing)
        If eDDCCableDataGDT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Library Doesn't Have Data For Cable Configuration (kA)", MessageBoxIcon.Information, , , , , , , , , , , "Select Different Values: Core\Insulation\Voltage", , MessageBoxIcon.Information)
            Exit Sub
        End If
        ' After every criterion has matched on its own, all four are applied together, since rows
        ' that pass each test separately may not pass all of them at once.
        eDDCCableDataGDT.LoadFilter("[Cores]='" & CoreT.Text & "' And [Insulation Type]='" & InsulationTypeT.Text & "' And [DC Voltage Rating (Volt)] >='" & OperatingVoltageT.Value & "'And [Short Circuit Withstand Capacity (kA)] >='" & SCCurrentTT.Value & "'", Nothing)
        dradaRioDataGridViewSetup(eDDCCableDataGDT, eDDataTable)

        ' The combined filter can still leave no rows even though every single criterion matched,
        ' so the grid is checked again before the pop-up opens.
        If eDDCCableDataGDT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Library Doesn't Have Data For Selected Cable Configuration (Core/Insulation/Voltage/kA)", MessageBoxIcon.Information, , , , , , , , , , , "Select Different Values: Core\Insulation\Voltage", , MessageBoxIcon.Information)
        Else
            eDDataPopUpF.ShowDialog(Me)
        End If
    End Sub
    ''' <summary>
    ''' Hides the library pop-up when focus leaves the cable data grid.
    ''' </summary>
    Private Sub eDDataGrid_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDDCCableDataGDT.Leave
        eDDataPopUpF.Hide()
    End Sub
End Class
