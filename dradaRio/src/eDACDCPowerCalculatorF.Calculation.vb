' Computes the result for whichever calculator page is open and shows it as a label (eDAnswerT)
' and a value (eDKP). The Calculate handler picks a case from the outer navigator's selected page
' name, and for the AC and DC power pages also from the inner navigator's page. Every case first
' runs InputValidityCheck on the page whose controls it reads. It then scales kV, kW and kVA
' entries to the units the dradaRio helpers take, calls the helper, and formats the result. The
' PFT checkbox handler enables or disables the per-phase PF inputs; this controls whether the
' validity check looks at them and which neutral-current method runs.
Partial Public Class eDACDCPowerCalculatorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Looks only at the page's direct child controls of the two editor types. An enabled number of
    ''' zero or below, or a combo box with nothing selected, fails the whole page. Disabled number
    ''' inputs are skipped, which is how the per-phase PF fields are left out while PFT is
    ''' unchecked.
    ''' </summary>
    Private Function InputValidityCheck(ByVal eDPage As ComponentFactory.Krypton.Navigator.KryptonPage) As Boolean
        For Each eDInput As DevComponents.Editors.DoubleInput In eDPage.Controls.OfType(Of DevComponents.Editors.DoubleInput)
            If eDInput.Enabled = True Then
                If eDInput.Value <= 0 Then Return False
            End If
        Next
        ' Combo boxes are checked whether or not they are enabled.
        For Each eDInput As DevComponents.DotNetBar.Controls.ComboBoxEx In eDPage.Controls.OfType(Of DevComponents.DotNetBar.Controls.ComboBoxEx)
            If eDInput.SelectedIndex < 0 Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Keeps the three per-phase PF inputs enabled exactly while PFT is checked.
    ''' </summary>
    Private Sub PFT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PFT.CheckedChanged
        If PFT.Checked = True Then
            RPhPF.Enabled = True
            YPhPF.Enabled = True
            BPhPF.Enabled = True
            Exit Sub
        End If
        RPhPF.Enabled = False
        YPhPF.Enabled = False
        BPhPF.Enabled = False
    End Sub

    Private Sub eDCalculateB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDCalculateB.Click
        ' Both outputs are reset first, so a case that matches no unit combination leaves the
        ' value at 0 and the label at "Calculating..." or the text it had just set.
        eDKP.Text = 0
        eDAnswerT.Text = "Calculating..."
        Select Case eDKNACDCPowerCalculator.SelectedPage.Name
            Case "eDKPACPower"
                Select Case eDKNACPower.SelectedPage.Name
                    '""""""""""""""- AC Power -"""""""""""""
                    Case "eDACPowerTT"
                        If InputValidityCheck(eDKNACPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        If ACP_V_Unit.Text = "kV" Then
                            ' kV is turned into volts for the helper, and the result is formatted
                            ' to at most three decimals. The next line divides that watt text by
                            ' 1000 through implicit string-to-number conversion and does not
                            ' format it again. For example "12345.678" becomes 12.345678 kW.
                            eDKP.Text = dradaRioACPower(ACP_PH.Text, ACP_V.Value * 1000, ACP_I.Value, ACP_PF.Value).ToString("########0.###")
                            eDKP.Text = eDKP.Text / 1000
                            eDAnswerT.Text = "AC Power (KW) = "
                            Exit Sub
                        End If
                        eDKP.Text = dradaRioACPower(ACP_PH.Text, ACP_V.Value, ACP_I.Value, ACP_PF.Value).ToString("########0.###")
                        eDAnswerT.Text = "AC Power (Watt) = "
                        '"---------Current calculator-------"
                    Case "eDKPACCurentT"
                        If InputValidityCheck(eDKNACPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        ' The label is set before the unit branches, so it shows even if no branch
                        ' matches.
                        eDAnswerT.Text = "AC Current (Amp) = "
                        If ACI_V_Unit.Text = "kV" And ACI_P_Unit.Text = "kW" Then
                            ' dradaRioACCurrent is given power in kW, tagged "KW". That is why the
                            ' Watt branches below divide by 1000.
                            eDKP.Text = dradaRioACCurrent("KW", ACI_P.Value, ACI_PH.Text, ACI_V.Value * 1000, ACI_PF.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        ' Only the four kV/Volt and kW/Watt pairs are handled; any other unit text
                        ' leaves the value at 0.
                        If ACI_V_Unit.Text = "Volt" And ACI_P_Unit.Text = "kW" Then
                            eDKP.Text = dradaRioACCurrent("KW", ACI_P.Value, ACI_PH.Text, ACI_V.Value, ACI_PF.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        If ACI_V_Unit.Text = "kV" And ACI_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioACCurrent("KW", ACI_P.Value / 1000, ACI_PH.Text, ACI_V.Value * 1000, ACI_PF.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        If ACI_V_Unit.Text = "Volt" And ACI_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioACCurrent("KW", ACI_P.Value / 1000, ACI_PH.Text, ACI_V.Value, ACI_PF.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        '"---------------PF
                    Case "eDKPACPFT"
                        If InputValidityCheck(eDKNACPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        eDAnswerT.Text = "AC PF = "
                        If ACPF_V_Unit.Text = "kV" And ACPF_P_Unit.Text = "kW" Then
                            ' dradaRioACPowerFactor takes volts and watts, so both kV and kW are
                            ' multiplied by 1000.
                            eDKP.Text = dradaRioACPowerFactor(ACPF_PH.Text, ACPF_V.Value * 1000, ACPF_I.Value, ACPF_P.Value * 1000).ToString("########0.###")
                            Exit Sub
                        End If
                        If ACPF_V_Unit.Text = "Volt" And ACPF_P_Unit.Text = "kW" Then
                            eDKP.Text = dradaRioACPowerFactor(ACPF_PH.Text, ACPF_V.Value, ACPF_I.Value, ACPF_P.Value * 1000).ToString("########0.###")
                            Exit Sub
                        End If
                        If ACPF_V_Unit.Text = "kV" And ACPF_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioACPowerFactor(ACPF_PH.Text, ACPF_V.Value * 1000, ACPF_I.Value, ACPF_P.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        If ACPF_V_Unit.Text = "Volt" And ACPF_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioACPowerFactor(ACPF_PH.Text, ACPF_V.Value, ACPF_I.Value, ACPF_P.Value).ToString("########0.###")
                            Exit Sub
                        End If
                        '"----------- Voltage calculator----------"
                    Case "eDKPACVoltageT"
                        If InputValidityCheck(eDKNACPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        ' With power in watts the helper's result is in volts. Otherwise kW is
                        ' turned into watts and the volt result is divided by 1000, giving kV.
                        If ACV_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioACVoltage(ACV_PH.Text, ACV_P.Value, ACV_I.Value, ACV_PF.Value).ToString("########0.###")
                            eDAnswerT.Text = "AC Voltage (Volt) = "
                            Exit Sub
                        End If
                        eDKP.Text = dradaRioACVoltage(ACV_PH.Text, ACV_P.Value * 1000, ACV_I.Value, ACV_PF.Value).ToString("########0.###")
                        eDKP.Text = eDKP.Text / 1000
                        eDAnswerT.Text = "AC Voltage (kV) = "
                End Select
                '"--------------- Neutral Current    ----------
            Case "eDKPNeutralCurrent"
                ' This page has no inner navigator, so the outer navigator's selected page is
                ' checked.
                If InputValidityCheck(eDKNACDCPowerCalculator.SelectedPage) = False Then
                    eDAnswerT.Text = "#Input Error"
                    eDKP.Text = 0
                    Exit Sub
                End If
                eDAnswerT.Text = "Neutral Current (Amp) = "
                If PFT.Checked = False Then
                    'working with magnitute
                    NeutralA.Value = Math.Sqrt(RPhA.Value * RPhA.Value + YPhA.Value * YPhA.Value + BPhA.Value * BPhA.Value - RPhA.Value * YPhA.Value - YPhA.Value * BPhA.Value - RPhA.Value * BPhA.Value)
                    eDKP.Text = NeutralA.Value.ToString("########0.##")
                Else
                    'Working with complex numbers
                    RPhPFAngle.Value = Math.Acos(RPhPF.Value) * 180 / Math.PI + 0
                    YPhPFAngle.Value = Math.Acos(YPhPF.Value) * 180 / Math.PI + 120
                    BPhPFAngle.Value = Math.Acos(BPhPF.Value) * 180 / Math.PI - 120
                    'Real
                    NeutralA.Value = RPhA.Value * Math.Cos(RPhPFAngle.Value * Math.PI / 180) + YPhA.Value * Math.Cos(YPhPFAngle.Value * Math.PI / 180) + BPhA.Value * Math.Cos(BPhPFAngle.Value * Math.PI / 180)
                    'Img
                    NPF.Value = RPhA.Value * Math.Sin(RPhPFAngle.Value * Math.PI / 180) + YPhA.Value * Math.Sin(YPhPFAngle.Value * Math.PI / 180) + BPhA.Value * Math.Sin(BPhPFAngle.Value * Math.PI / 180)
                    'Polar
                    Dim eDNeutralReal As Double = NeutralA.Value
                    Dim eDNeutralImg As Double = NPF.Value
                    ' Atan of the ratio gives an angle between −90° and 90°, so the neutral PF
                    ' comes out between 0 and 1 whatever the quadrant. Example: R=20, Y=10, B=10,
                    ' all at PF 1, gives real 20−5−5=10 and imaginary 0+8.66−8.66=0. That is a
                    ' magnitude of 10 A at PF 1.
                    NPF.Value = Math.Cos(Math.Atan(eDNeutralImg / eDNeutralReal))
                    NeutralA.Value = Math.Sqrt(eDNeutralReal * eDNeutralReal + eDNeutralImg * eDNeutralImg)
                    eDKP.Text = "Magnitude: " & NeutralA.Value.ToString("#######0.##") & " PF:" & NPF.Value.ToString("#0.###")
                End If
                '"--------------- DC TR    ----------
            Case "eDKPDCTR"
                If InputValidityCheck(eDKNACDCPowerCalculator.SelectedPage) = False Then
                    eDAnswerT.Text = "#Input Error"
                    eDKP.Text = 0
                    Exit Sub
                End If
                eDAnswerT.Text = "Short Circuit Current (kA) = "
                ' Any unit text other than "kVA" has its value multiplied by 1000 before use.
                Dim eDKVAINPUT As Double = TR_KVA.Value
                If TR_KVA_Unit.Text = "kVA" Then
                    eDKVAINPUT = TR_KVA.Value
                Else
                    eDKVAINPUT = TR_KVA.Value * 1000
                End If
                If TR_V_Unit.Text = "kV" Then
                    ' Computes kVA / (sqrt(phases) × kV × impedance% / 100), which gives amps,
                    ' then divides by 1000 to get kA. The phase count is read from the combo text.
                    ' Example: 1000 kVA, 3 phases, 11 kV, 5% gives 1000 / (1.732 × 11 × 0.05) ≈
                    ' 1049.7 A, shown as 1.05.
                    eDKP.Text = ((eDKVAINPUT / (Math.Sqrt(TR_PH.Text) * TR_V.Value * (TR_IMP.Value / 100))) / 1000).ToString("#######0.##")
                Else
                    ' Volts are divided by 1000 so the same kVA/kV formula applies.
                    eDKP.Text = ((eDKVAINPUT / (Math.Sqrt(TR_PH.Text) * (TR_V.Value / 1000) * (TR_IMP.Value / 100))) / 1000).ToString("#######0.##")
                End If
                '"------------------ DC Power Calculator  ----------"
            Case "eDKPDCPower"
                Select Case eDKNDCPower.SelectedPage.Name
                    '"------------ DC Voltage    ------
                    Case "eDKPDCVoltageTT"
                        If InputValidityCheck(eDKNDCPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        ' Volts go straight to the helper and give watts. Any other unit text is
                        ' taken as kV: it is multiplied by 1000, and the watt result is divided by
                        ' 1000 to show kW.
                        If DCP_V_Unit.Text = "Volt" Then
                            eDKP.Text = dradaRioDCPower(DCP_V.Value, DCP_I.Value).ToString("########0.###")
                            eDAnswerT.Text = "DC Power (Watt) = "
                        Else
                            eDKP.Text = dradaRioDCPower(DCP_V.Value * 1000, DCP_I.Value).ToString("########0.###")
                            eDKP.Text = eDKP.Text / 1000
                            eDAnswerT.Text = "DC Power (KW) = "
                        End If
                        '"------------- DC Current
                    Case "eDKPDCCurrentT"
                        If InputValidityCheck(eDKNDCPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        eDAnswerT.Text = "DC Current (Amp) = "
                        If DCI_V_Unit.Text = "kV" And DCI_P_Unit.Text = "kW" Then
                            ' dradaRioDCCurrent is tagged "WATT" and given watts and volts, so kW
                            ' and kV are both multiplied by 1000.
                            eDKP.Text = dradaRioDCCurrent(DCI_P.Value * 1000, DCI_V.Value * 1000, "WATT").ToString("########0.###")
                            Exit Sub
                        End If
                        If DCI_V_Unit.Text = "Volt" And DCI_P_Unit.Text = "kW" Then
                            eDKP.Text = dradaRioDCCurrent(DCI_P.Value * 1000, DCI_V.Value, "WATT").ToString("########0.###")
                            Exit Sub
                        End If
                        If DCI_V_Unit.Text = "kV" And DCI_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioDCCurrent(DCI_P.Value, DCI_V.Value * 1000, "WATT").ToString("########0.###")
                            Exit Sub
                        End If
                        ' As on the AC current page, a unit pair not listed here leaves the value
                        ' at 0 under the label already set.
                        If DCI_V_Unit.Text = "Volt" And DCI_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioDCCurrent(DCI_P.Value, DCI_V.Value, "WATT").ToString("########0.###")
                            Exit Sub
                        End If

                        '"-----------Voltage-----------"
                    Case "eDKPDCVoltageT"
                        If InputValidityCheck(eDKNDCPower.SelectedPage) = False Then
                            eDAnswerT.Text = "#Input Error"
                            eDKP.Text = 0
                            Exit Sub
                        End If
                        ' This generic label is replaced in both branches below. It only remains
                        ' if the helper call fails.
                        eDAnswerT.Text = "DC Voltage = "
                        If DCV_P_Unit.Text = "Watt" Then
                            eDKP.Text = dradaRioDCVoltage(DCV_P.Value, DCV_I.Value).ToString("########0.###")
                            eDAnswerT.Text = "DC Voltage (Volt) = "
                        Else
                            ' Any power unit other than "Watt" is taken as kW. It is turned into
                            ' watts, and the volt result is divided by 1000 to show kV without
                            ' formatting again.
                            eDKP.Text = dradaRioDCVoltage(DCV_P.Value * 1000, DCV_I.Value).ToString("########0.###")
                            eDKP.Text = eDKP.Text / 1000
                            eDAnswerT.Text = "DC Voltage (kV) = "
                        End If
                End Select
        End Select
    End Sub
End Class
