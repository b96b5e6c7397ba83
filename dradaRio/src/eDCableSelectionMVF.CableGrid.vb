' When a cable row is selected in the medium-voltage cable grid, the form finds the smallest
' number of parallel runs that meets three checks: the current rating, the running voltage drop
' and, for motorised loads, the starting voltage drop. It then fills the cable detail fields from
' that row and works out the I²R loss, the loss as a percentage of the load, and the short-circuit
' withstand. The selection handler and the detail filler share state through form fields. The
' handler sets eDDataTableView and eDRowNo before the filler reads them, and the filler writes
' ResistanceTT and ImpedanceTT before the loss and withstand steps read them.
Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies each column of row eDRowNo of eDDataTableView into its display control.
    ''' eDDataTableView and eDRowNo must already point at the chosen cable. A DBNull column becomes
    ''' Nothing. Numeric columns go to a control's Value and text columns go to its WatermarkText.
    ''' </summary>
    Private Sub eDCableDataGridUpdate()
        NoOfCablesSelectedMVT = NoOfCablesSelectedMVT
        PhaseConductorSizeTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Phase Conductor Size (sq mm)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Phase Conductor Size (sq mm)"))
        PhaseConductorMaterialTT.WatermarkText = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Phase Conductor Material")), Nothing, eDDataTableView.Item(eDRowNo).Item("Phase Conductor Material"))
        CoresTT.WatermarkText = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Cores")), Nothing, eDDataTableView.Item(eDRowNo).Item("Cores"))
        VoltageRatingEarthTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Voltage Rating-Earthed (kV)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Voltage Rating-Earthed (kV)"))
        VoltageRatingUnEarthTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Voltage Rating-Un Earthed (kV)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Voltage Rating-Un Earthed (kV)"))
        CurrentRatingGroundTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Current Rating in Ground (Amp)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Current Rating in Ground (Amp)"))
        CurrentRatingDuctTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Current Rating in Duct (Amp)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Current Rating in Duct (Amp)"))
        CurrentRatingAirTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Current Rating in Air (Amp)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Current Rating in Air (Amp)"))
        InsulationTypeTT.WatermarkText = IIf(isdbnull(eDDataTableView.Item(eDRowNo).Item("Insulation Type")), nothing, eDDataTableView.Item(eDRowNo).Item("Insulation Type"))
        ' System and screening come from the form's own text boxes, not from the cable row, so
        ' they show what the user entered.
        SystemTT.WatermarkText = IIf(IsDBNull(SystemT.Text), Nothing, SystemT.Text)
        ScreenedUnscreenedTT.WatermarkText = IIf(IsDBNull(ScreneedT.Text), Nothing, ScreneedT.Text)
        ArmourTT.WatermarkText = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Armour")), Nothing, eDDataTableView.Item(eDRowNo).Item("Armour"))
        ArmourTypeTT.WatermarkText = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Armour Type")), Nothing, eDDataTableView.Item(eDRowNo).Item("Armour Type"))
        ShortCircuitWithstandCapacityTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Short Circuit Withstand Capacity (kA)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Short Circuit Withstand Capacity (kA)"))
        OverallDiameterTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Overall Diameter (mm)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Overall Diameter (mm)"))
        OverallWeightTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Overall Weight (kG/kM)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Overall Weight (kG/kM)"))
        PhaseConductorDCResistancTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Phase Conductor DC Resistance (Ohm/Mtr at 20°C)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Phase Conductor DC Resistance (Ohm/Mtr at 20°C)"))
        ResistanceTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)"))
        ReactanceTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)"))
        CapacitanceTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Capacitance (microF/Km)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Capacitance (microF/Km)"))
        ImpedanceTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Impedance (Ohm/km at XLPE-90°C)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Impedance (Ohm/km at XLPE-90°C)"))
        NominalThicknessofOuterSheathTT.Value = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Nominal Thickness of Outer Sheath (mm)")), Nothing, eDDataTableView.Item(eDRowNo).Item("Nominal Thickness of Outer Sheath (mm)"))
        SupplierTT.WatermarkText = IIf(IsDBNull(eDDataTableView.Item(eDRowNo).Item("Supplier")), Nothing, eDDataTableView.Item(eDRowNo).Item("Supplier"))
    End Sub

    Private Sub SelectCableDataGridTT_SelectionChanged(sender As Object, e As EventArgs) Handles SelectCableDataGridTT.SelectionChanged
        ' Leaves at once when no row is selected, as can happen while the grid is cleared or
        ' rebound, so the earlier results stay on screen.
        If SelectCableDataGridTT.SelectedRows.Count <= 0 Then Exit Sub
        ' Every result is reset to size zero and the minimum run count before recalculation. If a
        ' later check exceeds the maximum and exits early, these reset values are what remain.
        CableSizeSCRT = "0"
        NoOfCablesSCRT = MinNoCablesPermittedT.Value
        CableSizeLoadT = "0"
        NoOfCablesLoadT = MinNoCablesPermittedT.Value
        CableSizeVDT = "0"
        NoOfCablesVDT = MinNoCablesPermittedT.Value
        ' The starting-drop results are reset only for motorised loads, because only those loads
        ' recompute them.
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            CableSizeSVDT = 0
            NoOfCablesSVDT = MinNoCablesPermittedT.Value
        End If
        CableSizeSelectedT = 0
        NoOfCablesSelectedMVT = MinNoCablesPermittedT.Value
        ' Finds the chosen cable by its PID value. The value is joined into the filter without
        ' quotes, so the filter expects a numeric PID.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data MV").Select("[PID]=" & SelectCableDataGridTT.SelectedRows(0).Cells("PID").Value)
        ' The row's position in the table is used below as an index into a fresh DataView over the
        ' same table. No sort or filter is set on that view, so it keeps the table's row order.
        eDRecordNo = dradaRioLibraryDataSet.Tables("Cable Data MV").Rows.IndexOf(dradaRioRecordRow(0))
        eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data MV"))
        'Loading Current Calculations
        NoOfCablesLoadT = MinNoCablesPermittedT.Value
        ' Tries run counts upward from the minimum until rating × runs reaches the derated
        ' current. For example, a rating of 250 A against a derated current of 600 A gives 250 at
        ' one run, 500 at two and 750 at three, so three runs are chosen. If the rating is DBNull
        ' or the installation method is not Ground, Duct or Air, no branch can exit, and the count
        ' climbs until it passes the maximum.
        Do
            If InstalationMethodT.Text = "Ground" Then
                If Not IsDBNull(eDDataTableView.Item(eDRecordNo).Item("Current Rating In Ground (Amp)")) Then
                    If eDDataTableView.Item(eDRecordNo).Item("Current Rating in Ground (Amp)") * NoOfCablesLoadT >= OverAllDeratedCurrentTT.Value Then
                        NoOfCablesLoadT = NoOfCablesLoadT
                        Exit Do
                    End If
                End If
            ElseIf InstalationMethodT.Text = "Duct" Then
                If Not IsDBNull(eDDataTableView.Item(eDRecordNo).Item("Current Rating In Duct (Amp)")) Then
                    If eDDataTableView.Item(eDRecordNo).Item("Current Rating in Duct (Amp)") * NoOfCablesLoadT >= OverAllDeratedCurrentTT.Value Then
                        NoOfCablesLoadT = NoOfCablesLoadT
                        Exit Do
                    End If
                End If
            ElseIf InstalationMethodT.Text = "Air" Then
                If Not IsDBNull(eDDataTableView.Item(eDRecordNo).Item("Current Rating In Air (Amp)")) Then
                    If eDDataTableView.Item(eDRecordNo).Item("Current Rating in Air (Amp)") * NoOfCablesLoadT >= OverAllDeratedCurrentTT.Value Then
                        NoOfCablesLoadT = NoOfCablesLoadT
                        Exit Do
                    End If
                End If
            End If
            NoOfCablesLoadT += 1
            ' Past the maximum, the dialog is shown and the handler ends before the detail fields,
            ' loss and withstand are updated.
            If NoOfCablesLoadT > MaxNoCablesPermittedT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Actual Loading Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
        Loop
        'Voltage Drop Calculations
        NoOfCablesVDT = MinNoCablesPermittedT.Value
        ' The running voltage drop is checked the same way, increasing the run count until the
        ' drop is strictly below the limit.
        Do
            ResistanceTT.Value = eDDataTableView.Item(eDRecordNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
            ReactanceTT.Value = eDDataTableView.Item(eDRecordNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
            ' Resistance and reactance are per km and are divided by 1000 to give per-metre
            ' values. The result is scaled by length / runs × 100 / voltage to give a percentage.
            ' The drop falls as 1/runs, so a 6 % drop at one run becomes 3 % at two. Option Strict
            ' is off, so the voltage text box is converted to a number implicitly.
            NominalVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, FullLoadCurrentTT.Value, ResistanceTT.Value / 1000, OperatingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesVDT * 100 / OperatingVoltageT.Text)
            If NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                NoOfCablesVDT = NoOfCablesVDT
                Exit Do
            End If
            NoOfCablesVDT += 1
            If NoOfCablesVDT > MaxNoCablesPermittedT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Nominal Voltage Drop Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
        Loop
        'Voltage Drop Calculations For Motorised
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            NoOfCablesSVDT = MinNoCablesPermittedT.Value
            ' This is the same search as the running-drop loop, but it uses the starting current
            ' and starting power factor against the starting-drop limit.
            Do
                ResistanceTT.Value = eDDataTableView.Item(eDRecordNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                ReactanceTT.Value = eDDataTableView.Item(eDRecordNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                StartingVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, StartingCurrentTT.Value, ResistanceTT.Value / 1000, StartingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesSVDT * 100 / OperatingVoltageT.Text)
                If StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                    NoOfCablesSVDT = NoOfCablesSVDT
                    Exit Do
                End If
                NoOfCablesSVDT += 1
                If NoOfCablesSVDT > MaxNoCablesPermittedT.Value Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Starting Voltage Drop Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Loop
        End If
        ' The grid update reads eDRowNo and fills ResistanceTT and ImpedanceTT. It must run
        ' before the loss and withstand figures, which use them.
        eDRowNo = eDRecordNo
        eDCableDataGridUpdate()
        ' Each check shows the same conductor size with its own run count. The short-circuit label
        ' always shows one run.
        CableSizeSCRT = eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)")
        NoOfCablesSCRTT.WatermarkText = "1 No. X " & CableSizeSCRT & "mm²"
        CableSizeLoadT = eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)")
        NoOfCablesLoadTT.WatermarkText = NoOfCablesLoadT & " No. X " & CableSizeLoadT & " mm²"
        CableSizeVDT = eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)")
        NoOfCablesVDTT.WatermarkText = NoOfCablesVDT & " No. X " & CableSizeVDT & " mm²"
        CableSizeSelectedT = eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)")
        ' The chosen count covers both load and running drop, and also the starting drop when the
        ' load is motorised. Loss and withstand are worked out from this value.
        NoOfCablesSelectedMVT = Math.Max(NoOfCablesLoadT, NoOfCablesVDT)
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            NoOfCablesSelectedMVT = Math.Max(NoOfCablesSelectedMVT, NoOfCablesSVDT)
        End If
        NoOfCablesSelectedTT.WatermarkText = NoOfCablesSelectedMVT & " No. X " & CableSizeSelectedT & " mm²"
        If PhaseT.Text = "1" Then
            ' The loss per run is (I/n)² times the run resistance, then multiplied by n runs and
            ' divided by 1000 to give kW. Single phase uses 2 conductors and three phase uses 3.
            ' For example, three phase with 200 A, 2 runs, 500 m and 0.2 Ω/km gives 3 × 100² × 0.1
            ' Ω × 2 / 1000 = 6 kW.
            I2RLOSS.Value = 2 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedMVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedMVT)) * ((CableLengthT.Value * ResistanceTT.Value) / 1000 * NoOfCablesSelectedMVT) / 1000
        Else
            I2RLOSS.Value = 3 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedMVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedMVT)) * ((CableLengthT.Value * ResistanceTT.Value) / 1000 * NoOfCablesSelectedMVT) / 1000
        End If
        ' Expresses the loss in kW as a percentage of the load. Each unit is turned into kW first:
        ' KVA is multiplied by the operating power factor, and HP by 0.746. For example, a 6 kW
        ' loss on 500 kVA at 0.8 PF is 6 / 400 × 100 = 1.5 %. KVAR gives 0, and any unit not
        ' listed is treated as kW.
        Select Case UnitT.Text
            Case "KW"
                I2RLOSSP.Value = I2RLOSS.Value / OperatingLoadT.Value * 100
            Case "KVA"
                I2RLOSSP.Value = I2RLOSS.Value / (OperatingLoadT.Value * OperatingPFT.Value) * 100
            Case "KVAR"
                I2RLOSSP.Value = 0
            Case "HP"
                I2RLOSSP.Value = I2RLOSS.Value / (OperatingLoadT.Value * 0.746) * 100
            Case "AMP"
                ' For AMP, the load power is computed from phase, voltage, current and power
                ' factor, then divided by 1000 before the ratio is taken.
                I2RLOSSP.Value = I2RLOSS.Value / (dradaRioACPower(PhaseT.Text, Convert.ToDouble(OperatingVoltageT.Text), FullLoadCurrentTT.Value, OperatingPFT.Value) / 1000) * 100
            Case Else
                I2RLOSSP.Value = I2RLOSS.Value / OperatingLoadT.Value * 100
        End Select
        ' The withstand uses ImpedanceTT as filled by the detail update, the chosen run count, the
        ' cable length and the operating voltage.
        kAWithStand.Value = dradaRioSCThroughConductor(SCCurrentT.Value, ImpedanceTT.Value, NoOfCablesSelectedMVT, CableLengthT.Value, Convert.ToDouble(OperatingVoltageT.Text))
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            ' Shows the starting-drop run count with the selected size, for motorised loads only.
            CableSizeSVDT = eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)")
            NoOfCablesSVDTT.WatermarkText = NoOfCablesSVDT & " No. X " & CableSizeSVDT & " mm²"

            NoOfCablesSelectedMVT = Math.Max(NoOfCablesSelectedMVT, NoOfCablesSVDT)
            NoOfCablesSelectedTT.WatermarkText = NoOfCablesSelectedMVT & " No. X " & CableSizeSelectedT & " mm²"
        End If
        ' Builds the summary shown in the result group header. It is made of the run count, cores,
        ' size, material, insulation, system, earthed voltage rating and armour, all read from the
        ' chosen row except the system, which comes from the form.
        ResultantParametersG.ValuesPrimary.Description = NoOfCablesSelectedMVT & " Nos. x " & eDDataTableView.Item(eDRecordNo).Item("Cores") & " x " & eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Size (sq mm)") & " mm² " & eDDataTableView.Item(eDRecordNo).Item("Phase Conductor Material") & "(" & eDDataTableView.Item(eDRecordNo).Item("Insulation Type") & ")" & "(" & SystemT.Text & ")" & "(" & eDDataTableView.Item(eDRecordNo).Item("Voltage Rating-Earthed (kV)") & "kV" & ") (" & eDDataTableView.Item(eDRecordNo).Item("Armour") & ")"
    End Sub

End Class
