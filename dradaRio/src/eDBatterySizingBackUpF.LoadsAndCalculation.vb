' Handles the load-entry and sizing steps of a battery back-up calculation form. Loads are edited
' in one shared flyout, and the command that opens it decides whether the Add, Insert or Change
' button is shown. CalculateLoadB_Click converts each entry to watts before it is written as a row
' of BatteryDataGridT. ResultB_Click sums those rows and derives inverter capacity, current drain,
' battery ampere-hours and the series/parallel battery count, using a temperature factor from a
' library table. TextExtra and the form's Tag carry the unsaved state between editing, calculating
' and closing.
Imports eDCrypt.Base64
Imports ComponentFactory.Krypton.Toolkit
Imports Telerik.WinControls.UI
Imports System.Windows.Forms.DataVisualization.Charting
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.Drawing.Printing
Imports Crainiate.Diagramming.Serialization
Imports System.Drawing.Drawing2D
Imports Crainiate.Diagramming.Structures
Imports System.Math
Imports Newtonsoft.Json

Partial Public Class eDBatterySizingBackUpF
    Inherits KryptonForm

    ''' <summary>
    ''' TextExtra set to "*" means there are unsaved edits or results. In that case the user must
    ''' confirm before the form closes. The outcome is left in Tag as a string.
    ''' </summary>
    Private Sub eDBatterySizingBackUpF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If TextExtra = "*" Then
            ' Only a Yes answer lets the close go ahead. Any other answer cancels the close and
            ' keeps the form open.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            ' With nothing pending, the close always proceeds. Tag is reduced to "Modified" or
            ' "Not Modified" depending on whether it was previously marked "Data Modified".
            If Tag = "Data Modified" Then
                Tag = "Modified"
            Else
                Tag = "Not Modified"
            End If
        End If
    End Sub
    Private Sub eDShowInViewer_Click(sender As Object, e As EventArgs) Handles eDShowInViewer.Click
        ' The picture box image is written to one fixed file in the temp folder, overwriting it
        ' each time. It is then opened with whatever program the system associates with that file.
        eDPB.Image.Save(My.Computer.FileSystem.SpecialDirectories.Temp + "\Temp.bmp")
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp + "\Temp.bmp")
    End Sub

#Region "DATA ENTRY SPREAD SHEET DESIGN"

    ''' <summary>
    ''' The visibility of the three flyout buttons selects the mode: only the Add button is shown,
    ''' so confirming appends a new row.
    ''' </summary>
    Private Sub AddDataBS_Click(sender As Object, e As EventArgs) Handles AddDataBS.Click, AddLoadTSB.Click
        AddLoadB.Visible = True
        ChangeLoadB.Visible = False
        InsertLoadB.Visible = False
        ' Only the computed watt value is reset. The other input fields keep whatever the previous
        ' entry left in them.
        DeviceLoadWattT.Value = 0
        eDFlyout.Show(InputsG)
    End Sub

    ''' <summary>
    ''' Insert places the new row before the selected one, so it needs at least one existing row.
    ''' </summary>
    Private Sub InsertDataBS_Click(sender As Object, e As EventArgs) Handles InsertDataBS.Click, InsertTSB.Click
        If BatteryDataGridT.Rows.Count = 0 Then
            Exit Sub
        End If
        AddLoadB.Visible = False
        ChangeLoadB.Visible = False
        InsertLoadB.Visible = True
        DeviceLoadWattT.Value = 0
        eDFlyout.Show(InputsG)
    End Sub

    ''' <summary>
    ''' Loads the selected row back into the flyout inputs and opens it in Change mode. It does the
    ''' same work as ChangeDataBS_Click.
    ''' </summary>
    Private Sub BatteryDataGridT_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BatteryDataGridT.CellDoubleClick
        If BatteryDataGridT.SelectedRows.Count <= 0 Then
            Exit Sub
        End If
        AddLoadB.Visible = False
        ChangeLoadB.Visible = True
        InsertLoadB.Visible = False
        DeviceNameT.Text = BatteryDataGridT.SelectedRows(0).Cells("DeviceNameGT").Value
        DeviceLoadT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceLoadGT").Value
        DeviceUnitT.Text = BatteryDataGridT.SelectedRows(0).Cells("DeviceUnitGT").Value
        DeviceVoltageT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceVoltageGT").Value
        DevicePhaseT.Text = BatteryDataGridT.SelectedRows(0).Cells("DevicePhaseGT").Value
        DevicePFT.Value = BatteryDataGridT.SelectedRows(0).Cells("DevicePFGT").Value
        DeviceQtyT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceQtyGT").Value
        ' Each assignment above also fires the live recalculation handler. This final call makes
        ' sure the watt fields and enabled states match the fully loaded row.
        CalculateLoadB_Click(sender, e)
        eDFlyout.Show(InputsG)
    End Sub

    ''' <summary>
    ''' Opens the flyout prefilled from the first selected row. Only the Change button is shown, so
    ''' confirming overwrites that row.
    ''' </summary>
    Private Sub ChangeDataBS_Click(sender As Object, e As EventArgs) Handles ChangeDataBS.Click, ChangeTSB.Click
        If BatteryDataGridT.SelectedRows.Count <= 0 Then
            Exit Sub
        End If
        AddLoadB.Visible = False
        ChangeLoadB.Visible = True
        InsertLoadB.Visible = False
        DeviceNameT.Text = BatteryDataGridT.SelectedRows(0).Cells("DeviceNameGT").Value
        DeviceLoadT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceLoadGT").Value
        DeviceUnitT.Text = BatteryDataGridT.SelectedRows(0).Cells("DeviceUnitGT").Value
        DeviceVoltageT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceVoltageGT").Value
        DevicePhaseT.Text = BatteryDataGridT.SelectedRows(0).Cells("DevicePhaseGT").Value
        DevicePFT.Value = BatteryDataGridT.SelectedRows(0).Cells("DevicePFGT").Value
        DeviceQtyT.Value = BatteryDataGridT.SelectedRows(0).Cells("DeviceQtyGT").Value
        CalculateLoadB_Click(sender, e)
        eDFlyout.Show(InputsG)
    End Sub

    Private Sub eDNewLoadFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDNewLoadFlyOutCloseB.Click
        eDFlyout.Close()
    End Sub

    ''' <summary>
    ''' Validates the inputs, recalculates the watt value and appends the load as the last grid row.
    ''' </summary>
    Private Sub AddLoadB_Click(sender As Object, e As EventArgs) Handles AddLoadB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", DeviceNameT, DeviceLoadT, DeviceUnitT, DeviceVoltageT,
                                     DevicePhaseT, DevicePFT, DeviceQtyT) = False Then
            Exit Sub
        End If
        ' Recalculating here makes DeviceLoadWattT current before it is multiplied into the row
        ' total.
        CalculateLoadB_Click(sender, e)
        BatteryDataGridT.Rows.Add()
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceNameGT").Value = DeviceNameT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceLoadGT").Value = DeviceLoadT.Value
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceUnitGT").Value = DeviceUnitT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceVoltageGT").Value = DeviceVoltageT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DevicePhaseGT").Value = DevicePhaseT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DevicePFGT").Value = DevicePFT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceQtyGT").Value = DeviceQtyT.Value
        ' The row total is the per-device watt value times the quantity. For example, a 150 W
        ' device with quantity 4 gives 600. ResultB_Click later sums this column.
        BatteryDataGridT.Rows(BatteryDataGridT.Rows.Count - 1).Cells("DeviceTotalWattGT").Value = DeviceLoadWattT.Value * DeviceQtyT.Value
        eDFlyout.Close()
    End Sub

    ''' <summary>
    ''' Inserts the load just above the selected row. If nothing is selected, it returns after
    ''' validation without changing the grid.
    ''' </summary>
    Private Sub InsertLoadB_Click(sender As Object, e As EventArgs) Handles InsertLoadB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", DeviceNameT, DeviceLoadT, DeviceUnitT, DeviceVoltageT,
                                     DevicePhaseT, DevicePFT, DeviceQtyT) = False Then
            Exit Sub
        End If

        CalculateLoadB_Click(sender, e)
        If BatteryDataGridT.SelectedRows.Count <= 0 Then
            Exit Sub
        End If
        ' Inserting one row at the selected index pushes the selected row down by one. For
        ' example, with row 2 selected, the new row becomes row 2 and the selected row becomes row
        ' 3. That is why the lines below write to SelectedRows(0).Index - 1.
        BatteryDataGridT.Rows.Insert(BatteryDataGridT.SelectedRows(0).Index, 1)
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceNameGT").Value = DeviceNameT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceLoadGT").Value = DeviceLoadT.Value
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceUnitGT").Value = DeviceUnitT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceVoltageGT").Value = DeviceVoltageT.Value
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DevicePhaseGT").Value = DevicePhaseT.Text
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DevicePFGT").Value = DevicePFT.Value
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceQtyGT").Value = DeviceQtyT.Value
        BatteryDataGridT.Rows(BatteryDataGridT.SelectedRows(0).Index - 1).Cells("DeviceTotalWattGT").Value = DeviceLoadWattT.Value * DeviceQtyT.Value

        eDFlyout.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the cells of the first selected row, which is the row that ChangeDataBS_Click or
    ''' the double-click loaded into the flyout.
    ''' </summary>
    Private Sub ChangeLoadB_Click(sender As Object, e As EventArgs) Handles ChangeLoadB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", DeviceNameT, DeviceLoadT, DeviceUnitT, DeviceVoltageT,
                                     DevicePhaseT, DevicePFT, DeviceQtyT) = False Then
            Exit Sub
        End If

        CalculateLoadB_Click(sender, e)
        BatteryDataGridT.SelectedRows(0).Cells("DeviceNameGT").Value = DeviceNameT.Text
        BatteryDataGridT.SelectedRows(0).Cells("DeviceLoadGT").Value = DeviceLoadT.Value
        BatteryDataGridT.SelectedRows(0).Cells("DeviceUnitGT").Value = DeviceUnitT.Text
        BatteryDataGridT.SelectedRows(0).Cells("DeviceVoltageGT").Value = DeviceVoltageT.Value
        BatteryDataGridT.SelectedRows(0).Cells("DevicePhaseGT").Value = DevicePhaseT.Text
        BatteryDataGridT.SelectedRows(0).Cells("DevicePFGT").Value = DevicePFT.Value
        BatteryDataGridT.SelectedRows(0).Cells("DeviceQtyGT").Value = DeviceQtyT.Value
        BatteryDataGridT.SelectedRows(0).Cells("DeviceTotalWattGT").Value = DeviceLoadWattT.Value * DeviceQtyT.Value

        eDFlyout.Close()
    End Sub

    ''' <summary>
    ''' Deletes only the first selected row, and only after a Yes answer.
    ''' </summary>
    Private Sub DeleteDataBS_Click(sender As Object, e As EventArgs) Handles DeleteDataBS.Click, DeleteTSB.Click
        ' Or evaluates both sides, and either an empty grid or no selection shows the "No Load To
        ' Delete" message.
        If BatteryDataGridT.SelectedRows.Count <= 0 Or BatteryDataGridT.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Load To Delete", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Data?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                          "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
            BatteryDataGridT.Rows.Remove(BatteryDataGridT.SelectedRows(0))
        End If

    End Sub

#Region "CALCULATE LOADS"

    ''' <summary>
    ''' Converts the entered load into watts per device and the total for the quantity. It first
    ''' re-enables all fields, then disables the ones that the chosen unit does not use.
    ''' </summary>
    Private Sub CalculateLoadB_Click(sender As Object, e As EventArgs) Handles CalculateLoadB.Click
        DeviceLoadT.Enabled = True
        DeviceVoltageT.Enabled = True
        DevicePhaseT.Enabled = True
        DevicePFT.Enabled = True
        ' A Watt entry is used as it stands, so voltage, phase and power factor are ignored.
        If DeviceUnitT.Text = "Watt" Then
            DeviceVoltageT.Enabled = False
            DevicePhaseT.Enabled = False
            DevicePFT.Enabled = False
            DeviceLoadWattT.Value = DeviceLoadT.Value
        ElseIf DeviceUnitT.Text = "VA" Then
            DeviceVoltageT.Enabled = False
            DevicePhaseT.Enabled = False
            DeviceLoadWattT.Value = DeviceLoadT.Value * DevicePFT.Value
        ElseIf DeviceUnitT.Text = "Amp" Then
            ' The phase text is converted to a number, and its square root scales the product. For
            ' example, phase "3" at 400 V, 10 A and power factor 0.8 gives 1.732 × 400 × 10 × 0.8
            ' ≈ 5543 W. Phase "1" gives a factor of 1. Any other unit text leaves the previous
            ' watt value unchanged.
            DeviceLoadWattT.Value = Sqrt(DevicePhaseT.Text) * DeviceVoltageT.Value * DeviceLoadT.Value * DevicePFT.Value
        End If
        DeviceTotalLoadWattT.Value = DeviceLoadWattT.Value * DeviceQtyT.Value
    End Sub

    ''' <summary>
    ''' Recalculates on every edit of any flyout input, so the watt fields always reflect the
    ''' current entries.
    ''' </summary>
    Private Sub DeviceUnitT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DeviceUnitT.SelectedIndexChanged,
        DeviceNameT.TextChanged, DeviceLoadT.ValueChanged, DeviceVoltageT.ValueChanged,
                 DevicePhaseT.SelectionChangeCommitted, DevicePFT.ValueChanged,
                 DeviceQtyT.ValueChanged
        CalculateLoadB_Click(sender, e)
    End Sub
#End Region

#End Region

#Region "CALCULATION"

    Private Sub eDFormChangedEvents()
        ' Hooks every input control under InputTabT to eDFormChanged. Calling this again would
        ' attach the handler a second time.
        For Each eDControl As Control In dradaRioPopulateChildControlList(InputTabT)
            ' Only these five control types are hooked. A change in any other kind of control
            ' under InputTabT does not mark the form as changed.
            If TypeOf eDControl Is CheckBox Then
                AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on any change to an input. It marks the form as unsaved and locks the result and saved
    ''' tabs, so results computed from the old inputs cannot be viewed until ResultB_Click runs
    ''' again.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' The tabs are locked first, so they stay locked if any of the checks below stops the
        ' calculation.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed",
                                     VoltageRatingT, OperatingPowerFactorT, InverterefficiencyT, InverterDCVoltageT,
                                     BatteryDepthofDischargeT, BatteryCapacityRatingFactorT, BatteryAgeingFactorT,
                                     BackupTimeRequiredT, AmbPerOperTempT, AHRatingT) = False Then
            Exit Sub
        End If
        MaximumDemandTT.Value = 0
        If BatteryDataGridT.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Calculate", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' Maximum demand is the sum of the per-row totals. Each row's total was computed when that
        ' row was added or changed.
        For i As Integer = 0 To BatteryDataGridT.RowCount - 1
            MaximumDemandTT.Value += BatteryDataGridT.Rows(i).Cells("DeviceTotalWattGT").Value
        Next


        ' Worked example: 2000 W of demand at 90 % efficiency gives 2222.2 W. At operating power
        ' factor 0.8 that is 2777.8 VA. On a 48 V DC bus this is a 57.9 A drain, and 2 h of
        ' back-up needs 5555.6 VAh.
        MinInverterCapacityWTT.Value = MaximumDemandTT.Value / (InverterefficiencyT.Value / 100)
        MinInverterCapacityVATT.Value = MinInverterCapacityWTT.Value / OperatingPowerFactorT.Value

        CurrentDrainTT.Value = MinInverterCapacityVATT.Value / InverterDCVoltageT.Value

        BackUpVAHTT.Value = MinInverterCapacityVATT.Value * BackupTimeRequiredT.Value 'Backup VAH
        ' The invariant culture keeps a "." decimal separator in the filter, as DataTable.Select
        ' expressions require.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Batttery Temperature").Select("[TEMP] =" & AmbPerOperTempT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))
        ' Only a single exact match is used directly. Two or more rows with the same TEMP also
        ' fall through to the lower-temperature lookup.
        If dradaRioRecordRow.Count = 1 Then
            TempCorrectionFactorTT.Value = dradaRioRecordRow(0).Item("CF")
        Else
            ' With no exact match, this takes the last row with a lower TEMP. That is the nearest
            ' lower temperature only if the table's rows are in ascending TEMP order. The table
            ' needs at least one row below the entered temperature, or the calculation stops.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Batttery Temperature").Select("[TEMP] <" & AmbPerOperTempT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))
            If dradaRioRecordRow.Count = 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Temperature Below Table Range", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
            TempCorrectionFactorTT.Value = dradaRioRecordRow(dradaRioRecordRow.Count - 1).Item("CF")
        End If
        ' Continuing the example: 5555.6 VAh × ageing 1.25 × correction 1.0 × capacity factor 1.0,
        ' divided by 48 V × 80 % depth of discharge, is about 180.9 AH.
        BatteryAHTT.Value = BackUpVAHTT.Value *
            (BatteryAgeingFactorT.Value * TempCorrectionFactorTT.Value * BatteryCapacityRatingFactorT.Value) /
            (InverterDCVoltageT.Value * (BatteryDepthofDischargeT.Value / 100))
        ' The counts are rounded up so capacity and voltage are never below the requirement. For
        ' example, 180.9 AH with 100 AH batteries gives 2 strings in parallel, and 48 V with 12 V
        ' batteries gives 4 in series, 8 batteries in total.
        BatteryParallelTT.Value = Math.Ceiling(BatteryAHTT.Value / (AHRatingT.Value))
        BatterySeriesTT.Value = Math.Ceiling(InverterDCVoltageT.Value / (VoltageRatingT.Value))
        TotalBatteriesTT.Value = BatterySeriesTT.Value * BatteryParallelTT.Value
        BatteryAHTT.Value = BackUpVAHTT.Value * BatteryAgeingFactorT.Value * TempCorrectionFactorTT.Value *
                    BatteryCapacityRatingFactorT.Value / (InverterDCVoltageT.Value * (BatteryDepthofDischargeT.Value / 100))

        ' Fresh results count as unsaved, so closing now asks for confirmation. The form then
        ' switches to the second tab and re-enables the result and saved tabs.
        TextExtra = "*"
        eDTabControl.SelectedIndex = 1
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills one DataRow from grid row eDi together with the project fields, inputs and results.
    ''' Every row filled this way repeats the same project-wide values next to that row's own load.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Battery ID") = BatteryIDT.Text
        ' The device name, voltage, phase and power factor are joined with semicolons into one
        ' column. Load, quantity, total and unit each have their own column.
        eDRow("Device Name") = BatteryDataGridT.Rows(eDi).Cells("DeviceNameGT").Value & ";" & BatteryDataGridT.Rows(eDi).Cells("DeviceVoltageGT").Value _
                               & ";" & BatteryDataGridT.Rows(eDi).Cells("DevicePhaseGT").Value & ";" & BatteryDataGridT.Rows(eDi).Cells("DevicePFGT").Value
        eDRow("Load") = BatteryDataGridT.Rows(eDi).Cells("DeviceLoadGT").Value
        eDRow("Qty") = BatteryDataGridT.Rows(eDi).Cells("DeviceQtyGT").Value

        eDRow("Total") = BatteryDataGridT.Rows(eDi).Cells("DeviceTotalWattGT").Value
        eDRow("Unit") = BatteryDataGridT.Rows(eDi).Cells("DeviceUnitGT").Value

        ' These inputs and the results below are the ones ResultB_Click used. They match the grid
        ' only if nothing was edited after the last calculation.
        eDRow("Inverter efficiency") = InverterefficiencyT.Value
        eDRow("Operating PF of Load") = OperatingPowerFactorT.Value
        eDRow("Inverter DC Voltage") = InverterDCVoltageT.Value
        eDRow("Backup Time Required") = BackupTimeRequiredT.Value
        eDRow("Operating Temp") = AmbPerOperTempT.Value
        eDRow("Voltage Rating") = VoltageRatingT.Value
        eDRow("AH Rating") = AHRatingT.Value
        eDRow("Capacity Rating Factor") = BatteryCapacityRatingFactorT.Value
        eDRow("Depth of Discharge") = BatteryDepthofDischargeT.Value
        eDRow("Ageing Factor") = BatteryAgeingFactorT.Value

        eDRow("Maximum Demand") = MaximumDemandTT.Value

        eDRow("Minimum Inverter capacity required(Watt)") = MinInverterCapacityWTT.Value
        eDRow("Minimum Inverter capacity required(VA)") = MinInverterCapacityVATT.Value

        eDRow("Current drain from battery at maximum load") = CurrentDrainTT.Value 'I

        eDRow("Backup VAH") = BackUpVAHTT.Value 'Backup VAH
        eDRow("Temp Correction Factor") = TempCorrectionFactorTT.Value 'CF
        eDRow("Number of Batteries in Series") = BatterySeriesTT.Value
        eDRow("Number of Batteries in Parallel") = BatteryParallelTT.Value
        eDRow("Total Batteries") = TotalBatteriesTT.Value

        eDRow("Battery AH Required") = BatteryAHTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub


#End Region

End Class
