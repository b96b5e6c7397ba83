' Exports a saved DG set sizing design to an Excel workbook, and handles the buttons that copy or
' delete saved designs and that add, insert or change rows of the load grid. The report fills a
' template workbook through an OLE DB (Jet) connection. Header cells come from the first table row
' of a Design ID, and each matching row adds one load line. Copy and delete both select rows of
' the "DG Set Sizing" table by Design ID and then set the form's Tag to "Data Modified". The three
' load handlers check the same six entry controls, write the same eleven values into LoadDataGT
' and close eDFlyOutLoad.
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading

Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Report Generation"

    ''' <summary>
    ''' Builds the report for the design in the current row of SavedDataGridT by recreating the
    ''' workbook from the embedded template and writing into its DGSetSizing and DGLoadSummary
    ''' sheets.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' Without a selected saved row there is no Design ID to look up, so the user is told and
        ' nothing is written.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

            Exit Sub
        End If

        ' An empty string from the save dialog ends the handler. Otherwise the return value is not
        ' used again, and the workbook is created at the path held in eDMainF.eDOpenDlg.Tag.
        Dim xEXCEL_FILE_TO_SAVE As String = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
        If xEXCEL_FILE_TO_SAVE = "" Then Exit Sub
        ' An existing file at that path is deleted first, and the handler stops if that fails. The
        ' 500 ms pause comes before the template is copied over the same path. In both branches a
        ' failed template copy ends the handler before any connection is opened.
        If File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Set Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Set Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If

        ' HDR=NO stops the first sheet row from being read as column names, so every cell,
        ' including row 1, can be addressed by its A1-style reference.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' Open is called before the Try, so a failed open leaves the handler without reaching the
        ' Finally or the success message.
        dradaRioReportXLSConnection.Open()
        Try

        ' Single quotes in the Design ID are doubled for the DataTable.Select filter, so O'Brien
        ' becomes [Design ID]='O''Brien'. The matching rows stay in the shared dradaRioRecordRow
        ' field.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            ' Licensee and project header fields are written once, taken from the first matching
            ' row, because every row of a design carries the same header values.
            dradaRioReportExcelCellWrite("DGSetSizing", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("DGSetSizing", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("DGSetSizing", "C2", "email : " & dradaRioEmailID)

            dradaRioReportExcelCellWrite("DGSetSizing", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("DGSetSizing", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("DGSetSizing", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("DGSetSizing", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

            ' Design inputs go to fixed cells B9 to B21 of the template, and the two sizing
            ' results go to B23 and B24.
            dradaRioReportExcelCellWrite("DGSetSizing", "B9", dradaRioRecordRow(0).Item("Duty"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B10", dradaRioRecordRow(0).Item("Fuel"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B11", dradaRioRecordRow(0).Item("Speed (RPM)"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B12", dradaRioRecordRow(0).Item("Operating Voltage"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B13", dradaRioRecordRow(0).Item("Phase"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B14", dradaRioRecordRow(0).Item("Frequency (Hz)"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B15", dradaRioRecordRow(0).Item("Operating Temperature"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B16", dradaRioRecordRow(0).Item("Insulation"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B17", dradaRioRecordRow(0).Item("Humidity (Rh)"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B18", dradaRioRecordRow(0).Item("Altitude (Mtr)"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B19", dradaRioRecordRow(0).Item("Encloser"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B20", dradaRioRecordRow(0).Item("Coupling Efficiency(%)"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B21", dradaRioRecordRow(0).Item("Fan HP"))

            dradaRioReportExcelCellWrite("DGSetSizing", "B23", dradaRioRecordRow(0).Item("Net Engine HP Require"))
            dradaRioReportExcelCellWrite("DGSetSizing", "B24", dradaRioRecordRow(0).Item("Alternator Rating"))

            ' Load lines start at sheet row 11, one row per matching table row. With three rows
            ' for a design, columns B to W of rows 11, 12 and 13 are filled.
            eDCellNo = 11
            For eDRow As Integer = 0 To dradaRioRecordRow.Count() - 1
                dradaRioReportExcelCellWrite("DGLoadSummary", "B" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Load Name"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "C" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Load Type"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "D" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Rating"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "E" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Unit"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "F" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Full Load PF"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "G" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Load QuantityT"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "H" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Load Factor"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "I" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Rated Output kVA"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "J" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid VD Allowed"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "K" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Rated Input kVA"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "L" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Full Load Current"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "M" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Xdd"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "N" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Xdd pu"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "O" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Full Load VD"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "P" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Full Load VD Perc"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "Q" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Starter"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "R" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Efficiency"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "S" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid NxFL Amp"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "T" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Starting Current"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "U" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Starting kVA"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "V" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Starting VD"))
                dradaRioReportExcelCellWrite("DGLoadSummary", "W" & eDCellNo.ToString, dradaRioRecordRow(eDRow).Item("Grid Starting VD Perc"))
                eDCellNo = eDCellNo + 1
            Next
        End If

        Finally
            ' Closing in Finally releases the workbook even when a cell write throws part way
            ' through.
            dradaRioReportXLSConnection.Close()
        End Try
        ' This message is shown whenever the writes finish, including when no table row matched
        ' and only the template was saved.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

#End Region

#Region "Duplicate A Record"
    ''' <summary>
    ''' Duplicates every table row of the selected design under a new Design ID made by appending a
    ''' random three-digit number to the old ID.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Dim eDRecToCopy As DataRow() = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
                ' Randomize seeds Rnd from the system timer, so repeated copies do not start from
                ' the same sequence.
                Randomize()
                ' Rnd returns a value from 0 up to but not including 1, so the suffix runs from
                ' 100 to 999. For example, 0.5 gives Int(450 + 100) = 550.
                Dim xID As Integer = Int((900 * Rnd()) + 100)
                ' A new suffix is drawn until no row already uses the combined ID. With ID DG01
                ' and suffix 550, the candidate is DG01550.
                Do While dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & xID, "'", "''") & "'").Length > 0
                    xID = Int((900 * Rnd()) + 100)
                Loop
                ' Each source row is copied whole into a newly added row, and then only its Design
                ' ID is changed, so load lines and header fields carry over unchanged.
                For Each xRow As DataRow In eDRecToCopy
                    ' A one-element dradaRioRecordRow holds each new row while its values are filled
                    ' in.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Rows.Add()}
                    dradaRioRecordRow(0).ItemArray = xRow.ItemArray.ToArray
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & xID 'Random 3 digit number
                Next

                ' Called only after all copied rows are in the table.
                eDProjectCalculationRetrieve()
                ' The form's Tag is set to this string after every change to the saved designs.
                Tag = "Data Modified"
            End If
        End If
    End Sub

#End Region

#Region "Delete A Record"
    ''' <summary>
    ''' Removes every table row with the selected Design ID and the matching grid row, after the
    ''' user confirms.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Do you Want To Delete Design ID:" & SavedDataGridT.SelectedRows(0).Cells("DesignID").Value,
                MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then

                ' The same quote doubling as in the report lookup keeps IDs that contain
                ' apostrophes from breaking the filter.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value & "", "'", "''") & "'")
                For xCount As Integer = 0 To dradaRioRecordRow.Length - 1
                    ' DataRow.Delete removes rows that were added but never accepted, and marks
                    ' the other rows Deleted until changes are accepted.
                    dradaRioRecordRow(xCount).Delete()
                Next
                ' The grid row is removed separately from the table rows.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            ' The message is shown for zero selected rows and also for more than one.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
#End Region

#Region "Add Load @ End Position"
    ''' <summary>
    ''' Appends a load built from the flyout controls as the last row of LoadDataGT.
    ''' </summary>
    Private Sub AddLoadB_Click(sender As Object, e As EventArgs) Handles AddLoadB.Click
        If LoadDataGT.Rows.Count < 0 Then Exit Sub
        ' The six listed controls must be filled in. If the check fails, nothing is added and the
        ' flyout stays open.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", FullLoadPFExpT, RatingExpT, NxFLAmpExpT, LoadNameExpT, EfficiencyExpT, AllowedVoltageExpT) = False Then Exit Sub

        ' After Add, the new row is at index Count - 1, and each following line fills it through
        ' that index.
        LoadDataGT.Rows.Add()
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadNameGT").Value = LoadNameExpT.Text
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadTypeGT").Value = LoadTypeExpT.Text
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("QuantityGT").Value = QuantityExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RatingGT").Value = RatingExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("UnitGT").Value = UnitExpT.Text
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadPFGT").Value = FullLoadPFExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadFactorGT").Value = LoadFactorExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("VDPerGT").Value = AllowedVoltageExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StarterGT").Value = StarterExpT.Text
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingCurrentnIflGT").Value = NxFLAmpExpT.Value
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("EfficiencyPerGT").Value = EfficiencyExpT.Value

        ' The flyout closes only after a row has been written.
        eDFlyOutLoad.Close()
    End Sub
#End Region

#Region "Insert Load @ Defined Position"
    ''' <summary>
    ''' Inserts a load from the flyout controls just above the selected row of LoadDataGT.
    ''' </summary>
    Private Sub InsertLoadB_Click(sender As Object, e As EventArgs) Handles InsertLoadB.Click
        If LoadDataGT.SelectedRows.Count <= 0 Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", FullLoadPFExpT, RatingExpT, NxFLAmpExpT, LoadNameExpT, EfficiencyExpT, AllowedVoltageExpT) = False Then Exit Sub

        ' Inserting one blank row at the selected index pushes the selected row down by one. If
        ' index 4 is selected, the new row takes index 4 and the selected row moves to 5.
        LoadDataGT.Rows.Insert(LoadDataGT.SelectedRows(0).Index, 1)
        ' Index - 1 therefore points at the blank inserted row. This holds only because the
        ' selection stays with the row that moved.
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("LoadNameGT").Value = LoadNameExpT.Text
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("LoadTypeGT").Value = LoadTypeExpT.Text
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("QuantityGT").Value = QuantityExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("RatingGT").Value = RatingExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("UnitGT").Value = UnitExpT.Text
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("FullLoadPFGT").Value = FullLoadPFExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("LoadFactorGT").Value = LoadFactorExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("VDPerGT").Value = AllowedVoltageExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("StarterGT").Value = StarterExpT.Text
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("StartingCurrentnIflGT").Value = NxFLAmpExpT.Value
        LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("EfficiencyPerGT").Value = EfficiencyExpT.Value

        eDFlyOutLoad.Close()
    End Sub
#End Region

#Region "Change Load @ Defined Position"
    ''' <summary>
    ''' Overwrites the single selected load row in place, using the same field mapping as the add
    ''' and insert handlers.
    ''' </summary>
    Private Sub ChangeLoadB_Click(sender As Object, e As EventArgs) Handles ChangeLoadB.Click
        ' Exactly one row must be selected, so a multi-row selection is never edited.
        If LoadDataGT.SelectedRows.Count <> 1 Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", FullLoadPFExpT, RatingExpT, NxFLAmpExpT, LoadNameExpT, EfficiencyExpT, AllowedVoltageExpT) = False Then Exit Sub

        LoadDataGT.SelectedRows(0).Cells("LoadNameGT").Value = LoadNameExpT.Text
        LoadDataGT.SelectedRows(0).Cells("LoadTypeGT").Value = LoadTypeExpT.Text
        LoadDataGT.SelectedRows(0).Cells("QuantityGT").Value = QuantityExpT.Value
        LoadDataGT.SelectedRows(0).Cells("RatingGT").Value = RatingExpT.Value
        LoadDataGT.SelectedRows(0).Cells("UnitGT").Value = UnitExpT.Text
        LoadDataGT.SelectedRows(0).Cells("FullLoadPFGT").Value = FullLoadPFExpT.Value
        LoadDataGT.SelectedRows(0).Cells("LoadFactorGT").Value = LoadFactorExpT.Value
        LoadDataGT.SelectedRows(0).Cells("VDPerGT").Value = AllowedVoltageExpT.Value
        LoadDataGT.SelectedRows(0).Cells("StarterGT").Value = StarterExpT.Text
        LoadDataGT.SelectedRows(0).Cells("StartingCurrentnIflGT").Value = NxFLAmpExpT.Value
        LoadDataGT.SelectedRows(0).Cells("EfficiencyPerGT").Value = EfficiencyExpT.Value

        eDFlyOutLoad.Close()
    End Sub
#End Region

End Class
