' Sizes a low-voltage cable run from the cable row picked in a grid, and shows that row's
' catalogue data. When the grid selection changes, the handler finds the picked row by its PID in
' the "Cable Data LV" table. It then raises the number of parallel cables one step at a time from
' the permitted minimum until the current rating, the running voltage drop and, when MotorisedCB
' is unchecked, the starting voltage drop each pass. It takes the largest count, computes the I²R
' loss and short-circuit withstand, and writes the result labels. The row index passes through the
' shared fields eDRecordNo and eDRowNoLV, and eDCableDataGridUpdate reads eDRowNoLV, so that field
' must be set before the call.
Imports System.Data
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies each catalogue column of row eDRowNoLV in eDDataTableView into its display control,
    ''' turning DBNull into Nothing so an empty cell clears the control. Numeric columns go to
    ''' Value. Text columns, including the neutral DC resistance, go to WatermarkText, so they
    ''' appear as watermarks rather than typed text. It reads eDDataTableView and eDRowNoLV as they
    ''' stand, so both must refer to the same row set first.
    ''' </summary>
    Private Sub eDCableDataGridUpdate()
        ' IIf evaluates both branches, so each column is read twice whatever its value.
        Me.PhaseConductorSizeTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Phase Conductor Size (sq mm)")), Nothing, eDDataTableView(eDRowNoLV)("Phase Conductor Size (sq mm)"))
        Me.NeutralConductorSizeTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Neutral Conductor Size (sq mm)")), Nothing, eDDataTableView(eDRowNoLV)("Neutral Conductor Size (sq mm)"))
        Me.PhaseConductorMaterialTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Phase Conductor Material")), Nothing, eDDataTableView(eDRowNoLV)("Phase Conductor Material"))
        Me.CoresTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Cores")), Nothing, eDDataTableView(eDRowNoLV)("Cores"))
        Me.VoltageRatingTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Voltage Rating (kV)")), Nothing, eDDataTableView(eDRowNoLV)("Voltage Rating (kV)"))
        Me.CurrentRatingGroundTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Current Rating in Ground (Amp)")), Nothing, eDDataTableView(eDRowNoLV)("Current Rating in Ground (Amp)"))
        Me.CurrentRatingDuctTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Current Rating in Duct (Amp)")), Nothing, eDDataTableView(eDRowNoLV)("Current Rating in Duct (Amp)"))
        Me.CurrentRatingAirTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Current Rating In Air (Amp)")), Nothing, eDDataTableView(eDRowNoLV)("Current Rating In Air (Amp)"))
        Me.InsulationTypeTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Insulation Type")), Nothing, eDDataTableView(eDRowNoLV)("Insulation Type"))
        Me.ArmourTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Armour")), Nothing, eDDataTableView(eDRowNoLV)("Armour"))
        Me.ArmourTypeTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Armour Type")), Nothing, eDDataTableView(eDRowNoLV)("Armour Type"))
        Me.ShortCircuitWithstandCapacityTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Short Circuit Withstand Capacity (kA)")), Nothing, eDDataTableView(eDRowNoLV)("Short Circuit Withstand Capacity (kA)"))
        Me.OverallDiameterTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Overall Diameter (mm)")), Nothing, eDDataTableView(eDRowNoLV)("Overall Diameter (mm)"))
        Me.OverallWeightTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Overall Weight (kG/Mtr)")), Nothing, eDDataTableView(eDRowNoLV)("Overall Weight (kG/Mtr)"))
        Me.PhaseConductorDCResistancTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Phase Conductor DC Resistance (Ohm/Mtr at 20°C)")), Nothing, eDDataTableView(eDRowNoLV)("Phase Conductor DC Resistance (Ohm/Mtr at 20°C)"))
        Me.NeutralConductorDCResistancTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Neutral Conductor DC Resistance (Ohm/Mtr at 20°C)")), Nothing, eDDataTableView(eDRowNoLV)("Neutral Conductor DC Resistance (Ohm/Mtr at 20°C)"))
        Me.ResistanceTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")), Nothing, eDDataTableView(eDRowNoLV)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)"))
        Me.ReactanceTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")), Nothing, eDDataTableView(eDRowNoLV)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)"))
        Me.CapacitanceTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Capacitance (microF/Km)")), Nothing, eDDataTableView(eDRowNoLV)("Capacitance (microF/Km)"))
        Me.ImpedanceTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Impedance (Ohm/km at PVC-70°C XLPE-90°C)")), Nothing, eDDataTableView(eDRowNoLV)("Impedance (Ohm/km at PVC-70°C XLPE-90°C)"))
        Me.NominalThicknessofOuterSheathTT.Value = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Nominal Thickness of Outer Sheath (mm)")), Nothing, eDDataTableView(eDRowNoLV)("Nominal Thickness of Outer Sheath (mm)"))
        Me.SupplierTT.WatermarkText = IIf(IsDBNull(eDDataTableView(eDRowNoLV)("Supplier")), Nothing, eDDataTableView(eDRowNoLV)("Supplier"))
    End Sub
    ''' <summary>
    ''' Recomputes the whole cable selection for the newly selected grid row. Each of the three
    ''' sizing loops stops at the first count that passes. If the count goes past
    ''' MaxNoCablesPermittedT, the loop shows a dialog and leaves the method, so none of the later
    ''' results are computed or refreshed.
    ''' </summary>
    Private Sub SelectCableDataGridTT_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectCableDataGridTT.SelectionChanged
        ' A selection change that leaves nothing selected does nothing and keeps the previous
        ' results.
        If Me.SelectCableDataGridTT.SelectedRows.Count > 0 Then
            ' Every size and count is reset before sizing. If a loop gives up, the size fields
            ' read "0" and the count fields hold whatever the loops reached, while the watermark
            ' labels keep their earlier text.
            Me.CableSizeLVSCRT = "0"
            Me.NoOfCablesLVSCRT = Me.MinNoCablesPermittedT.Value

            Me.CableSizeLVLoadT = "0"
            Me.NoOfCablesLoadLVT = Me.MinNoCablesPermittedT.Value

            Me.CableSizeLVVDT = "0"
            Me.NoOfCablesLVVDT = Me.MinNoCablesPermittedT.Value

            If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
                Me.CableSizeLVSVDT = "0"
                Me.NoOfCablesLVSVDT = Me.MinNoCablesPermittedT.Value
            End If

            Me.CableSizeSelectedLVT = "0"
            Me.NoOfCablesSelectedLVT = Me.MinNoCablesPermittedT.Value

            ' The PID cell value is joined into a filter expression string, so the lookup matches
            ' on the text of that value.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data LV").Select("[PID]=" & Me.SelectCableDataGridTT.SelectedRows(0).Cells("PID").Value)
            ' eDRecordNo is an index into the table's Rows, and it is then used to index a fresh
            ' DataView with no filter or sort, so the two orders must stay the same. If no row
            ' matches the PID, dradaRioRecordRow(0) throws.
            eDRecordNo = dradaRioLibraryDataSet.Tables("Cable Data LV").Rows.IndexOf(dradaRioRecordRow(0))
            ' A new unfiltered view over the whole table replaces the shared eDDataTableView on
            ' each selection, and eDCableDataGridUpdate later reads it.
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data LV"))
            'Full Load Condtion In LV Side
            Me.NoOfCablesLoadLVT = Me.MinNoCablesPermittedT.Value
            ' Starting from the minimum, the count rises one at a time until rating times count
            ' reaches OverAllDeratedCurrentTT. For example, a 150 A rating against 400 A gives 150
            ' and 300, both too small, then 450, so the count is 3. If the installation text is
            ' none of Ground, Duct or Air, or the rating cell is DBNull, nothing ends the loop
            ' early and it runs to the limit dialog.
            Do
                If Me.InstalationMethodT.Text = "Ground" Then
                    If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)")) Then
                        ' The null check spells the column with "In" and this line with "in".
                        ' DataTable column lookup by name falls back to a case-insensitive match,
                        ' so both reach the same column.
                        If (eDDataTableView(eDRecordNo)("Current Rating in Ground (Amp)") * NoOfCablesLoadLVT) >= OverAllDeratedCurrentTT.Value Then
                            Me.NoOfCablesLoadLVT = Me.NoOfCablesLoadLVT
                            Exit Do
                        End If
                    End If
                ElseIf Me.InstalationMethodT.Text = "Duct" Then
                    If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)")) Then
                        If (eDDataTableView(eDRecordNo)("Current Rating in Duct (Amp)") * NoOfCablesLoadLVT) >= OverAllDeratedCurrentTT.Value Then
                            Me.NoOfCablesLoadLVT = Me.NoOfCablesLoadLVT
                            Exit Do
                        End If
                    End If
                ElseIf Me.InstalationMethodT.Text = "Air" Then
                    If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)")) Then
                        If (eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)") * NoOfCablesLoadLVT) >= OverAllDeratedCurrentTT.Value Then
                            Me.NoOfCablesLoadLVT = Me.NoOfCablesLoadLVT
                            Exit Do
                        End If
                    End If
                End If

                Me.NoOfCablesLoadLVT += 1
                ' The limit is checked after the increment, so a count equal to the maximum is
                ' still tried, and the dialog appears only once the count exceeds it.
                If Me.NoOfCablesLoadLVT > Me.MaxNoCablesPermittedT.Value Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Actual Loading Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Loop
            'Nominal Voltage Drop Condition - LV Side
            Me.NoOfCablesLVVDT = Me.MinNoCablesPermittedT.Value
            ' The count rises the same way until the percentage drop is strictly below
            ' NominalVoltageDropLimitT. The whole drop is divided by the count, so doubling the
            ' runs halves the percentage. For example, if the helper result times the length is 8
            ' V on a 400 V supply, one run gives 2%. Against a 1.5% limit, two runs give 1%, so
            ' the count is 2.
            Do
                ' The row's values are written into the controls before the formula reads them
                ' back, and they stay there for the loss and withstand calculations below.
                ResistanceTT.Value = eDDataTableView(eDRecordNo)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                ReactanceTT.Value = eDDataTableView(eDRecordNo)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                ImpedanceTT.Value = eDDataTableView(eDRecordNo)("Impedance (Ohm/km at PVC-70°C XLPE-90°C)")
                Me.NominalVoltageDropTT.Value = dradaRioACVoltageDrop(Me.OperatingVoltageT.Text, Me.FullLoadCurrentTT.Value, Me.ResistanceTT.Value / 1000, Me.OperatingPFT.Value, Me.ReactanceTT.Value / 1000, Convert.ToDouble(Me.PhaseT.Text)) * Me.CableLengthT.Value / Me.NoOfCablesLVVDT * 100 / Me.OperatingVoltageT.Text
                If Me.NominalVoltageDropTT.Value < Me.NominalVoltageDropLimitT.Value Then
                    Me.NoOfCablesLVVDT = Me.NoOfCablesLVVDT
                    Exit Do
                End If
                Me.NoOfCablesLVVDT += 1
                If Me.NoOfCablesLVVDT > Me.MaxNoCablesPermittedT.Value Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Nominal Voltage Drop Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Loop
            ' The starting-drop check runs only when MotorisedCB is unchecked. It uses the
            ' starting current and starting power factor in place of the full-load ones, against
            ' StartingVoltageDropLimitT.
            If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
                'Starting VoltageDropT 
                Me.NoOfCablesLVSVDT = Me.MinNoCablesPermittedT.Value
                Do
                    ResistanceTT.Value = eDDataTableView(eDRecordNo)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                    ReactanceTT.Value = eDDataTableView(eDRecordNo)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                    ImpedanceTT.Value = eDDataTableView(eDRecordNo)("Impedance (Ohm/km at PVC-70°C XLPE-90°C)")
                    Me.StartingVoltageDropTT.Value = dradaRioACVoltageDrop(Me.OperatingVoltageT.Text, Me.StartingCurrentTT.Value, Me.ResistanceTT.Value / 1000, Me.StartingPFT.Value, Me.ReactanceTT.Value / 1000, Convert.ToDouble(Me.PhaseT.Text)) * Me.CableLengthT.Value / Me.NoOfCablesLVSVDT * 100 / Me.OperatingVoltageT.Text
                    If Me.StartingVoltageDropTT.Value < Me.StartingVoltageDropLimitT.Value Then
                        Me.NoOfCablesLVSVDT = Me.NoOfCablesLVSVDT
                        Exit Do
                    End If
                    Me.NoOfCablesLVSVDT += 1
                    If Me.NoOfCablesLVSVDT > Me.MaxNoCablesPermittedT.Value Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Starting Voltage Drop Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Cable Size And Recheck", Nothing, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                Loop
            End If
            ' eDRowNoLV must be set before the grid update, which reads it to pick the row it
            ' displays.
            eDRowNoLV = eDRecordNo
            eDCableDataGridUpdate()
            Me.CableSizeLVSCRT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
            ' The short-circuit label always shows a single run; only its size comes from the row.
            Me.NoOfCablesSCRTT.WatermarkText = "1 No. X " & Me.CableSizeLVSCRT & " mm²"
            Me.CableSizeLVLoadT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
            Me.NoOfCablesLoadTT.WatermarkText = Me.NoOfCablesLoadLVT & " No. X " & Me.CableSizeLVLoadT & " mm²"
            Me.CableSizeLVVDT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
            Me.NoOfCablesVDTT.WatermarkText = Me.NoOfCablesLVVDT & " No. X " & Me.CableSizeLVVDT & " mm²"
            Me.CableSizeSelectedLVT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
            ' The selection is the larger of the load and running voltage-drop counts, and of the
            ' starting-drop count for a motorised load.
            Me.NoOfCablesSelectedLVT = Math.Max(Me.NoOfCablesLoadLVT, Me.NoOfCablesLVVDT)
            If MotorisedCB.Checked = ButtonCheckState.Unchecked Then Me.NoOfCablesSelectedLVT = Math.Max(Me.NoOfCablesSelectedLVT, Me.NoOfCablesLVSVDT)
            Me.NoOfCablesSelectedTT.WatermarkText = Me.NoOfCablesSelectedLVT & " No. X " & Me.CableSizeSelectedLVT & " mm²"
            ' The squared per-run current times the per-run resistance times the count simplifies
            ' to I² x R / N, so the loss falls in proportion to the number of runs. ResistanceTT
            ' holds the selected row's value here.
            If PhaseT.Text = "1" Then
                ' Loss is conductors x (I/N)² x per-run resistance x N, in kW. It uses 2 conductors
                ' for single-phase and 3 otherwise. For example, 100 A over 2 runs of 100 m at 0.5
                ' Ohm/km: 3 x 2500 x 0.05 x 2 / 1000 = 0.75 kW. The loss and kA withstand use the
                ' count before the star-delta adjustment.
                Me.I2RLOSS.Value = 2 * ((Me.FullLoadCurrentTT.Value / Me.NoOfCablesSelectedLVT) * (Me.FullLoadCurrentTT.Value / Me.NoOfCablesSelectedLVT)) * ((Me.CableLengthT.Value * Me.ResistanceTT.Value / 1000) * Me.NoOfCablesSelectedLVT) / 1000
            Else
                Me.I2RLOSS.Value = 3 * ((Me.FullLoadCurrentTT.Value / Me.NoOfCablesSelectedLVT) * (Me.FullLoadCurrentTT.Value / Me.NoOfCablesSelectedLVT)) * ((Me.CableLengthT.Value * Me.ResistanceTT.Value / 1000) * Me.NoOfCablesSelectedLVT) / 1000
            End If
            ' Each case turns the operating load into kW before taking the percentage. KVA is
            ' multiplied by the power factor, HP by 0.746 kW per HP, and AMP goes through
            ' dradaRioACPower divided by 1000. KVAR has no active-power base, so it gives 0. Any
            ' other unit is treated as kW.
            Select Case Me.UnitT.Text
                Case "KW"
                    Me.I2RLOSSP.Value = (Me.I2RLOSS.Value / Me.OperatingLoadT.Value) * 100
                Case "KVA"
                    Me.I2RLOSSP.Value = (Me.I2RLOSS.Value / (Me.OperatingLoadT.Value * OperatingPFT.Value)) * 100
                Case "KVAR"
                    Me.I2RLOSSP.Value = 0
                Case "HP"
                    Me.I2RLOSSP.Value = (Me.I2RLOSS.Value / (Me.OperatingLoadT.Value * 0.746)) * 100
                Case "AMP"
                    Me.I2RLOSSP.Value = (Me.I2RLOSS.Value / (dradaRioACPower(Me.PhaseT.Text, Convert.ToDouble(Me.OperatingVoltageT.Text), Me.FullLoadCurrentTT.Value, Me.OperatingPFT.Value) / 1000)) * 100
                Case Else
                    Me.I2RLOSSP.Value = (Me.I2RLOSS.Value / Me.OperatingLoadT.Value) * 100
            End Select
            ' ImpedanceTT still holds the selected row's impedance in Ohm/km, as written by the
            ' sizing loops and the grid update.
            Me.kAWithStand.Value = dradaRioSCThroughConductor(Me.SCCurrentT.Value, Me.ImpedanceTT.Value, Me.NoOfCablesSelectedLVT, Me.CableLengthT.Value, Convert.ToDouble(Me.OperatingVoltageT.Text))
            'Motorised Load
            If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
                Me.CableSizeLVSVDT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
                Me.NoOfCablesSVDTT.WatermarkText = Me.NoOfCablesLVSVDT & " No. X " & Me.CableSizeLVSVDT & " mm²"
                ' NoOfCablesSelectedLVT already includes the starting-drop count from the earlier
                ' Math.Max, so this leaves it unchanged and only rewrites the label.
                Me.NoOfCablesSelectedLVT = Math.Max(Me.NoOfCablesSelectedLVT, Me.NoOfCablesLVSVDT)
                Me.NoOfCablesSelectedTT.WatermarkText = Me.NoOfCablesSelectedLVT & " No. X " & Me.CableSizeSelectedLVT & " mm²"
            Else
                ' When MotorisedCB is checked, no starting-drop sizing ran, so the size is reset
                ' and both labels show "Not Applicable".
                Me.CableSizeLVSVDT = "0"
                Me.NoOfCablesSVDTT.WatermarkText = "Not Applicable"
                Me.StartingVoltageDropTT.WatermarkText = "Not Applicable"
            End If
            ' The doubling comes after every label and the loss are written, so the labels show
            ' the undoubled count while the description below uses the doubled one; for example, 3
            ' becomes 6. Both conditions are evaluated, because And does not short-circuit.
            If MotorisedCB.Checked = ButtonCheckState.Unchecked And Me.StarterT.Text = "STAR - DELTA (MOTOR SIDE)" Then
                Me.NoOfCablesSelectedLVT *= 2
            End If
            ' The summary line joins the final count with the row's cores, conductor size,
            ' material, insulation, voltage rating and armour.
            Me.ResultantParametersG.ValuesPrimary.Description = Me.NoOfCablesSelectedLVT & " Nos. x " & eDDataTableView(eDRecordNo)("Cores") & " x " & eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)") & " mm² " & eDDataTableView(eDRecordNo)("Phase Conductor Material") & "(" & eDDataTableView(eDRecordNo)("Insulation Type") & ") (" & eDDataTableView(eDRecordNo)("Voltage Rating (kV)") & "kV" & ") (" & eDDataTableView(eDRecordNo)("Armour") & ")"
        End If
    End Sub
End Class
