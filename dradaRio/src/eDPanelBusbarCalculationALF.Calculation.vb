' Handles the Result button of the AL busbar form. It checks the inputs, then works out in one
' pass the load current, the derating factors, ampacity, resistance, inductance, voltage drop,
' bending stress, insulator loading and short-circuit temperature, and writes the figures into the
' form's result controls. Library rows come from tables in dradaRioLibraryDataSet through the
' shared dradaRioRecordRow array. Each lookup overwrites that array, so a row's columns must be
' read before the next Select. PhaseXSectionTT and ActualCurrentTT are changed in place and later
' restored, so the order of the steps matters. A missing library row shows a dialog and leaves the
' saved and results tabs disabled.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Navigator
Imports System.Data.OleDb
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Dynamic
Imports dradaRio.eDCryptographicHashes
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.Formula
Imports unvell.ReoGrid.Utility
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports dradaRio.dradaRioGlobals
Imports dradaRio.DataGridViewMatchFilterPopup

Partial Public Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        '------VALIDITY CHECK----'
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        ' When any listed control fails the validity check, the handler stops here before anything
        ' is computed.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {WidthPerPhaseT, VoltageT, ThiknessT, SupportIntervalT, SpacingT, ShearingStengthT, ShearingStengthOfInsulatorT, PFT, PermissibleFinalTempAtEndOfFualtT, NoofSupportsT, MinOpVoltT, LoadT, LengthT, HeightT, HeightPerPhaseT, GrooveDepthT, FaultLevelT, DistanceT, DepthT, AmpereRatingT, AltitudeT}) = False Then
            Exit Sub
        End If
        ' Clearing the design message first means that only failures found in this run appear in
        ' it.
        DesignCT.WatermarkText = ""
        '-----VALIDITY CHECK END--'
        '----ACTUAL CURRENT CALCULATION---'
        Select Case UnitT.Text
            Case "KW"
                ' Current is kW×1000 divided by √phase × voltage × PF. Example: 100 kW, phase 3,
                ' 415 V, PF 0.8 gives 100000 / (1.732×415×0.8) ≈ 173.9 A.
                LoadCurrentTT.Value = (LoadT.Value * 1000) / (Math.Sqrt(CType(PhaseT.Text, Double)) * VoltageT.Value * PFT.Value)
            Case "KVA"
                ' Here PF multiplies both the numerator and the denominator, so the result is
                ' load×1000 / (√phase × voltage). The KVAR case below has the same form.
                LoadCurrentTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(CType(PhaseT.Text, Double)) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                LoadCurrentTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(CType(PhaseT.Text, Double)) * VoltageT.Value * PFT.Value)
            Case "HP"
                ' Horsepower is turned into kW with 0.746 before the same three-phase division.
                LoadCurrentTT.Value = (LoadT.Value * 0.746 * 1000) / (Math.Sqrt(CType(PhaseT.Text, Double)) * VoltageT.Value * PFT.Value)
            Case "AMP"
                ' With AMP the load is already a current and is copied through. Any other unit
                ' text leaves LoadCurrentTT unchanged.
                LoadCurrentTT.Value = LoadT.Value
        End Select
        ' Adds the shortfall of the minimum operating voltage below 100 as a percentage margin.
        ' Example: MinOpVolt 90 scales the load current by 1.1.
        ActualCurrentTT.Value = LoadCurrentTT.Value * (1 + (100 - MinOpVoltT.Value) / 100)
        ' The validated AmpereRatingT input is overwritten with the computed load current.
        AmpereRatingT.Value = LoadCurrentTT.Value
        '-------SINGLE PHASE SHORT CIRCUIT CALCULATION------------'
        MaterialConstantKTT.Value = 1.166
        TempCoeffofResiTT.Value = 0.00403
        ' The temperature rise allowed during the fault is the permissible end-of-fault
        ' temperature minus the busbar's final operating temperature.
        TempRiseAtFaultTT.Value = PermissibleFinalTempAtEndOfFualtT.Value - Convert.ToDouble(FinalTempT.Text)
        MinBusBarforSCTT.Value = FaultLevelT.Value * 1000 * Math.Sqrt(MaterialConstantKTT.Value / (TempRiseAtFaultTT.Value * 100) * (1 + TempCoeffofResiTT.Value * CType(FinalTempT.Text, Double)) * CType(FaultDurationT.Text, Double))
        Dim FinalTempMinusAmbientTemp As Double
        FinalTempMinusAmbientTemp = CType(FinalTempT.Text, Double) - CType(AmbientTempT.Text, Double)
        '-----GET DATA FROM BUSBAR LIBRARY----'
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]=" & "'" & BusbarSizeMMT.Text & "'" & "And MATERIAL=" & "'" & MaterialT.WatermarkText & "'")
        If dradaRioRecordRow.Count <= 0 Then
            ' Every missing-row case in this handler shows the same kind of information dialog and
            ' then exits with the tabs still disabled.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
            Exit Sub
        Else
            Dim TotalEquivalentXSectionTT As Double
            If BusbarInterleavingT.Text = "With Interleaving" Then
                ' WidthPerBusbarTT takes the library "Thickness" column and HeightPerBusbarTT
                ' takes "Width". The section modulus later relies on this pairing.
                WidthPerBusbarTT.Value = CType(dradaRioRecordRow(0)("Thickness (mm)"), Double)
                HeightPerBusbarTT.Value = CType(dradaRioRecordRow(0)("Width (mm)"), Double)
                ' With interleaving the bar count is doubled, and the case picks the rating column
                ' for half that count, then doubles it. Example: quantity 2 gives 4, so the BAR2
                ' rating is used ×2.
                Select Case CType(QuantityT.Text, Double) * 2
                    Case Is = 2
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR1 (Amp)") * 2, Double)
                    Case Is = 4
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR2 (Amp)") * 2, Double)
                    Case Is = 6
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR3 (Amp)") * 2, Double)
                    Case Is = 8
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR4 (Amp)") * 2, Double)
                End Select
                ResistanceTT.Value = CType(dradaRioRecordRow(0)("Resistance (Ohm/Mtr)") * 1000000, Double)
                ' The interleaved phase section counts both halves: area × quantity × 2.
                PhaseXSectionTT.Value = CType(dradaRioRecordRow(0)("Area (sq mm)") * QuantityT.Text * 2, Double)
                ' The record array is reused for the neutral size. A neutral size missing from
                ' the library stops the calculation with a message.
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]=" & "'" & NeutralBusbarMMT.Text & "'" & "And MATERIAL=" & "'" & MaterialT.WatermarkText & "'")
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Neutral Busbar Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
                NeutralXSectionTT.Value = CType(dradaRioRecordRow(0)("Area (sq mm)") * NeutralBusT.Text * 2, Double)
                ' The total cross-section is three phases of width×thickness×quantity×2 plus the
                ' neutral's width×thickness×count×2, using the neutral row fetched just above.
                TotalEquivalentXSectionTT = (WidthPerBusbarTT.Value * HeightPerBusbarTT.Value * CType(QuantityT.Text, Double) * 2) * 3 + (dradaRioRecordRow(0)("Width (mm)") * dradaRioRecordRow(0)("Thickness (mm)") * NeutralBusT.Text * 2)
            Else
                WidthPerBusbarTT.Value = CType(dradaRioRecordRow(0)("Thickness (mm)"), Double)
                HeightPerBusbarTT.Value = CType(dradaRioRecordRow(0)("Width (mm)"), Double)
                ' The text is compared with integers, so only quantities 1 to 4 set a rating.
                ' Other counts leave RatedAmpacityTT as it was.
                Select Case QuantityT.Text
                    Case 1
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR1 (Amp)"), Double)
                    Case 2
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR2 (Amp)"), Double)
                    Case 3
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR3 (Amp)"), Double)
                    Case 4
                        RatedAmpacityTT.Value = CType(dradaRioRecordRow(0)("Current Rating BAR4 (Amp)"), Double)
                End Select
                ResistanceTT.Value = CType(dradaRioRecordRow(0)("Resistance (Ohm/Mtr)") * 1000000, Double)
                PhaseXSectionTT.Value = CType(dradaRioRecordRow(0)("Area (sq mm)") * QuantityT.Text, Double)
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Size (mm x mm)]=" & "'" & NeutralBusbarMMT.Text & "'" & "And MATERIAL=" & "'" & MaterialT.WatermarkText & "'")
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Neutral Busbar Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
                NeutralXSectionTT.Value = CType(dradaRioRecordRow(0)("Area (sq mm)") * NeutralBusT.Text, Double)
                Dim NeutralWidthTT As Double
                Dim NeutralThicknessTT As Double
                NeutralWidthTT = dradaRioRecordRow(0)("Width (mm)")
                NeutralThicknessTT = dradaRioRecordRow(0)("Thickness (mm)")
                ' Without interleaving the total section is simply three phase sections plus the
                ' neutral section, all in mm².
                TotalEquivalentXSectionTT = (PhaseXSectionTT.Value * 3) + NeutralXSectionTT.Value
            End If
            Dim CabinetSurfaceAreaTT, RACBussXSectionAreaRatioTT As Double
            ' The cabinet face area is height × depth. It is the divisor for the section ratio
            ' that selects the enclosure factor.
            CabinetSurfaceAreaTT = HeightT.Value * DepthT.Value
            '------GET DERATING FACTOR FOR MATERIAL OF COND.---'
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (°C)]=" & AmbientTempT.Text & "And [Bubar Final Temperature (°C)]=" & FinalTempT.Text & "And [Conductor Material]=" & "'AL'")
            If dradaRioRecordRow.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Record Not Found In Library For Given Combination of Ambient Temp. And Final Temp.", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                D1TT.Value = CType(dradaRioRecordRow(0)("Derating Factor"), Double)
            End If
            '--------------ALTITUDE DERATING FACTOR---------------'
            D2TT.Value = IIf(AltitudeT.Value < 2000, 1, 1 - (AltitudeT.Value / 300 / 100))
            '---------GET DERATING FACTOR FOR GRADE OF AL--------'
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar AL Grade DF").Select("[Grade Of AL]=" & "'" & GradeT.Text & "'")
            If dradaRioRecordRow.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                D3TT.Value = CType(dradaRioRecordRow(0)("Derating Factor"), Double)
            End If
            '-----------GET DERATING FACTOR FOR INSTALLATION--------'
            RACBussXSectionAreaRatioTT = Math.Truncate(TotalEquivalentXSectionTT / CabinetSurfaceAreaTT * 100)
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Enclosure DF").Select("Enclosure=" & "'" & InstallationT.Text & "'" & "And XRATIO =" & RACBussXSectionAreaRatioTT)
            If dradaRioRecordRow.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Derating Factor Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NONo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                D4TT.Value = CType(dradaRioRecordRow(0)("Derating Factor"), Double)
            End If
            '--------ROOM STATUS DERATING FACTOR-----'
            D5TT.Value = 1
            '----SPACING TO OVERALL WIDTH RATIO---'
            Dim SpaceWidthRatio As Double
            ' SpaceWidthRatio is phase spacing over the phase height. It only matters when the
            ' current falls in the 1601–3000 band below.
            SpaceWidthRatio = SpacingT.Value / HeightPerPhaseT.Value
            If BusbarInterleavingT.Text = "With Interleaving" Then
                ' With interleaving the current is halved for choosing the spacing factor, because
                ' each half carries half the current. It is doubled back afterwards.
                ActualCurrentTT.Value = ActualCurrentTT.Value / 2
            End If
            '-----GET DERATING FACTOR FOR BUSBAR SPACING---'
            If ActualCurrentTT.Value < 1601 Then
                D6TT.Value = 0.95
            ElseIf ActualCurrentTT.Value > 3000 Then
                D6TT.Value = 0.85
            ElseIf ActualCurrentTT.Value >= 1601 And ActualCurrentTT.Value <= 3000 Then
                If SpaceWidthRatio >= 0 And SpaceWidthRatio <= 1.9999 Then
                    D6TT.Value = 0.8
                ElseIf SpaceWidthRatio >= 2 And SpaceWidthRatio <= 3.9999 Then
                    D6TT.Value = 0.85
                ElseIf SpaceWidthRatio >= 4 And SpaceWidthRatio <= 10 Then
                    D6TT.Value = 0.85
                End If
            End If
            If BusbarInterleavingT.Text = "With Interleaving" Then
                ' Restores the full current, so the capacity check and the voltage drop below use
                ' the whole load.
                ActualCurrentTT.Value = ActualCurrentTT.Value * 2
            End If
            '----GET DERATING FACTOR FOR INSULATION MATERIAL Colored PVC Sleeves---'
            D7TT.Value = IIf(InsulatingMaterialT.Text = "PVC Sleeves", 1, 1.2)
            '----GET DERATING FACTOR FOR BUSBAR ENCLOSURE---'
            D8TT.Value = 1 / 1
            '---DERATING FACTOR OF LATERAL I.E D1 TO D8----'
            OverallDFTT.Value = D1TT.Value * D2TT.Value * D3TT.Value * D4TT.Value * D5TT.Value * D6TT.Value * D7TT.Value * D8TT.Value
            '-----GET ACTUAL AMPERE CARRYING CAPACITY OF BUSBAR FRO LOADCURRENTCALCULATION----
            ActualAmpCapacityTT.Value = RatedAmpacityTT.Value * OverallDFTT.Value
            ' The density is taken while PhaseXSectionTT is still in mm², before the cm²
            ' conversion below.
            AmpereDensityTT.Value = ActualAmpCapacityTT.Value / PhaseXSectionTT.Value
            AmpacityMarginTT.Value = ActualAmpCapacityTT.Value - ActualCurrentTT.Value
            ' Capacity must be strictly greater than the actual current. Equality counts as not
            ' suitable and sets the design error text.
            If ActualAmpCapacityTT.Value > ActualCurrentTT.Value Then
                CurrentCapCT.WatermarkText = "Busbar Ampere Capacity Is Suitable"
            Else
                CurrentCapCT.WatermarkText = "Busbar Ampere Capacity Is Not Suitable"
                DesignCT.WatermarkText = "Design Error -> Increase Busbar Size or Quantity"
            End If
            '--------CONVERTING Sq.mm to Sq.Cm FOR NEXT CALCULATION----'
            If BusbarInterleavingT.Text = "With Interleaving" Then
                ' With interleaving only one half's section is kept. Example: 2000 mm² becomes
                ' 1000 mm², then 10 cm², and the skin-effect fit takes that value.
                PhaseXSectionTT.Value = ((PhaseXSectionTT.Value / 2) / 100)
            Else
                PhaseXSectionTT.Value = (PhaseXSectionTT.Value) / 100
            End If
            '-------------DC RESISTANCE---------------'
            Dim DCresi As Double
            ' The library resistance was stored ×1e6 in ohm per metre. Dividing by 0.001 and by
            ' 1e6 gives ohm per km. It is then corrected from 20 °C to the final temperature.
            ' Example: stored 40 gives 0.04, and at 85 °C it is ×1.262 ≈ 0.0505.
            DCresi = ((ResistanceTT.Value / 0.001) / 1000000) * (1 + TempCoeffofResiTT.Value * (CType(FinalTempT.Text, Double) - 20))
            ' The resistance is divided by the QuantityT count of bars in parallel.
            DCResistanceTT.Value = DCresi / CType(QuantityT.Text, Double)
            '------ACTUAL SKIN EFFECT COEFFICIENT(Ks)------'
            Dim SkinCoeff As Double
            ' A cubic fit in the section in cm². Example: 10 cm² gives 0.01 + 0.7 − 0.076 + 0.5842
            ' ≈ 1.218.
            SkinCoeff = (0.00001 * (PhaseXSectionTT.Value ^ 3)) + (0.007 * (PhaseXSectionTT.Value ^ 2)) - (0.0076 * PhaseXSectionTT.Value) + 0.5842
            'CORRECTION FACTOR (Kp)'
            Dim BusbarGeoRatio As Double
            Dim Kpp As Double
            BusbarGeoRatio = HeightPerPhaseT.Value / WidthPerPhaseT.Value
            ' The height-to-width ratio picks the quadratic in SkinCoeff. Ratios under 4 use the
            ' constant 0.994.
            If BusbarGeoRatio < 4 Then
                Kpp = 0.994
            ElseIf BusbarGeoRatio >= 4 And BusbarGeoRatio < 8 Then
                Kpp = (0.00009 * SkinCoeff * SkinCoeff) - (0 * SkinCoeff) + 0.994
            ElseIf BusbarGeoRatio >= 8 And BusbarGeoRatio < 16 Then
                Kpp = (0.00004 * SkinCoeff * SkinCoeff) + (0.002 * SkinCoeff) + 0.963
            ElseIf BusbarGeoRatio >= 16 And BusbarGeoRatio <= 240 Then
                Kpp = (3.0000000000000004E-05 * SkinCoeff * SkinCoeff) + (0.002 * SkinCoeff) + 0.961
            ElseIf BusbarGeoRatio > 240 Then
                Kpp = (0.00001 * SkinCoeff * SkinCoeff) + (0.003 * SkinCoeff) + 0.951
            End If
            ' This stays in Ohm per km like the DC step, the unit of the inductance it is combined
            ' with below, as in the CU form.
            ACResistanceTT.Value = DCResistanceTT.Value * Kpp
            ' This converts back to mm², the whole phase section again with interleaving; the
            ' short-circuit step at the end uses that value.
            PhaseXSectionTT.Value = PhaseXSectionTT.Value * 100 * IIf(BusbarInterleavingT.Text = "With Interleaving", 2, 1)
            '------------INDUCTANCE CALCULATION--------------'
            Dim SpacingPerphaseWidth As Double
            Dim HWRatio As Double
            ' The spacing is scaled by 1.26 and divided by the phase perimeter sum width+height.
            ' This normalised value feeds the inductance quartics.
            SpacingPerphaseWidth = 1.26 * SpacingT.Value / (WidthPerPhaseT.Value + HeightPerPhaseT.Value)
            HWRatio = WidthPerPhaseT.Value / HeightPerPhaseT.Value
            ' The width-to-height ratio bands, upper bound inclusive, choose one of six quartic
            ' fits for the inductance.
            If HWRatio <= 0.2 Then
                InductanceTT.Value = (-0.658 * (SpacingPerphaseWidth ^ 4)) + (9.064 * (SpacingPerphaseWidth ^ 3)) - (47.41 * (SpacingPerphaseWidth ^ 2)) + (131.2 * SpacingPerphaseWidth) + 6.408
            ElseIf HWRatio > 0.2 And HWRatio <= 0.5 Then
                InductanceTT.Value = (-0.653 * (SpacingPerphaseWidth ^ 4)) + (9.2 * (SpacingPerphaseWidth ^ 3)) - (49.3 * (SpacingPerphaseWidth ^ 2)) + (138.6 * SpacingPerphaseWidth) - 3.165
            ElseIf HWRatio > 0.5 And HWRatio <= 1 Then
                InductanceTT.Value = (-0.719 * (SpacingPerphaseWidth ^ 4)) + (10.09 * (SpacingPerphaseWidth ^ 3)) - (53.71 * (SpacingPerphaseWidth ^ 2)) + (148.4 * SpacingPerphaseWidth) - 12.01
            ElseIf HWRatio > 1 And HWRatio <= 5 Then
                InductanceTT.Value = (-0.614 * (SpacingPerphaseWidth ^ 4)) + (9.033 * (SpacingPerphaseWidth ^ 3)) - (50.79 * (SpacingPerphaseWidth ^ 2)) + (148.1 * SpacingPerphaseWidth) - 16.77
            ElseIf HWRatio > 5 And HWRatio <= 100 Then
                InductanceTT.Value = (-0.672 * (SpacingPerphaseWidth ^ 4)) + (9.825 * (SpacingPerphaseWidth ^ 3)) - (55 * (SpacingPerphaseWidth ^ 2)) + (158.9 * SpacingPerphaseWidth) - 28.55
            ElseIf HWRatio > 100 Then
                InductanceTT.Value = (-0.187 * (SpacingPerphaseWidth ^ 4)) + (3.184 * (SpacingPerphaseWidth ^ 3)) - (23.07 * (SpacingPerphaseWidth ^ 2)) + (97.56 * SpacingPerphaseWidth) + 7.319
            End If
            ' Dividing by 1000 and formatting with "#.######" rounds the inductance to six
            ' decimals before the string is converted back into the numeric control.
            InductanceTT.Value = (InductanceTT.Value / 1000).ToString("#.######")
            ' The inductance and ACResistance are both in Ohm per km, so the drop below takes
            ' the length in metres / 1000.
            ImpedanceTT.Value = Math.Sqrt((InductanceTT.Value) ^ 2 + (ACResistanceTT.Value) ^ 2)
            '-------CIRCUIT CALCULATION-------'
            VoltageDropTT.Value = ActualCurrentTT.Value * ImpedanceTT.Value * LengthT.Value / 1000
            ' The drop is expressed as a percentage of the line voltage VoltageT.
            VoltageDropDPTT.Value = ((VoltageDropTT.Value / VoltageT.Value) * 100)
            ' The middle phase drop uses only the AC resistance, with no inductance, and is
            ' rounded to seven decimals.
            YPhVoltDropTT.Value = (ActualCurrentTT.Value * ACResistanceTT.Value * LengthT.Value / 1000).ToString("#.#######")
            ' VoltageT/1.732 is the phase voltage. Example: 415 V gives about 239.6 V before the
            ' outer-phase drop is subtracted.
            RBPhReceivingTT.Value = (((VoltageT.Value / 1.732)) - VoltageDropTT.Value)
            YPhReceivingTT.Value = (((VoltageT.Value / 1.732)) - YPhVoltDropTT.Value)
            VoltImbalanceTT.Value = YPhReceivingTT.Value - (RBPhReceivingTT.Value)
            ' The imbalance is the difference between the two receiving voltages, as a percentage
            ' of the middle-phase receiving voltage.
            VoltImbalancePTT.Value = (((YPhReceivingTT.Value - RBPhReceivingTT.Value) / (YPhReceivingTT.Value)) * 100)
            VDCT.WatermarkText = "Volt. Drop in Middle Phase = " & YPhVoltDropTT.Value & " Volt"
            '---------FORCE AND STRESS CALCULATION-----------'
            '-------ELECTRODYNAMIC FORCE--------'
            Dim SpacingMinusHeightPerPhase As Double
            Dim CorrectionFactor As Double
            Dim RatioOfWidthToHeight As Double
            ' The spacing less the phase width, over width+height, is the variable of the
            ' sixth-order correction polynomials below.
            SpacingMinusHeightPerPhase = (SpacingT.Value - WidthPerPhaseT.Value) / (WidthPerPhaseT.Value + HeightPerPhaseT.Value)
            RatioOfWidthToHeight = WidthPerPhaseT.Value / HeightPerPhaseT.Value
            ' Rounding the ratio to six decimals makes it fall cleanly into the bands. Each band
            ' includes its lower bound.
            RatioOfWidthToHeight = RatioOfWidthToHeight.ToString("#.######")
            If RatioOfWidthToHeight < 0.1 Then
                CorrectionFactor = ((-0.067) * (SpacingMinusHeightPerPhase ^ 6)) + ((0.538) * (SpacingMinusHeightPerPhase ^ 5)) - ((1.83) * (SpacingMinusHeightPerPhase ^ 4)) + ((3.447) * (SpacingMinusHeightPerPhase ^ 3)) - ((3.905) * (SpacingMinusHeightPerPhase ^ 2)) + ((2.696) * (SpacingMinusHeightPerPhase)) + (-0.004)
            ElseIf RatioOfWidthToHeight >= 0.1 And RatioOfWidthToHeight < 0.125 Then
                CorrectionFactor = ((-0.144) * (SpacingMinusHeightPerPhase ^ 6)) + ((1.011) * (SpacingMinusHeightPerPhase ^ 5)) - ((2.872) * (SpacingMinusHeightPerPhase ^ 4)) + ((4.359) * (SpacingMinusHeightPerPhase ^ 3)) - ((3.99) * (SpacingMinusHeightPerPhase ^ 2)) + ((2.362) * (SpacingMinusHeightPerPhase)) + (0.199)
            ElseIf RatioOfWidthToHeight >= 0.125 And RatioOfWidthToHeight < 0.1875 Then
                CorrectionFactor = ((0.007) * (SpacingMinusHeightPerPhase ^ 6)) + ((0.002) * (SpacingMinusHeightPerPhase ^ 5)) - ((0.27) * (SpacingMinusHeightPerPhase ^ 4)) + ((1.074) * (SpacingMinusHeightPerPhase ^ 3)) - ((1.866) * (SpacingMinusHeightPerPhase ^ 2)) + ((1.662) * (SpacingMinusHeightPerPhase)) + (0.317)
            ElseIf RatioOfWidthToHeight >= 0.1875 And RatioOfWidthToHeight < 0.25 Then
                CorrectionFactor = ((-0.125) * (SpacingMinusHeightPerPhase ^ 6)) + ((0.839) * (SpacingMinusHeightPerPhase ^ 5)) - ((2.275) * (SpacingMinusHeightPerPhase ^ 4)) + ((3.328) * (SpacingMinusHeightPerPhase ^ 3)) - ((3.01) * (SpacingMinusHeightPerPhase ^ 2)) + ((1.79) * (SpacingMinusHeightPerPhase)) + (0.396)
            ElseIf RatioOfWidthToHeight >= 0.25 And RatioOfWidthToHeight < 0.4 Then
                CorrectionFactor = ((-0.17) * (SpacingMinusHeightPerPhase ^ 6)) + ((1.166) * (SpacingMinusHeightPerPhase ^ 5)) - ((3.184) * (SpacingMinusHeightPerPhase ^ 4)) + ((4.482) * (SpacingMinusHeightPerPhase ^ 3)) - ((3.589) * (SpacingMinusHeightPerPhase ^ 2)) + ((1.748) * (SpacingMinusHeightPerPhase)) + (0.502)
            ElseIf RatioOfWidthToHeight >= 0.4 And RatioOfWidthToHeight < 0.5 Then
                CorrectionFactor = ((0.01) * (SpacingMinusHeightPerPhase ^ 6)) - ((0.072) * (SpacingMinusHeightPerPhase ^ 5)) + ((0.13) * (SpacingMinusHeightPerPhase ^ 4)) + ((0.083) * (SpacingMinusHeightPerPhase ^ 3)) - ((0.538) * (SpacingMinusHeightPerPhase ^ 2)) + ((0.651) * (SpacingMinusHeightPerPhase)) + (0.7)
            ElseIf RatioOfWidthToHeight >= 0.5 And RatioOfWidthToHeight < 1 Then
                CorrectionFactor = ((0.002) * (SpacingMinusHeightPerPhase ^ 6)) - ((0.009) * (SpacingMinusHeightPerPhase ^ 5)) + ((0.041) * (SpacingMinusHeightPerPhase ^ 4)) + ((0.303) * (SpacingMinusHeightPerPhase ^ 3)) - ((0.636) * (SpacingMinusHeightPerPhase ^ 2)) + ((0.596) * (SpacingMinusHeightPerPhase)) + (0.761)
            ElseIf RatioOfWidthToHeight >= 1 And RatioOfWidthToHeight < 2 Then
                CorrectionFactor = ((-0.009) * (SpacingMinusHeightPerPhase ^ 6)) + ((0.077) * (SpacingMinusHeightPerPhase ^ 5)) - ((0.251) * (SpacingMinusHeightPerPhase ^ 4)) + ((0.409) * (SpacingMinusHeightPerPhase ^ 3)) - ((0.348) * (SpacingMinusHeightPerPhase ^ 2)) + ((0.142) * (SpacingMinusHeightPerPhase)) + (0.978)
            ElseIf RatioOfWidthToHeight >= 2 And RatioOfWidthToHeight < 5 Then
                CorrectionFactor = ((-0.016) * (SpacingMinusHeightPerPhase ^ 6)) + ((0.106) * (SpacingMinusHeightPerPhase ^ 5)) - ((0.243) * (SpacingMinusHeightPerPhase ^ 4)) + ((0.161) * (SpacingMinusHeightPerPhase ^ 3)) + ((0.188) * (SpacingMinusHeightPerPhase ^ 2)) - ((0.326) * (SpacingMinusHeightPerPhase)) + (1.15)
            ElseIf RatioOfWidthToHeight >= 5 And RatioOfWidthToHeight < 100 Then
                CorrectionFactor = ((0.107) * (SpacingMinusHeightPerPhase ^ 6)) - ((0.732) * (SpacingMinusHeightPerPhase ^ 5)) + ((1.972) * (SpacingMinusHeightPerPhase ^ 4)) - ((2.727) * (SpacingMinusHeightPerPhase ^ 3)) + ((2.126) * (SpacingMinusHeightPerPhase ^ 2)) - ((0.981) * (SpacingMinusHeightPerPhase)) + (1.275)
            ElseIf RatioOfWidthToHeight >= 100 Then
                CorrectionFactor = ((0.257) * (SpacingMinusHeightPerPhase ^ 6)) - ((1.74) * (SpacingMinusHeightPerPhase ^ 5)) + ((4.653) * (SpacingMinusHeightPerPhase ^ 4)) - ((6.261) * (SpacingMinusHeightPerPhase ^ 3)) + ((4.541) * (SpacingMinusHeightPerPhase ^ 2)) - ((1.786) * (SpacingMinusHeightPerPhase)) + (1.395)
            End If
            ' The force grows with the square of the fault current in amperes and inversely with
            ' spacing. Example: doubling the fault level quadruples the force.
            ElectrodynamicForceTT.Value = ((16 * ((FaultLevelT.Value * 1000) ^ 2) * CorrectionFactor * 0.0001 / SpacingT.Value) / 9.807)
            '-------BUSBAR SECTION FORCE---------'
            BBSectionForceTT.Value = ElectrodynamicForceTT.Value * SupportIntervalT.Value / 1000
            '----MECHANICAL STRESS----'
            '-------SECTION MODULUS(Z)----
            Dim SectionModulus As Double
            ' Z = h·w²/6 in cm, with w taken from the library thickness. Example: a 100×10 bar
            ' gives 10 × 1 × 1 / 6 ≈ 1.667.
            SectionModulus = ((1 / 6) * (HeightPerBusbarTT.Value / 10) * ((WidthPerBusbarTT.Value / 10) * (WidthPerBusbarTT.Value / 10)))
            ' The interval is turned to cm and the section is shared by the QuantityT bars. Its 12
            ' in the divisor puts the bending moment at F·L/12.
            BendingStressTT.Value = ((BBSectionForceTT.Value * (SupportIntervalT.Value / 10) / (12 * SectionModulus * CType(QuantityT.Text, Double))))
            ' Only a stress strictly below the entered strength counts as suitable. Otherwise the
            ' design message is also set.
            If BendingStressTT.Value < ShearingStengthT.Value Then
                SCCT.WatermarkText = "Busbar Support Interval Is Suitable"
            Else
                SCCT.WatermarkText = "Busbar Support Interval Is Not Suitable"
                DesignCT.WatermarkText = "Busbar Support Interval Is Not Suitable / Increase Interval"
            End If
            '----FACTOR OF SAFETY FOR INSULATOR-----
            '----FORCE ON INSULATOR--------

            Dim ShearStrength, TolerableForceOnInsulator As Double
            ' This is the same section force as BBSectionForceTT, recomputed as the load each
            ' support insulator must take.
            ShearStrength = ElectrodynamicForceTT.Value * SupportIntervalT.Value / 1000
            TolerableForceOnInsulator = GrooveDepthT.Value * ThiknessT.Value * NoofSupportsT.Value
            ' The tolerable force is groove depth × thickness × number of supports, scaled by the
            ' insulator's strength as a percentage.
            TolerableForceOnInsulatorTT.Value = (TolerableForceOnInsulator * ShearingStengthOfInsulatorT.Value / 100)

            '---MECHANICAL SUITABILITY OF INSULATOR---
            FactorofSaftyforInsulatorTT.Value = TolerableForceOnInsulatorTT.Value / ShearStrength
            If ShearStrength < TolerableForceOnInsulatorTT.Value Then
                MechanicalSuitablityofSupportInsulatorCT.WatermarkText = "Support Insulator Is Suitable"
            Else
                MechanicalSuitablityofSupportInsulatorCT.WatermarkText = "Support Insulator Is Not Suitable"
            End If
            '--SHORTCIRCUIT CAPABILITY OF BUSBAR AFTER APPLICATION OF FAULT LEVEL CURRENT FOR FAULT DURATION-------------'
            Dim shortcircuitX As Double
            ' 645.16 is mm² per square inch, and the fault duration is in seconds.
            shortcircuitX = (FaultLevelT.Value * 1000 * Math.Sqrt(CType(FaultDurationT.Text, Double))) / (140000 * (PhaseXSectionTT.Value / 645.16))
            ' The end temperature comes from 10 raised to x², applied to the ambient temperature
            ' offset by 258, with 258 then taken away again. Larger fault current or duration
            ' raises x and so the temperature.
            FinalTempRiseTT.Value = (10 ^ (shortcircuitX ^ 2) * (CType(AmbientTempT.Text, Double) + 258)) - 258


            ' This is reached only when every lookup succeeded. It unlocks the tabs and shows the
            ' second tab, which holds the results.
            SavedTabT.Enabled = True
            ResultsTabT.Enabled = True
            eDTabControl.SelectedIndex = 1

        End If
    End Sub
End Class
