' Stores each battery backup design in the shared dataset table "Battery Sizing-BackUp" as one row
' per load device, and each of those rows also carries the design's header fields and results.
' SaveB_Click adds one row per row of BatteryDataGridT, after deleting any existing rows with the
' same Design ID if the user agrees. eDProjectCalculationRetrieve then lists each distinct design
' in SavedDataGridT. OpenB_Click reloads every row of the selected design through
' eDOpenProjectParameters. ReportB_Click copies an embedded Excel template to a chosen path and
' fills its cells over an OLE DB connection. In both open and report, a Device Name that contains
' semicolons is split into name, voltage, phase and power factor.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Threading
Imports eDCrypt
Imports Microsoft.VisualBasic
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Navigator
Imports dradaRio.dradaRioGlobals
Imports eDBaseClass
Imports System.Data
Imports System.Data.OleDb
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports eDDiagram

Partial Public Class eDBatterySizingBackUpF
    Inherits KryptonForm

#Region "Save/Open Project From/To Excel"
    ''' <summary>
    ''' Appends one device row to BatteryDataGridT from a stored row and also overwrites every
    ''' header, input and result control. OpenB_Click calls it once per stored row, so a design with
    ''' three devices produces three grid rows, and the header and result controls end up holding
    ''' the values of the last row read.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        BatteryIDT.Text = eDRow.Item("Battery ID")
        ' The new row is the last one, so each cell write below addresses it as Rows.Count - 1.
        BatteryDataGridT.Rows.Add()
        ' For example, "Pump;230;1;0.8" fills name Pump, voltage 230, phase 1 and PF 0.8. A value
        ' needs at least four parts, because a value with fewer parts raises an index error at
        ' eDWords(3) or earlier.
        If eDRow.Item("Device Name").ToString.Contains(";") Then
            eDWords = eDRow.Item("Device Name").Split(New Char() {";"c})
            BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceNameGT").Value = eDWords(0)
            BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceVoltageGT").Value = eDWords(1)
            BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DevicePhaseGT").Value = eDWords(2)
            BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DevicePFGT").Value = eDWords(3)
        Else
            ' Without a semicolon only the name cell is set, and the voltage, phase and PF cells
            ' of the new row stay empty.
            BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceNameGT").Value = eDRow.Item("Device Name")
        End If
        BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceLoadGT").Value = eDRow.Item("Load")
        BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceQtyGT").Value = eDRow.Item("Qty")
        BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceTotalWattGT").Value = eDRow.Item("Total")
        BatteryDataGridT.Rows.Item(BatteryDataGridT.Rows.Count - 1).Cells("DeviceUnitGT").Value = eDRow.Item("Unit")
        ' These values are repeated on every stored row of a design, so reading them again on each
        ' call leaves them unchanged unless the rows differ.
        InverterefficiencyT.Value = eDRow.Item("Inverter efficiency")
        OperatingPowerFactorT.Value = eDRow.Item("Operating PF of Load")
        InverterDCVoltageT.Value = eDRow.Item("Inverter DC Voltage")
        BackupTimeRequiredT.Value = eDRow.Item("Backup Time Required")
        AmbPerOperTempT.Value = eDRow.Item("Operating Temp")
        VoltageRatingT.Value = eDRow.Item("Voltage Rating")
        AHRatingT.Value = eDRow.Item("AH Rating")
        BatteryCapacityRatingFactorT.Value = eDRow.Item("Capacity Rating Factor")
        BatteryDepthofDischargeT.Value = eDRow.Item("Depth of Discharge")
        BatteryAgeingFactorT.Value = eDRow.Item("Ageing Factor")
        MaximumDemandTT.Value = eDRow.Item("Maximum Demand")
        MinInverterCapacityWTT.Value = eDRow.Item("Minimum Inverter capacity required(Watt)")
        MinInverterCapacityVATT.Value = eDRow.Item("Minimum Inverter capacity required(VA)")
        CurrentDrainTT.Value = eDRow.Item("Current drain from battery at maximum load")
        BackUpVAHTT.Value = eDRow.Item("Backup VAH")
        TempCorrectionFactorTT.Value = eDRow.Item("Temp Correction Factor")
        BatterySeriesTT.Value = eDRow.Item("Number of Batteries in Series")
        BatteryParallelTT.Value = eDRow.Item("Number of Batteries in Parallel")
        TotalBatteriesTT.Value = eDRow.Item("Total Batteries")
        BatteryAHTT.Value = eDRow.Item("Battery AH Required")
        ' A null Remarks clears RemarksT, so text from a previously opened design cannot
        ' remain. This is the last field read.
        If IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the saved-designs list from scratch, so calling it after each save never duplicates
    ''' entries.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp")
            ' ToTable(True, ...) keeps only distinct combinations of these six header columns, so
            ' a design saved with five device rows is listed once. If two rows with the same
            ' Design ID differed in any of these columns, that design would be listed once per
            ' distinct combination. Rows deleted in SaveB_Click are not listed, because the
            ' default view shows only current rows.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date", "Battery ID", "Design By")
            For eDIndex1 As Integer = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' The row header shows a 1-based position, so the first design displays "1".
                SavedDataGridT.Rows(eDIndex1).HeaderCell.Value = Convert.ToString(eDIndex1 + 1)
                SavedDataGridT.Rows(eDIndex1).Height = 20
                SavedDataGridT.Rows(eDIndex1).Cells("ProjectName").Value = eDDataTable.Rows(eDIndex1).Item("Project Name")
                SavedDataGridT.Rows(eDIndex1).Cells("DesignID").Value = eDDataTable.Rows(eDIndex1).Item("Design ID")
                SavedDataGridT.Rows(eDIndex1).Cells("RevisionNo").Value = eDDataTable.Rows(eDIndex1).Item("Revision No")
                SavedDataGridT.Rows(eDIndex1).Cells("RevisionDate").Value = eDDataTable.Rows(eDIndex1).Item("Revision Date")
                SavedDataGridT.Rows(eDIndex1).Cells("BatteryID").Value = eDDataTable.Rows(eDIndex1).Item("Battery ID")
                SavedDataGridT.Rows(eDIndex1).Cells("DesignBy").Value = eDDataTable.Rows(eDIndex1).Item("Design By")
            Next
        End With
    End Sub
    ''' <summary>
    ''' Saves the current design. All six header fields must pass validation first, and an existing
    ''' Design ID is replaced only after the user confirms.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, BatteryIDT) Then Exit Sub
        ' The Design ID is uppercased before the lookup, so the stored ID and the ID shown in the
        ' form are the same text.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled for the filter expression, so an ID like AB'1 becomes '[Design
        ' ID]='AB''1'' and does not break the expression.
        If dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" + DesignIDT.Text + "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                ' A DataView filtered on the same ID is used to mark every existing row of that
                ' design as deleted before the new rows are added.
                eDDataView = New DataView(dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp"))
                eDDataView.RowFilter = "[Design ID] ='" + DesignIDT.Text.Replace("'", "''") + "'"
                For Each eDDataRowView As DataRowView In eDDataView
                    eDDataRowView.Delete()
                Next
            Else
                ' Answering No leaves both the stored rows and the form untouched.
                Exit Sub
            End If
        End If
        ' One table row is written for each grid row. With an empty grid nothing is written, so an
        ' overwrite at that point leaves no rows for the Design ID.
        For eDDeviceIndex As Integer = 0 To BatteryDataGridT.Rows.Count - 1
            ' Rows.Add() with no values appends a row with column defaults and returns it. The row
            ' is held as the single element of the shared dradaRioRecordRow array, and
            ' eDSaveProjectParameters then fills it for this grid index.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), eDDeviceIndex)
        Next eDDeviceIndex
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes SavedDataGridT so the new or replaced design appears in the list right away.
        eDProjectCalculationRetrieve()
    End Sub

    ''' <summary>
    ''' Loads the design selected in SavedDataGridT back into the form, then switches to the first
    ''' tab and enables the saved and results tabs.
    ''' </summary>
    Private Sub OpenB_Click(Sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Convert.ToString turns an empty cell into "", and the filter then matches no rows.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows.Item(0).Cells("DesignID").Value).Replace("'", "''") & "'")
        ' The device grid is cleared first because eDOpenProjectParameters only appends rows.
        ' Without this, opening two designs in a row would merge their devices.
        BatteryDataGridT.Rows.Clear()
        ' If no rows match, the grid stays empty and the header and result controls keep whatever
        ' they held before.
        For eDIndex As Integer = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(eDIndex))
        Next
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds an Excel report for the selected design by writing into a fresh copy of the embedded
    ''' template.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the user cancelled. Otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag for the rest of this method.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted and then recreated from the template, so no values from an
        ' earlier report survive. A failure at any step ends the report silently at that point.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Battery Sizing-BackUp.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Battery Sizing-BackUp.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If
        ' Device rows on the "Load Data" sheet start at row 9.
        Dim eDRowIndex As Integer = 9
        ' The dialog shows an "Export Index Page" check box whose state is read afterwards from
        ' dradaRioCommandCheckBox. When that box is unchecked, dradaRioExcelInterOp is called with
        ' the file and 1 before the connection opens.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" + vbCrLf + " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        ' Jet 4.0 with "Excel 8.0" opens the file in .xls format. HDR=NO stops the first row from
        ' being treated as column names, so addresses such as A1 refer to the literal sheet cells.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";" + "Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try
        ' The design is looked up by the Design ID in SavedDataGridT.CurrentRow, with quotes
        ' escaped as in SaveB_Click.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            ' The header and result cells come from the first matching row, since every row of a
            ' design carries them. Text fields get a label prefix, while the numeric values are
            ' written bare into column B.
            dradaRioReportExcelCellWrite("Calculation", "A1", "Licensee : " + dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("Calculation", "A2", "Phone : " + dradaRioContactNo)
            dradaRioReportExcelCellWrite("Calculation", "B2", "email : " + dradaRioEmailID)
            dradaRioReportExcelCellWrite("Calculation", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("Calculation", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("Calculation", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("Calculation", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Battery ID"))
            dradaRioReportExcelCellWrite("Calculation", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("Calculation", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
            dradaRioReportExcelCellWrite("Calculation", "B11", dradaRioRecordRow(0).Item("Inverter efficiency"))
            dradaRioReportExcelCellWrite("Calculation", "B12", dradaRioRecordRow(0).Item("Operating PF of Load"))
            dradaRioReportExcelCellWrite("Calculation", "B13", dradaRioRecordRow(0).Item("Inverter DC Voltage"))
            dradaRioReportExcelCellWrite("Calculation", "B14", dradaRioRecordRow(0).Item("Backup Time Required"))
            dradaRioReportExcelCellWrite("Calculation", "B15", dradaRioRecordRow(0).Item("Operating Temp"))
            dradaRioReportExcelCellWrite("Calculation", "B17", dradaRioRecordRow(0).Item("Voltage Rating"))
            dradaRioReportExcelCellWrite("Calculation", "B18", dradaRioRecordRow(0).Item("AH Rating"))
            dradaRioReportExcelCellWrite("Calculation", "B19", dradaRioRecordRow(0).Item("Capacity Rating Factor"))
            dradaRioReportExcelCellWrite("Calculation", "B20", dradaRioRecordRow(0).Item("Depth of Discharge"))
            dradaRioReportExcelCellWrite("Calculation", "B21", dradaRioRecordRow(0).Item("Ageing Factor"))
            dradaRioReportExcelCellWrite("Calculation", "B23", dradaRioRecordRow(0).Item("Maximum Demand"))
            dradaRioReportExcelCellWrite("Calculation", "B24", dradaRioRecordRow(0).Item("Minimum Inverter capacity required(Watt)"))
            dradaRioReportExcelCellWrite("Calculation", "B25", dradaRioRecordRow(0).Item("Minimum Inverter capacity required(VA)"))
            dradaRioReportExcelCellWrite("Calculation", "B26", dradaRioRecordRow(0).Item("Current drain from battery at maximum load"))
            dradaRioReportExcelCellWrite("Calculation", "B27", dradaRioRecordRow(0).Item("Backup VAH"))
            dradaRioReportExcelCellWrite("Calculation", "B28", dradaRioRecordRow(0).Item("Temp Correction Factor"))
            dradaRioReportExcelCellWrite("Calculation", "B29", dradaRioRecordRow(0).Item("Number of Batteries in Series"))
            dradaRioReportExcelCellWrite("Calculation", "B30", dradaRioRecordRow(0).Item("Number of Batteries in Parallel"))
            dradaRioReportExcelCellWrite("Calculation", "B31", dradaRioRecordRow(0).Item("Total Batteries"))
            dradaRioReportExcelCellWrite("Calculation", "B32", dradaRioRecordRow(0).Item("Battery AH Required"))
            ' Each stored device row gets its own sheet row, so three devices fill rows 9, 10 and
            ' 11.
            eDRowIndex = 9
            For eDDeviceIndex As Integer = 0 To dradaRioRecordRow.Count - 1
                If dradaRioRecordRow(eDDeviceIndex).Item("Device Name").ToString.Contains(";") Then
                    eDWords = dradaRioRecordRow(eDDeviceIndex).Item("Device Name").Split(New Char() {";"c})
                    dradaRioReportExcelCellWrite("Load Data", "B" + eDRowIndex.ToString, eDWords(0))
                    dradaRioReportExcelCellWrite("Load Data", "D" + eDRowIndex.ToString, eDWords(1))
                    dradaRioReportExcelCellWrite("Load Data", "E" + eDRowIndex.ToString, eDWords(2))
                    dradaRioReportExcelCellWrite("Load Data", "F" + eDRowIndex.ToString, eDWords(3))
                Else
                    dradaRioReportExcelCellWrite("Load Data", "B" + eDRowIndex.ToString, dradaRioRecordRow(eDDeviceIndex).Item("Device Name"))
                    ' When the name holds no semicolon, the voltage, phase and PF columns are
                    ' written as "0" so they are not left blank.
                    dradaRioReportExcelCellWrite("Load Data", "D" + eDRowIndex.ToString, "0")
                    dradaRioReportExcelCellWrite("Load Data", "E" + eDRowIndex.ToString, "0")
                    dradaRioReportExcelCellWrite("Load Data", "F" + eDRowIndex.ToString, "0")
                End If
                dradaRioReportExcelCellWrite("Load Data", "C" + eDRowIndex.ToString, dradaRioRecordRow(eDDeviceIndex).Item("Load"))
                dradaRioReportExcelCellWrite("Load Data", "G" + eDRowIndex.ToString, dradaRioRecordRow(eDDeviceIndex).Item("Qty"))
                dradaRioReportExcelCellWrite("Load Data", "H" + eDRowIndex.ToString, dradaRioRecordRow(eDDeviceIndex).Item("Total"))
                dradaRioReportExcelCellWrite("Load Data", "I" + eDRowIndex.ToString, dradaRioRecordRow(eDDeviceIndex).Item("Unit"))
                eDRowIndex = eDRowIndex + 1
            Next
        End If
        Finally
            ' The connection is closed even if a cell write throws. In that case the exception
            ' propagates and the success message below is not shown.
            dradaRioReportXLSConnection.Close()
        End Try
        ' This message is also shown when no stored row matched, and in that case only the
        ' template was written to the file.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

#End Region
End Class
