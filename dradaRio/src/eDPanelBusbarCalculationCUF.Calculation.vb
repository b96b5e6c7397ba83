' When the result button is clicked, this handler works out a busbar design from the form's
' inputs. It derives the load current and looks up the chosen bar size and its neutral in a
' library dataset. It then multiplies temperature, altitude, enclosure and spacing derating
' factors into a usable ampacity. From there it works through AC resistance, inductance, voltage
' drop and phase imbalance, electrodynamic force on the bars and support insulators, and the fault
' temperature rise, writing each figure to its output control and each verdict to watermark text.
' Several locals and the phase section control are reused with a new meaning or unit, so the order
' of steps matters. A missing library row stops the run with a dialog.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.Controls
Imports dradaRio.eDTabControl
Imports DevComponents.Editors
Imports eDGridViewFilterControlLibrary
Imports unvell.ReoGrid


Partial Class eDPanelBusbarCalculationCUF
    Inherits KryptonForm

#Region "Auto Generated Solution"
    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' The saved tab is switched back on only at the very end of a complete run, so a failed
        ' validation or any missing library row leaves it disabled.
        SavedTabT.Enabled = False
        ' If any listed input is rejected, the handler stops here and every output keeps its value
        ' from the previous run.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", WidthPerPhaseT, VoltageT, ThiknessT, SupportIntervalT, SpacingT, ShearingStengthT, ShearingStengthOfInsulatorT, PFT, PermissibleFinalTempAtEndOfFualtT, NoofSupportsT, MinOpVoltT, LoadT, LengthT, HeightT, HeightPerPhaseT, GrooveDepthT, FaultLevelT, DistanceT, DepthT, AltitudeT) = False Then Exit Sub
        ' The design verdict is cleared so that a warning from an earlier run does not survive.
        ' Later failures write into it, and a support-interval failure overwrites an ampacity
        ' failure.
        DesignCT.WatermarkText = ""
        Dim XMAX, XAVE, P, A, K, X1, X2, X3, X4, X5, X6, X7, XF As Double
        'Short Circuit Calculation
        Select Case UnitT.Text
            Case "KW"
                ' Three-phase load current from kW, for example 100 kW at 415 V and PF 0.8 gives
                ' 100000 / (1.732 × 415 × 0.8), about 173.9 A. The phase text is converted to a
                ' number implicitly.
                LoadCurrentTT.Value = LoadT.Value * 1000 / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVA"
                LoadCurrentTT.Value = LoadT.Value * PFT.Value * 1000 / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                LoadCurrentTT.Value = LoadT.Value * PFT.Value * 1000 / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "HP"
                LoadCurrentTT.Value = LoadT.Value * 0.746 * 1000 / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "AMP"
                LoadCurrentTT.Value = LoadT.Value
            ' An unrecognised unit leaves the load current as it was from the last run.
            Case Else
        End Select
        ' The current is raised by the shortfall of the minimum operating voltage below 100. For
        ' example, 200 A with 90 gives 200 × 1.10 = 220 A.
        ActualCurrentTT.Value = LoadCurrentTT.Value * (1 + (100 - MinOpVoltT.Value) / 100)
        ' The ampere rating shows the plain load current, not the raised value.
        AmpereRatingT.Value = LoadCurrentTT.Value
        MaterialConstantKTT.Value = 0.52
        TempCoeffofResiTT.Value = 0.00393
        ' The temperature rise allowed during a fault is the permissible end-of-fault temperature
        ' minus the normal final temperature.
        TempRiseAtFaultTT.Value = PermissibleFinalTempAtEndOfFualtT.Value - Convert.ToDouble(FinalTempT.Text)
        ' The minimum short-circuit section grows with fault level and with the square root of
        ' fault duration. It shrinks as the allowed rise grows, and the resistivity term is taken
        ' at the final temperature.
        MinBusBarforSCTT.Value = FaultLevelT.Value * 1000 * Math.Sqrt(MaterialConstantKTT.Value / (TempRiseAtFaultTT.Value * 100) * (1 + TempCoeffofResiTT.Value * FinalTempT.Text) * FaultDurationT.Text)
        ' The row is matched on size, material and paint. The material comes from the watermark
        ' text of its control, not its typed text.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]='" & BusbarSizeMMT.Text & "'And MATERIAL='" & MaterialT.WatermarkText & "' And [Busbar Paint]='" & InsulatingMaterialT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            If BusbarInterleavingT.Text = "With Interleaving" Then
                WidthPerBusbarTT.Value = dradaRioRecordRow(0)("Thickness (mm)")
                HeightPerBusbarTT.Value = dradaRioRecordRow(0)("Width (mm)")
                ' With interleaving, the bar count is doubled before choosing a column. For
                ' example, a quantity of 2 becomes 4, which reads the BAR2 rating and doubles it.
                ' Any other count leaves the rated ampacity unchanged.
                Select Case QuantityT.Text * 2
                    Case Is = 2
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR1 (Amp)") * 2
                    Case Is = 4
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR2 (Amp)") * 2
                    Case Is = 6
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR3 (Amp)") * 2
                    Case Is = 8
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR4 (Amp)") * 2
                    Case Else
                End Select
                ' The library resistance is stored scaled by a million. The resistance step
                ' further down divides that scale back out.
                ResistanceTT.Value = dradaRioRecordRow(0)("Resistance (Ohm/Mtr)") * 1000000
                ' The phase section is the area of one bar times the bar count, doubled with
                ' interleaving, in mm².
                PhaseXSectionTT.Value = dradaRioRecordRow(0)("Area (sq mm)") * QuantityT.Text * 2
                ' The record variable is reused for the neutral size, so from here row 0 is the
                ' neutral bar and no longer the phase bar.
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]='" & NeutralBusbarMMT.Text & "'And MATERIAL='" & MaterialT.WatermarkText & "' And [Busbar Paint]='" & InsulatingMaterialT.Text & "'")
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Neutral Busbar Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
                NeutralXSectionTT.Value = dradaRioRecordRow(0)("Area (sq mm)") * NeutralBusT.Text * 2
                ' XMAX is the total copper area of the three phases plus the neutral. With
                ' interleaving it is built from bar dimensions and doubled counts.
                XMAX = WidthPerBusbarTT.Value * HeightPerBusbarTT.Value * QuantityT.Text * 2 * 3 + (dradaRioRecordRow(0)("Width (mm)") * dradaRioRecordRow(0)("Thickness (mm)") * NeutralBusT.Text * 2)
            Else
                WidthPerBusbarTT.Value = dradaRioRecordRow(0)("Thickness (mm)")
                HeightPerBusbarTT.Value = dradaRioRecordRow(0)("Width (mm)")
                Select Case QuantityT.Text
                    Case Is = 1
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR1 (Amp)")
                    Case Is = 2
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR2 (Amp)")
                    Case Is = 3
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR3 (Amp)")
                    Case Is = 4
                        RatedAmpacityTT.Value = dradaRioRecordRow(0)("Current Rating BAR4 (Amp)")
                    Case Else
                End Select
                ResistanceTT.Value = dradaRioRecordRow(0)("Resistance (Ohm/Mtr)") * 1000000
                PhaseXSectionTT.Value = dradaRioRecordRow(0)("Area (sq mm)") * QuantityT.Text
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]='" & NeutralBusbarMMT.Text & "'And MATERIAL='" & MaterialT.WatermarkText & "' And [Busbar Paint]='" & InsulatingMaterialT.Text & "'")
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Neutral Busbar Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
                NeutralXSectionTT.Value = dradaRioRecordRow(0)("Area (sq mm)") * NeutralBusT.Text
                ' Without interleaving, the same total comes straight from the section controls:
                ' three phases plus the neutral.
                XMAX = PhaseXSectionTT.Value * 3 + NeutralXSectionTT.Value
            End If
            ' A is the enclosure cross-section area that the conductor area is compared against.
            A = HeightT.Value * DepthT.Value
            ' The temperature derating row is looked up with the conductor material fixed to "CU",
            ' whatever material was chosen for the bars.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (°C)]=" & AmbientTempT.Text & "And [Bubar Final Temperature (°C)]=" & FinalTempT.Text & "And [Conductor Material]='" & "CU" & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' An empty factor in a matching row is read as 1, meaning no derating.
                If IsDBNull(dradaRioRecordRow(0)("Derating Factor")) Then
                    D1TT.Value = 1
                Else
                    D1TT.Value = dradaRioRecordRow(0)("Derating Factor")
                End If
                ' The altitude factor is 1 below 2000. Above that it falls by 0.01 per 300 over
                ' 2000; for example, 2600 gives 0.98.
                D2TT.Value = IIf(AltitudeT.Value < 2000, 1, 1 - (AltitudeT.Value - 2000) / 300 / 100)
                ' XAVE is the conductor area as a whole percentage of the enclosure area,
                ' truncated so it can equal an integer XRATIO. For example, 4700 / 300000 × 100 =
                ' 1.57 gives 1.
                XAVE = Math.Truncate(XMAX / A * 100)
                ' The enclosure factor needs an exact match on both installation and ratio.
                ' Otherwise the enclosure dialog further down is shown.
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Enclosure DF").Select("Enclosure='" & InstallationT.Text & "'And XRATIO =" & XAVE)
                If dradaRioRecordRow.Count > 0 Then
                    D3TT.Value = dradaRioRecordRow(0)("Derating Factor")
                    D4TT.Value = 1
                    ' K is the phase spacing relative to the phase height, and it picks D5 in the
                    ' middle current band.
                    K = SpacingT.Value / HeightPerPhaseT.Value
                    If BusbarInterleavingT.Text = "With Interleaving" Then
                        ' With interleaving, D5 is chosen on half the current. The value is
                        ' doubled back straight after, so later steps see the full current.
                        ActualCurrentTT.Value = ActualCurrentTT.Value / 2
                    End If
                    ' A K value in a gap such as 1.99995, or a K above 10, matches no branch, and
                    ' D5 keeps whatever value it already had.
                    If ActualCurrentTT.Value < 1601 Then
                        D5TT.Value = 0.95
                    ElseIf ActualCurrentTT.Value > 3000 Then
                        D5TT.Value = 0.85
                    Else
                        If ActualCurrentTT.Value >= 1601 And ActualCurrentTT.Value <= 3000 Then
                            If K >= 0 And K <= 1.9999 Then
                                D5TT.Value = 0.8
                            ElseIf K >= 2 And K <= 3.9999 Then
                                D5TT.Value = 0.85
                            ElseIf K >= 4 And K <= 10 Then
                                D5TT.Value = 0.85
                            End If
                        End If
                    End If
                    If BusbarInterleavingT.Text = "With Interleaving" Then
                        ActualCurrentTT.Value = ActualCurrentTT.Value * 2
                    End If
                    ' The overall factor is the product of all five deratings. For example, 0.9 ×
                    ' 0.98 × 0.8 × 1 × 0.95 is about 0.67.
                    OverallDFTT.Value = D1TT.Value * D2TT.Value * D3TT.Value * D4TT.Value * D5TT.Value
                    ActualAmpCapacityTT.Value = RatedAmpacityTT.Value * OverallDFTT.Value
                    ' The density is taken while the phase section is still in mm², so it is
                    ' amperes per mm².
                    AmpereDensityTT.Value = ActualAmpCapacityTT.Value / PhaseXSectionTT.Value

                    ' A negative margin means the derated capacity is below the raised current,
                    ' which is the same case that produces the not-suitable verdict.
                    AmpacityMarginTT.Value = ActualAmpCapacityTT.Value - ActualCurrentTT.Value
                    If ActualAmpCapacityTT.Value > ActualCurrentTT.Value Then
                        CurrentCapCT.WatermarkText = "Busbar Ampere Capacity Is Suitable"
                    Else
                        CurrentCapCT.WatermarkText = "Busbar Ampere Capacity Is Not Suitable"
                        DesignCT.WatermarkText = "Design Error -> Increase Busbar Size or Quantity"
                    End If
                    'Resistance and Reactance Calculations

                    If BusbarInterleavingT.Text = "With Interleaving" Then
                        ' The section is converted to cm² and, with interleaving, halved so it is
                        ' per group. The inductance step converts it back, and the
                        ' fault-temperature step depends on that.
                        PhaseXSectionTT.Value = PhaseXSectionTT.Value / 2 / 100 'CM2
                    Else
                        PhaseXSectionTT.Value = PhaseXSectionTT.Value / 100 'CM2
                    End If

                    ' After the million scaling is removed, this is the library resistance × 1000,
                    ' corrected to the final temperature. At 90 °C the factor is 1 + 0.00393 × 70
                    ' = 1.2751.
                    X1 = ResistanceTT.Value / 0.001 / 1000000 * (1 + TempCoeffofResiTT.Value * (FinalTempT.Text - 20))
                    ' Parallel bars share the current, so the resistance is divided by the bar
                    ' count.
                    DCResistanceTT.Value = X1 / QuantityT.Text
                    ' X2 is a cubic in the section in cm², and it feeds the AC-to-DC resistance
                    ' factor chosen below.
                    X2 = 0.00001 * PhaseXSectionTT.Value ^ 3 + 0.007 * PhaseXSectionTT.Value ^ 2 - 0.0076 * PhaseXSectionTT.Value + 0.5842
                    X3 = HeightPerPhaseT.Value / WidthPerPhaseT.Value
                    ' X3, the height-to-width ratio, picks the factor. Below 4 it is the constant
                    ' 0.994, and above that a quadratic in X2 is used.
                    If X3 < 4 Then
                        X4 = 0.994
                    ElseIf X3 >= 4 AndAlso X3 < 8 Then
                        X4 = 0.00009 * X2 * X2 - 0 * X2 + 0.994
                    ElseIf X3 >= 8 AndAlso X3 < 16 Then
                        X4 = 0.00004 * X2 * X2 + 0.002 * X2 + 0.963
                    ElseIf X3 >= 16 AndAlso X3 <= 240 Then
                        X4 = 3.0000000000000004E-05 * X2 * X2 + 0.002 * X2 + 0.961
                    ElseIf X3 > 240 Then
                        X4 = 0.00001 * X2 * X2 + 0.003 * X2 + 0.951
                    End If
                    ACResistanceTT.Value = DCResistanceTT.Value * X4
                    'Inductance Calculations
                    PhaseXSectionTT.Value = PhaseXSectionTT.Value * 100 * IIf(BusbarInterleavingT.Text = "With Interleaving", 2, 1)
                    ' X5 relates the spacing to the bar perimeter, and X6, the width-to-height
                    ' ratio, picks which quartic turns X5 into inductance.
                    X5 = 1.26 * SpacingT.Value / (WidthPerPhaseT.Value + HeightPerPhaseT.Value)
                    X6 = WidthPerPhaseT.Value / HeightPerPhaseT.Value
                    If X6 <= 0.2 Then
                        InductanceTT.Value = -0.658 * X5 ^ 4 + 9.064 * X5 ^ 3 - 47.41 * X5 ^ 2 + 131.2 * X5 + 6.408
                    ElseIf X6 > 0.2 AndAlso X6 <= 0.5 Then
                        InductanceTT.Value = -0.653 * X5 ^ 4 + 9.2 * X5 ^ 3 - 49.3 * X5 ^ 2 + 138.6 * X5 - 3.165
                    ElseIf X6 > 0.5 AndAlso X6 <= 1 Then
                        InductanceTT.Value = -0.719 * X5 ^ 4 + 10.09 * X5 ^ 3 - 53.71 * X5 ^ 2 + 148.4 * X5 - 12.01
                    ElseIf X6 > 1 AndAlso X6 <= 5 Then
                        InductanceTT.Value = -0.614 * X5 ^ 4 + 9.033 * X5 ^ 3 - 50.79 * X5 ^ 2 + 148.1 * X5 - 16.77
                    ElseIf X6 > 5 AndAlso X6 <= 100 Then
                        InductanceTT.Value = -0.672 * X5 ^ 4 + 9.825 * X5 ^ 3 - 55 * X5 ^ 2 + 158.9 * X5 - 28.55
                    ElseIf X6 > 100 Then
                        InductanceTT.Value = -0.187 * X5 ^ 4 + 3.184 * X5 ^ 3 - 23.07 * X5 ^ 2 + 97.56 * X5 + 7.319
                    End If
                    ' The inductance is scaled down by 1000 and rounded to six decimals through a
                    ' format string, then stored as a number again.
                    InductanceTT.Value = (InductanceTT.Value / 1000).ToString("" & "#.######")
                    ' The impedance combines the inductance and the AC resistance as a right-angle
                    ' sum.
                    ImpedanceTT.Value = Math.Sqrt((InductanceTT.Value ^ 2) + (ACResistanceTT.Value ^ 2))
                    ' The voltage drop is current × impedance × run length, with the length
                    ' divided by 1000.
                    VoltageDropTT.Value = ActualCurrentTT.Value * ImpedanceTT.Value * LengthT.Value / 1000
                    VoltageDropDPTT.Value = VoltageDropTT.Value / VoltageT.Value * 100
                    ' The middle-phase drop uses only the AC resistance, unlike the outer-phase
                    ' drop, which uses the full impedance.
                    YPhVoltDropTT.Value = (ActualCurrentTT.Value * ACResistanceTT.Value * LengthT.Value / 1000).ToString("" & "#.#######")
                    ' Each receiving voltage is the phase voltage minus its drop. For example, 415
                    ' / 1.732 is about 239.6 V before the drop.
                    RBPhReceivingTT.Value = VoltageT.Value / 1.732 - VoltageDropTT.Value
                    YPhReceivingTT.Value = VoltageT.Value / 1.732 - YPhVoltDropTT.Value
                    ' The imbalance is how far the middle phase sits above the outer phases, as a
                    ' value and then as a percentage of the middle phase.
                    VoltImbalanceTT.Value = YPhReceivingTT.Value - RBPhReceivingTT.Value
                    VoltImbalancePTT.Value = (YPhReceivingTT.Value - RBPhReceivingTT.Value) / YPhReceivingTT.Value * 100
                    VDCT.WatermarkText = "Volt. Drop in Middle Phase = " & YPhVoltDropTT.Value & " Volt"
                    'Electrodynamic Force
                    X7 = (SpacingT.Value - WidthPerPhaseT.Value) / (WidthPerPhaseT.Value + HeightPerPhaseT.Value)
                    P = WidthPerPhaseT.Value / HeightPerPhaseT.Value
                    ' P is rounded to six decimals before the band is chosen, so a ratio within
                    ' rounding of a band edge falls into the upper band.
                    P = P.ToString("" & "#.######")
                    If P < 0.1 Then
                        XF = -0.067 * X7 ^ 6 + 0.538 * X7 ^ 5 - 1.83 * X7 ^ 4 + 3.447 * X7 ^ 3 - 3.905 * X7 ^ 2 + 2.696 * X7 - 0.004
                    ElseIf P >= 0.1 AndAlso P < 0.125 Then
                        XF = -0.144 * X7 ^ 6 + 1.011 * X7 ^ 5 - 2.872 * X7 ^ 4 + 4.359 * X7 ^ 3 - 3.99 * X7 ^ 2 + 2.362 * X7 + 0.199
                    ElseIf P >= 0.125 AndAlso P < 0.1875 Then
                        XF = 0.007 * X7 ^ 6 + 0.002 * X7 ^ 5 - 0.27 * X7 ^ 4 + 1.074 * X7 ^ 3 - 1.866 * X7 ^ 2 + 1.662 * X7 + 0.317
                    ElseIf P >= 0.1875 AndAlso P < 0.25 Then
                        XF = -0.125 * X7 ^ 6 + 0.839 * X7 ^ 5 - 2.275 * X7 ^ 4 + 3.328 * X7 ^ 3 - 3.01 * X7 ^ 2 + 1.79 * X7 + 0.396
                    ElseIf P >= 0.25 AndAlso P < 0.4 Then
                        XF = -0.17 * X7 ^ 6 + 1.166 * X7 ^ 5 - 3.184 * X7 ^ 4 + 4.482 * X7 ^ 3 - 3.589 * X7 ^ 2 + 1.748 * X7 + 0.502
                    ElseIf P >= 0.4 AndAlso P < 0.5 Then
                        XF = 0.01 * X7 ^ 6 - 0.072 * X7 ^ 5 + 0.13 * X7 ^ 4 + 0.083 * X7 ^ 3 - 0.538 * X7 ^ 2 + 0.651 * X7 + 0.7
                    ElseIf P >= 0.5 AndAlso P < 1 Then
                        XF = 0.002 * X7 ^ 6 - 0.009 * X7 ^ 5 + 0.041 * X7 ^ 4 + 0.303 * X7 ^ 3 - 0.636 * X7 ^ 2 + 0.596 * X7 + 0.761
                    ElseIf P >= 1 AndAlso P < 2 Then
                        XF = -0.009 * X7 ^ 6 + 0.077 * X7 ^ 5 - 0.251 * X7 ^ 4 + 0.409 * X7 ^ 3 - 0.348 * X7 ^ 2 + 0.142 * X7 + 0.978
                    ElseIf P >= 2 AndAlso P < 5 Then
                        XF = -0.016 * X7 ^ 6 + 0.106 * X7 ^ 5 - 0.243 * X7 ^ 4 + 0.161 * X7 ^ 3 + 0.188 * X7 ^ 2 - 0.326 * X7 + 1.15
                    ElseIf P >= 5 AndAlso P < 100 Then
                        XF = 0.107 * X7 ^ 6 - 0.732 * X7 ^ 5 + 1.972 * X7 ^ 4 - 2.727 * X7 ^ 3 + 2.126 * X7 ^ 2 - 0.981 * X7 + 1.275
                    ElseIf P >= 100 Then
                        XF = 0.257 * X7 ^ 6 - 1.74 * X7 ^ 5 + 4.653 * X7 ^ 4 - 6.261 * X7 ^ 3 + 4.541 * X7 ^ 2 - 1.786 * X7 + 1.395
                    End If
                    ' The force grows with the square of the fault current and falls with spacing,
                    ' so doubling the fault level makes it four times larger.
                    ElectrodynamicForceTT.Value = 16 * (FaultLevelT.Value * 1000) ^ 2 * XF * (10 ^ -4) / SpacingT.Value / 9.807
                    'Busbar Support interval
                    BBSectionForceTT.Value = ElectrodynamicForceTT.Value * SupportIntervalT.Value / 1000
                    ' XMAX is reused here as the rectangular section modulus, width × thickness² /
                    ' 6 in cm. A 100 × 10 mm bar gives 10 × 1 / 6, about 1.67 cm³.
                    XMAX = 1 / 6 * (HeightPerBusbarTT.Value / 10) * ((WidthPerBusbarTT.Value / 10) * (WidthPerBusbarTT.Value / 10))
                    ' The bending stress is shared across the bar count and is compared below with
                    ' the allowed strength.
                    BendingStressTT.Value = BBSectionForceTT.Value * (SupportIntervalT.Value / 10) / (12 * XMAX * QuantityT.Text)
                    If BendingStressTT.Value < ShearingStengthT.Value Then
                        SCCT.WatermarkText = "Busbar Support Interval Is Suitable"
                    Else
                        SCCT.WatermarkText = "Busbar Support Interval Is Not Suitable"
                        DesignCT.WatermarkText = "Busbar Support Interval Is Not Suitable / Increase Interval"
                    End If
                    'Mechanical Withstand Capacity of Support Insulators
                    X1 = ElectrodynamicForceTT.Value * SupportIntervalT.Value / 1000
                    X2 = GrooveDepthT.Value * ThiknessT.Value * NoofSupportsT.Value
                    TolerableForceOnInsulatorTT.Value = X2 * ShearingStengthOfInsulatorT.Value / 100
                    ' The safety factor is the tolerable load over the actual load. A value above
                    ' 1 matches the suitable verdict.
                    FactorofSaftyforInsulatorTT.Value = TolerableForceOnInsulatorTT.Value / X1
                    If X1 < TolerableForceOnInsulatorTT.Value Then
                        MechanicalSuitablityofSupportInsulatorCT.WatermarkText = "Support Insulator Is Suitable"
                    Else
                        MechanicalSuitablityofSupportInsulatorCT.WatermarkText = "Support Insulator Is Not Suitable"
                    End If
                    'Temp Rise By Fault
                    FinalTempRiseTT.Value = 10 ^ (((FaultLevelT.Value * 1000 * Math.Sqrt(FaultDurationT.Text) / (220000 * (PhaseXSectionTT.Value / 645.16)))) ^ 2) * (AmbientTempT.Text + 233) - 233
                    SavedTabT.Enabled = True
                    ResultsTabT.Enabled = True
                    ' On success, the result and saved tabs are enabled and the tab control
                    ' switches to index 1.
                    eDTabControl.SelectedIndex = 1
                Else
                    ' This branch is reached when no enclosure row matches the installation and
                    ' the truncated ratio.
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                End If
            Else
                ' This branch is reached when no temperature derating row matches the ambient and
                ' final temperatures.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Record Not Found In Library For Given Combination of Ambient Temp. And Final Temp.", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            End If
        Else
            ' This branch is reached when the phase busbar size, material and paint are not found.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
        End If

    End Sub

#End Region
End Class
