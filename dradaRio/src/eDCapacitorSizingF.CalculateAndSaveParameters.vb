' Sizes a capacitor bank from the form's inputs and saves the inputs and results to a data row.
' ResultB_Click checks inputs and computes a base kVAR rating from one of three schemes, rounded
' up to the RoundedToT step. It then adds detuned voltage and resonance figures, a final rating,
' the bank input current, a switchgear rating from the device library and the inrush current.
' Results go into the *TT fields, which eDSaveProjectParameters later reads. The save method
' stores only the active scheme's and options' inputs and writes zero for the rest.
Imports dradaRio.dradaRioGlobals

Partial Public Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ' ---------------------------- RESULT B_CLICK EVENT --------------------------------------
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        'Disable Save Criteria

        SavedTabT.Enabled = False
        ' Both tabs stay disabled until the calculation finishes; every early Exit Sub below
        ' leaves them disabled, so stale results cannot be saved.
        ResultsTabT.Enabled = False

        ' --------------Input validation for Null Parameter -------------------
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                         ShortCircuitRatingT, _
                                     RoundedToT, _
                                     OperatingVoltageToleranceT, _
                                     OperatingVoltageT, _
                                     OperatingFrequencyT, _
                                     DetuningFactorT, _
                                     CapacitorVoltageRatingT, _
                                     CapacitorInputChargingCurrentT _
                                     ) Then Exit Sub
        '-------------------------------------------------------------------

        'Reset Fields

        CapacitorBankRatingBankTT.Value = 0
        ' Results are zeroed so that a skipped section contributes 0, not a value from an earlier
        ' run; the final Math.Max depends on the detuned rating being 0 when that section does not
        ' run.
        CapacitorBankRatingDeTunedTT.Value = 0
        MaxOperatingVoltageTT.Value = 0
        HarmonicsOrderTT.Value = 0
        ResonanceFrequencyTT.Value = 0
        CapacitorVoltageRatingRequiredTT.Value = 0
        CapaRatingAtRatedVoltageTT.Value = 0
        CapacitorBankRatingDeTunedTT.Value = 0
        SwitchgearRatingTT.Value = 0


        ' Only exactly 50 or 60 passes; a value such as 50.5 is rejected before any result is
        ' computed.
        If OperatingFrequencyT.Value <> 50.0 And OperatingFrequencyT.Value <> 60.0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter Proper Value of Frequency", MessageBoxIcon.Information, "Ok", _
                           "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                           False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub

        End If


        ' If the scheme text matches none of the three cases, no case runs and the base rating
        ' stays at the 0 set above.
        Select Case (SchemeT.Text)
            Case "Demand Load"

                ' Compensation is computed only when the operating PF is strictly below the
                ' desired PF; an equal or higher PF takes the error branch.
                If LoadOperatingPFT.Value < DesiredPFT.Value Then

                    If HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then

                        ' With the harmonics box Unchecked, the PF is reduced by sqrt(1 + THD²),
                        ' with THD given in percent; for example PF 0.8 and THD 30 give 0.8 /
                        ' sqrt(1.09) ≈ 0.766.
                        LoadOperatingPFTT.Value = LoadOperatingPFT.Value / Math.Sqrt((1 + ((THDCurrentT.Value / 100) * (THDCurrentT.Value / 100))))

                    Else

                        LoadOperatingPFTT.Value = LoadOperatingPFT.Value

                    End If

                    ' tanφ = sqrt(1 − pf²) / pf; PF 0.8 gives 0.6 / 0.8 = 0.75.
                    TanPhi1TT.Value = Math.Sqrt(1 - (LoadOperatingPFTT.Value * LoadOperatingPFTT.Value)) / LoadOperatingPFTT.Value

                    TanPhi2TT.Value = Math.Sqrt(1 - (DesiredPFT.Value * DesiredPFT.Value)) / DesiredPFT.Value

                    ' Required kVAR = demand × (tanφ1 − tanφ2); 100 kW going from 0.8 to 0.95 PF
                    ' gives 100 × (0.75 − 0.329) ≈ 42.1, which the next steps raise to 43 and then
                    ' to 50 with a step of 25.
                    CapacitorBankRatingBankTT.Value = AvgDemandForLoadT.Value * (TanPhi1TT.Value - TanPhi2TT.Value)


                    ' Apply ROUNDED TO Factor

                    CapacitorBankRatingBankTT.Value = Math.Ceiling(CapacitorBankRatingBankTT.Value)

                    ' Rounds up to the next RoundedToT step after the ceiling. For example, 47.3
                    ' kVAR becomes 48, and with a step of 25, 48 Mod 25 = 23, so 48 + 2 = 50 kVAR.
                    ' A rating already on a step, such as 50, stays as it is.
                    CapacitorBankRatingBankTT.Value = CapacitorBankRatingBankTT.Value +
                        ((RoundedToT.Value - (CapacitorBankRatingBankTT.Value Mod RoundedToT.Value)) Mod RoundedToT.Value)

                Else

                    ' The rating is zeroed and the handler exits, so nothing below runs and the
                    ' tabs stay disabled.
                    CapacitorBankRatingBankTT.Value = 0
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Input Error - PF", MessageBoxIcon.Information, "Ok", _
                                   "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                   False, Nothing, Nothing, MessageBoxIcon.None)

                    Exit Sub

                End If

            Case "Tariff Billing"

                ' tanφ1 comes from the meter readings as kVARh / kWh; 75 kVARh over 100 kWh gives
                ' 0.75.
                TanPhi1TT.Value = ReadingInkVARhT.Value / ReadingInkWhT.Value

                ' cos(atan(tanφ1)) converts the meter ratio back to a PF; 0.75 gives 0.8, which is
                ' then compared with the desired metering PF.
                If Math.Cos(Math.Atan(TanPhi1TT.Value)) < DesiredPFMetringT.Value Then

                    ' The operating PF field is not computed in this scheme, so its watermark is
                    ' set to "---".
                    LoadOperatingPFTT.WatermarkText = "---"
                    TanPhi1TT.WatermarkText = "---"

                    TanPhi2TT.Value = Math.Sqrt(1 - (DesiredPFMetringT.Value * DesiredPFMetringT.Value)) / DesiredPFMetringT.Value

                    CapacitorBankRatingBankTT.Value = AvgDemandForMetringT.Value * (TanPhi1TT.Value - TanPhi2TT.Value)

                    ' Apply ROUNDED TO Factor
                    CapacitorBankRatingBankTT.Value = Math.Ceiling(CapacitorBankRatingBankTT.Value)

                    ' Same step rounding as the Demand Load case.
                    CapacitorBankRatingBankTT.Value = CapacitorBankRatingBankTT.Value +
                        ((RoundedToT.Value - (CapacitorBankRatingBankTT.Value Mod RoundedToT.Value)) Mod RoundedToT.Value)


                Else

                    CapacitorBankRatingBankTT.Value = 0
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Input Error - Readings / No Compensation Required", MessageBoxIcon.Information, "Ok", _
                                   "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                   False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub

                End If

            ' This scheme does not use PF, so all three PF-related fields get the "---" watermark.
            Case "Transformer NoLoad Loss Compensation"

                LoadOperatingPFTT.WatermarkText = "---"
                TanPhi1TT.WatermarkText = "---"
                TanPhi2TT.WatermarkText = "---"

                ' kVAR = transformer kVA × % impedance / 200; 1000 kVA at 5% gives 25, which is
                ' already on a step of 25 and stays 25.
                CapacitorBankRatingBankTT.Value = TRkVAForTransformerT.Value * PerImpForTransformerT.Value / 200

                ' Apply ROUNDED TO Factor
                CapacitorBankRatingBankTT.Value = Math.Ceiling(CapacitorBankRatingBankTT.Value)

                CapacitorBankRatingBankTT.Value = CapacitorBankRatingBankTT.Value +
                    ((RoundedToT.Value - (CapacitorBankRatingBankTT.Value Mod RoundedToT.Value)) Mod RoundedToT.Value)

        End Select

        ' -------------------------------- Detuned Series Compensation Calculation -------------------------

        If DetunedSeriesFactorCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then

            ' Maximum voltage = nominal × (1 + tolerance / 100); 415 V at 10% gives 456.5 V.
            MaxOperatingVoltageTT.Value = OperatingVoltageT.Value * OperatingVoltageToleranceT.Value / 100 + OperatingVoltageT.Value

            ' The series detuning reactor raises the capacitor voltage by 1 / (1 − p / 100); 456.5
            ' V with p = 7 needs about 490.9 V.
            CapacitorVoltageRatingRequiredTT.Value = MaxOperatingVoltageTT.Value / (1 - (DetuningFactorT.Value / 100))

            ' Error In InPUT

            If CapacitorVoltageRatingT.Value <= CapacitorVoltageRatingRequiredTT.Value Then

                ' The entered rating must be strictly above the required voltage; with 490.9
                ' required, the message asks for more than 491, and an entry of exactly 490.9 is
                ' also rejected.
                dradaRioTaskDLG _
                                    (dradaRioErrorMsgHeader(3), "Enter Capacitor Voltage Rating More Than :" & Math.Ceiling(CapacitorVoltageRatingRequiredTT.Value) & " Volts", _
                                     MessageBoxIcon.Information, "Ok", _
                                     "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                     False, Nothing, Nothing, MessageBoxIcon.None)

                CapacitorVoltageRatingT.Focus()

                ' The same message is also shown in the main form's flyout, anchored to the rating
                ' box that needs changing.
                eDMainF.eDFlyOut.TargetControl = CapacitorVoltageRatingT
                eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & CapacitorVoltageRatingT.WatermarkText
                eDMainF.eDFlyTextBody.Text = "Enter Capacitor Voltage Rating More Than :" & Math.Ceiling(CapacitorVoltageRatingRequiredTT.Value) & " Volts"
                eDMainF.eDFlyOut.Show(CapacitorVoltageRatingT)
                Exit Sub

            Else

                ' Parallel Resonance Criterion

                ResonanceFrequencyTT.Value = OperatingFrequencyT.Value * Math.Sqrt(100 / DetuningFactorT.Value)

                ' Minimum Harmonics Order

                HarmonicsOrderTT.Value = Math.Ceiling(ResonanceFrequencyTT.Value / OperatingFrequencyT.Value)

                ' Adjusted Capacitor Rating at Rated Voltage

                CapaRatingAtRatedVoltageTT.Value = CapacitorBankRatingBankTT.Value * (OperatingVoltageT.Value / CapacitorVoltageRatingT.Value) ^ 2

                ' Capacitor Bank Rating Required

                CapacitorBankRatingDeTunedTT.Value = CapacitorBankRatingBankTT.Value * (CapacitorVoltageRatingT.Value / OperatingVoltageT.Value) ^ 2

            End If

        End If

        ' --------------------------------- FINAL CAPACITOR BANK RATING CALCULATION ------------------------------------

        ' Capacitor Bank Rating After Compensation

        CapacitorBankRatingFinalTT.Value = Math.Max(CapacitorBankRatingBankTT.Value, CapacitorBankRatingDeTunedTT.Value)

        '------------------------------- Switch Gear Rating Calculation --------------------------------------------

        ' Capacitor Bank Input Current (i.e. Switch gear)

        CapacitorBankInputCurrentTT.Value = CapacitorBankRatingFinalTT.Value * 1000 * CapacitorInputChargingCurrentT.Value / (Math.Sqrt(3) * OperatingVoltageT.Value)

        ' Collecting Data From LIBRARY
        dradaRioRecordRow = dradaRioDeviceLibraryDataSet.Tables(ProtectiveDeviceT.Text).Select("[Current Rating (Amp)]>=" & CapacitorBankInputCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))

        ' The library rows are those in the table named by the selected protective device whose
        ' current rating is at least the bank input current, which is kVAR × 1000 × charging
        ' factor / (√3 × V), for example 50 kVAR at 415 V with factor 1 gives about 69.6 A. If no
        ' row matches, the dialog shows but the calculation goes on with the switchgear rating
        ' left at 0; otherwise the first row returned is used.
        If dradaRioRecordRow.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Data Is Not Available In Library For Selected Protective Device ", MessageBoxIcon.Information, "Ok", _
                           "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                           False, "Update Library", Nothing, MessageBoxIcon.Information)

        Else
            ' Assign Value
            SwitchgearRatingTT.Value = dradaRioRecordRow(0)("Current Rating (Amp)")

        End If

        ' Inrush Current 

        If ShortCircuitRatingT.Value > 0 Then

            ' Inrush = √2 × sqrt(short-circuit rating × 1000 × input current); a rating of 10 with
            ' 69.6 A gives √2 × sqrt(696000) ≈ 1180.
            InrushCurrentTT.Value = Math.Sqrt(2) * Math.Sqrt(ShortCircuitRatingT.Value * 1000 * CapacitorBankInputCurrentTT.Value)

        Else

            ' A short-circuit rating of zero or less gives an inrush of 0 instead of a square root
            ' of a non-positive product.
            InrushCurrentTT.Value = 0

        End If

        ' Enable Results Tab
        eDTabControl.SelectedIndex = 1
        ' These lines run only when no validation step exited, so the tabs are re-enabled only
        ' after a full calculation.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        ResultsTabT.Focus()

    End Sub

    'SAVE INFFO IN TABLE
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)

        ' Each saved row carries the program version values from the shared globals along with the
        ' project identity fields.
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text
        eDRow.Item("Scheme") = SchemeT.Text

        ' Only the active scheme's inputs are stored and the other scheme columns are set to 0;
        ' scheme text matching no case writes none of these columns.
        Select Case (SchemeT.Text)
            Case "Demand Load"

                eDRow.Item("For Load Average Demand") = AvgDemandForLoadT.Value
                eDRow.Item("For Load Operating PF") = LoadOperatingPFT.Value
                eDRow.Item("For Load Desired PF") = DesiredPFT.Value
                eDRow.Item("For Meter Average Demand") = 0
                eDRow.Item("For Meter Desired PF") = 0
                eDRow.Item("For Meter Reading kWh") = 0
                eDRow.Item("For Meter Reading kVARh") = 0
                eDRow.Item("For Transformer Rating") = 0
                eDRow.Item("For Transformer % Impedance") = 0
            Case "Tariff Billing"

                eDRow.Item("For Load Average Demand") = 0
                eDRow.Item("For Load Operating PF") = 0
                eDRow.Item("For Load Desired PF") = 0
                eDRow.Item("For Meter Average Demand") = AvgDemandForMetringT.Value
                eDRow.Item("For Meter Desired PF") = DesiredPFMetringT.Value
                eDRow.Item("For Meter Reading kWh") = ReadingInkWhT.Value
                eDRow.Item("For Meter Reading kVARh") = ReadingInkVARhT.Value
                eDRow.Item("For Transformer Rating") = 0
                eDRow.Item("For Transformer % Impedance") = 0
            Case "Transformer NoLoad Loss Compensation"

                eDRow.Item("For Load Average Demand") = 0
                eDRow.Item("For Load Operating PF") = 0
                eDRow.Item("For Load Desired PF") = 0
                eDRow.Item("For Meter Average Demand") = 0
                eDRow.Item("For Meter Desired PF") = 0
                eDRow.Item("For Meter Reading kWh") = 0
                eDRow.Item("For Meter Reading kVARh") = 0
                eDRow.Item("For Transformer Rating") = TRkVAForTransformerT.Value
                eDRow.Item("For Transformer % Impedance") = PerImpForTransformerT.Value

        End Select

        ' These inputs are common to all schemes and are always written.
        eDRow.Item("Operating Voltage") = OperatingVoltageT.Value
        eDRow.Item("Capacitor Rating Rounded To") = RoundedToT.Value
        eDRow.Item("Short Circuit Rating") = ShortCircuitRatingT.Value
        eDRow.Item("Operating Frequency") = OperatingFrequencyT.Value
        eDRow.Item("Protective Device") = ProtectiveDeviceT.Text
        eDRow.Item("Capacitor Input Charging Current") = CapacitorInputChargingCurrentT.Value


        ' Uses the same Unchecked test as the calculation: that state stores True and the detuned
        ' values computed there; otherwise every detuned column is set to 0.
        If DetunedSeriesFactorCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then

            eDRow.Item("Detuned Series Factor CheckBox") = True
            eDRow.Item("Operating Voltage Tolerance") = OperatingVoltageToleranceT.Value
            eDRow.Item("Detuning Factor") = DetuningFactorT.Value
            eDRow.Item("Capacitor Voltage Rating") = CapacitorVoltageRatingT.Value
            eDRow.Item("Max Op Voltage") = MaxOperatingVoltageTT.Value
            eDRow.Item("Capacitor Voltage Required") = CapacitorVoltageRatingRequiredTT.Value
            eDRow.Item("Capacitor Rating At Rated Voltage") = CapaRatingAtRatedVoltageTT.Value
            eDRow.Item("Resonance Frequency") = ResonanceFrequencyTT.Value
            eDRow.Item("Harmonics Order") = HarmonicsOrderTT.Value
            eDRow.Item("Capacitor Bank Rating Required Result") = CapacitorBankRatingDeTunedTT.Value

        Else

            eDRow.Item("Detuned Series Factor CheckBox") = False
            eDRow.Item("Operating Voltage Tolerance") = 0
            eDRow.Item("Detuning Factor") = 0
            eDRow.Item("Capacitor Voltage Rating") = 0
            eDRow.Item("Max Op Voltage") = 0
            eDRow.Item("Capacitor Voltage Required") = 0
            eDRow.Item("Capacitor Rating At Rated Voltage") = 0
            eDRow.Item("Resonance Frequency") = 0
            eDRow.Item("Harmonics Order") = 0
            eDRow.Item("Capacitor Bank Rating Required Result") = 0

        End If

        ' In the Unchecked state, THDCurrentT is stored under the 3rd harmonic column together
        ' with a True flag, matching the case in which the calculation reduced the PF.
        If HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then

            eDRow.Item("Harmonics CheckBox") = True
            eDRow.Item("% 3rd Harmonic Current") = THDCurrentT.Value
        Else
            eDRow.Item("Harmonics CheckBox") = False
            eDRow.Item("% 3rd Harmonic Current") = 0
        End If

        ' "Capacitor Bank Rating Required" gets the rounded scheme rating, and "Capacitor Back
        ' Rating Required" gets the larger of that and the detuned rating.
        eDRow.Item("Capacitor Bank Rating Required") = CapacitorBankRatingBankTT.Value
        eDRow.Item("Load Operating PF") = LoadOperatingPFTT.Value
        eDRow.Item("TanPhi1") = TanPhi1TT.Value
        eDRow.Item("TanPhi2") = TanPhi2TT.Value
        eDRow.Item("Capacitor Back Rating Required") = CapacitorBankRatingFinalTT.Value
        eDRow.Item("Capacitor Bank Input Current") = CapacitorBankInputCurrentTT.Value
        eDRow.Item("Switchgear Rating Required") = SwitchgearRatingTT.Value
        eDRow.Item("Inrush Current") = InrushCurrentTT.Value


        ' With an empty bank grid all bank columns are 0; otherwise only grid row eDi is copied,
        ' so eDi must be a valid row index, and the totals are repeated in every row saved.
        If BankkVARGTTT.Rows.Count = 0 Then

            eDRow.Item("Bank Rating At Rated Voltage (kVAR)") = 0
            eDRow.Item("Bank Rated Voltage (Volts)") = 0
            eDRow.Item("Quantity") = 0
            eDRow.Item("Bank Rating At Operating Voltage (kVAR)") = 0
            eDRow.Item("Reduction (%)") = 0
            eDRow.Item("Total Bank Rating At Rated Voltage (kVAR)") = 0
            eDRow.Item("Total Bank Rating At Operating Voltage (kVAR)") = 0
            eDRow.Item("Overall  Bank Reduction (%)") = 0

        Else

            eDRow.Item("Bank Rating At Rated Voltage (kVAR)") = BankkVARGTTT.Rows(eDi).Cells("BankRatingRVGT").Value
            eDRow.Item("Bank Rated Voltage (Volts)") = BankkVARGTTT.Rows(eDi).Cells("BankRatedVGT").Value
            eDRow.Item("Quantity") = BankkVARGTTT.Rows(eDi).Cells("BankQuantityGT").Value
            eDRow.Item("Bank Rating At Operating Voltage (kVAR)") = BankkVARGTTT.Rows(eDi).Cells("BankRatingOVGT").Value
            eDRow.Item("Reduction (%)") = BankkVARGTTT.Rows(eDi).Cells("BankPReducedGT").Value
            eDRow.Item("Total Bank Rating At Rated Voltage (kVAR)") = TotalBankRatingRVTT.Value
            eDRow.Item("Total Bank Rating At Operating Voltage (kVAR)") = TotalBankRatingOVTT.Value
            eDRow.Item("Overall  Bank Reduction (%)") = OverallBankPReducedTT.Value

        End If

        ' Remarks are stored last and do not depend on the scheme or on either option box.
        eDRow.Item("Remarks") = RemarksT.Text

    End Sub

End Class
