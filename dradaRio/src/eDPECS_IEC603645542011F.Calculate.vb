' Checks the inputs of a protective-earth-conductor sizing form, then computes the conductor's
' factor, required area, current density, size and quantity from them. A click on ResultB first
' runs eDInputValidityCheckF, which rejects empty fields and temperatures outside limits. Those
' limits depend on the operating area, the installation method and a material, and the calculation
' goes on only when the check returns True. Results are written straight into the form's output
' controls. In automatic mode the size comes from the shared eDDataTableView built over the "ES
' Earthing Data" table of dradaRioLibraryDataSet; in manual mode it is the size picked in
' PECSizeTT. Committing a new pick in PECSizeTT clicks ResultB again, so every manual choice
' recomputes the whole chain.
Partial Public Class eDPECS_IEC603645542011F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Returns True only when no applicable check fails. The first failing check shows its message
    ''' through dradaRioTaskDLG and returns False at once, so the user sees one problem per click.
    ''' Every range comparison is strict, so a value equal to a limit passes: a final temperature of
    ''' exactly 200 in a hazardous area, or an initial temperature of exactly 40, is accepted.
    ''' Initial and final temperatures are not compared with each other here; that case shows up
    ''' later in ResultB_Click.
    ''' </summary>
    Private Function eDInputValidityCheckF() As Boolean
        '*>Initial Condition Define
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                     New Control() {ShortCircuitCurrentT, InitialTemperatureT, FinalTemperatureT, _
                                                    CorrosionAllowanceT}) = False Then : Return False
        Else
            ' A hazardous area uses one fixed pair of limits, at least 40 and at most 200,
            ' whatever the installation method or materials are. It also skips every
            ' method-specific block in the Else branch.
            If OperatingAreaT.Text = "Hazardous" Then
                ' The final limit is tested before the initial one here, so with final 250 and
                ' initial 30 only the final-temperature message is shown.
                If FinalTemperatureT.Value > 200 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 200 Deg Cen", _
                                                                      MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                      "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                      "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                      False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                    Return False
                ElseIf InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                       MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                       "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                       "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                       False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                    ' Falling out of this If without a Return leads to Return True at the end of
                    ' the method.
                    Return False
                End If
            Else
                '*>Method of Installation = Bare Conductor With No Risk of Fire
                '*>PEC Material = AL
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" Then
                    ' Outside hazardous areas each rule is a pair of blocks keyed on the
                    ' installation method text. For bare conductors with no fire risk the second
                    ' key is the PEC material. Texts are compared whole, and any combination not
                    ' named in these blocks gets no temperature range check at all.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                ' This block repeats the condition above, split so the initial check always runs
                ' first. For aluminium with initial 30 and final 400, only the initial-temperature
                ' message appears.
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" Then
                    ' For aluminium bare conductors the upper limit is 325, so 325 passes and 326
                    ' fails.
                    If FinalTemperatureT.Value > 325 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 325 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Bare Conductor With No Risk of Fire
                '*>PEC Material = CU
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" Then
                    ' Copper bare conductors share the lower limit of 40 with the other
                    ' bare-conductor materials but get a higher upper limit in the next block.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" Then
                    ' A final of 395 passes for copper. The same value would fail the aluminium
                    ' block above, but that block applies only when PECMaterialT reads "AL".
                    If FinalTemperatureT.Value > 395 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 395 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Bare Conductor With No Risk of Fire
                '*>PEC Material = Steel
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" Then
                    ' "STEEL" is matched in the same form that ResultB_Click uses to choose the
                    ' steel factor.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" Then
                    ' Steel has the widest bare-conductor range, from 40 up to 500.
                    If FinalTemperatureT.Value > 500 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 500 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Bare Conductor Touching other Insulated Cables
                '*>Insulating Material --> PVC
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' From here the second key is InsulatingMaterialT instead of PECMaterialT, so
                    ' for these methods the PEC material plays no part in the limits.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' PVC caps the final temperature at 160 for this method, lower than any
                    ' bare-conductor material allows.
                    If FinalTemperatureT.Value > 160 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Bare Conductor Touching other Insulated Cables
                '*>Insulating Material --> Butyl-Rubber
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    ' The text "Butyl Rubber" is matched with a space, so any other spelling in
                    ' InsulatingMaterialT skips both butyl-rubber blocks for this method.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    ' For butyl rubber the upper limit is 220, so 220 passes and 221 fails.
                    If FinalTemperatureT.Value > 220 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Bare Conductor Touching other Insulated Cables
                '*>Insulating Material --> XLPE/EPR
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    ' XLPE/EPR allows the highest final temperature of the insulated cases, 250.
                    If FinalTemperatureT.Value > 250 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Insulated Protective Conductor not Incorporated in Cables
                '*>Insulating Material --> PVC
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' Insulated conductors that are not part of cables use the same lower limit of
                    ' 40. Their upper limits per insulation (160, 220, 250) also match those of
                    ' the touching-bare-conductor method above.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' With PVC a final of 161 fails here, exactly as for the bare conductor
                    ' touching insulated cables.
                    If FinalTemperatureT.Value > 160 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Insulated Protective Conductor not Incorporated in Cables
                '*>Insulating Material --> Butyl-Rubber
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    ' Butyl rubber gets the same 40 lower limit for this method; only the
                    ' multicore method below raises it.
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    If FinalTemperatureT.Value > 220 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Insulated Protective Conductor not Incorporated in Cables
                '*>Insulating Material --> XLPE/EPR
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    If InitialTemperatureT.Value < 40 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    ' The XLPE/EPR cap of 250 is shared by all three insulated methods.
                    If FinalTemperatureT.Value > 250 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Protective Conductor as a Core in Multicore Cables
                '*>Insulating Material --> PVC
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' Cores in multicore cables are the only method whose lower limit depends on
                    ' the insulation: 70 for PVC, 85 for butyl rubber and 90 for XLPE/EPR. An
                    ' initial 60 that passes for other methods fails here.
                    If InitialTemperatureT.Value < 70 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 70 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" Then
                    ' The PVC upper limit stays at 160, so for a multicore PVC core the accepted
                    ' initial range is 70 to 160.
                    If FinalTemperatureT.Value > 160 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", _
                                                                         MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                         "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                         "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                         False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Protective Conductor as a Core in Multicore Cables
                '*>Insulating Material --> Butyl-Rubber
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    ' With butyl rubber an initial temperature of 80 fails here, although the same
                    ' value would pass for PVC.
                    If InitialTemperatureT.Value < 85 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 85 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" Then
                    If FinalTemperatureT.Value > 220 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                '*>Method of Installation = Protective Conductor as a Core in Multicore Cables
                '*>Insulating Material --> XLPE/EPR
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    ' XLPE/EPR has the highest lower limit, 90, so an initial 89.9 fails.
                    If InitialTemperatureT.Value < 90 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 90 Deg Cen", _
                                                                           MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                           "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                           "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                           False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
                If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" Then
                    ' The upper limits for multicore cores match those of the other two insulated
                    ' methods.
                    If FinalTemperatureT.Value > 250 Then : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", _
                                                                          MessageBoxIcon.Asterisk, "Ok", "NoYes", _
                                                                          "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                          "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                          False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                        Return False
                    End If
                End If
            End If
            ' Reached when the null check passed and no range check returned False, including
            ' combinations that matched no block.
            Return True
        End If
    End Function

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' SavedTabT stays disabled on every early Exit Sub. It is enabled again only when the
        ' method runs to its end.
        SavedTabT.Enabled = False
        '*>Input Validity Check
        If eDInputValidityCheckF() = False Then : Exit Sub : End If
        '*>Calculating K Factor as per Material
        'CU
        If PECMaterialT.Text = "CU" Then
            ' Each material uses its own coefficient and temperature offset in k = c × √ln((final
            ' + offset) / (initial + offset)). For copper with initial 70 and final 160: 394.5 /
            ' 304.5 = 1.2956, ln = 0.2589, √ = 0.5089, so k ≈ 115. When final is below initial the
            ' logarithm is negative and the square root is NaN; when they are equal, k is 0. If
            ' PECMaterialT matches none of the three texts, KFactorTT keeps its previous value.
            KFactorTT.Value = 226 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 234.5) / (InitialTemperatureT.Value + 234.5)))
        ElseIf PECMaterialT.Text = "STEEL" Then
            'STEEL
            KFactorTT.Value = 78 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 202) / (InitialTemperatureT.Value + 202)))
        ElseIf PECMaterialT.Text = "AL" Then
            'Aluminum
            KFactorTT.Value = 148 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 228) / (InitialTemperatureT.Value + 228)))
        End If
        '*>Calculation of PEC Area Required
        PECAreaReqdTT.Value = ((ShortCircuitCurrentT.Value * 1000 * Math.Sqrt(Convert.ToDouble(ShortCircuitClearingTimeT.Text))) / KFactorTT.Value)
        '*>Including the Corrosion Allowance
        PECAreaReqdTT.Value = PECAreaReqdTT.Value * (1 + ((CorrosionAllowanceT.Value) / 100))
        '*>Sizing of PEC
        If PhaseConductorCossSectionT.Value <= 16 Then
            ' The minimum area depends on the phase conductor size. Up to and including 16 mm²,
            ' the PEC area must be at least the phase size, so a required 6 with a phase of 10
            ' becomes 10. A larger required area is kept as it is.
            If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then : PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value : End If
        ElseIf (PhaseConductorCossSectionT.Value > 16 And PhaseConductorCossSectionT.Value <= 35) Then
            ' Between 16 and 35 mm² the floor is a flat 16, so a required 12 with a phase of 25
            ' becomes 16. A phase of exactly 16 belongs to the branch above, and exactly 35
            ' belongs here.
            If PECAreaReqdTT.Value < 16 Then : PECAreaReqdTT.Value = 16 : End If
        ElseIf PhaseConductorCossSectionT.Value > 35 Then
            ' Above 35 mm² the floor is half the phase size: with a phase of 120 the floor is 60,
            ' and the 67.64 from the example stays. The current density on the next lines uses
            ' this floored area, giving 10000 / 67.64 ≈ 147.8 A/mm².
            If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value / 2 Then : PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value / 2 : End If
        End If
        '*>Calculation of Current Density
        CurrentDensityTT.Value = (ShortCircuitCurrentT.Value * 1000) / PECAreaReqdTT.Value
        '*>Code to take over automatically
        If eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            ' Automatic mode picks the size itself. The view is held in the class field
            ' eDDataTableView and rebuilt on each click, so a filter and sort from an earlier run
            ' do not carry over.
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            ' Doubling single quotes keeps a shape name that contains an apostrophe from ending
            ' the string literal in the filter expression early.
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text.Replace("'", "''") & "'"
            ' With no rows for this shape, the factor, required area and current density computed
            ' above stay on screen. Size, quantity and total area are not updated.
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", _
                                         "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            ' Sorting ascending by area means the first row that fits in the scan below is the
            ' smallest size for the current quantity.
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
            ' Catches the NaN or infinite area that a bad temperature pair produces. Final below
            ' initial makes the factor NaN, and final equal to initial makes it 0, so the division
            ' gives Infinity, or NaN with zero current. Without this check every comparison in the
            ' loop would be False and the quantity would climb without end. Only automatic mode
            ' runs this check.
            If Double.IsNaN(PECAreaReqdTT.Value) OrElse Double.IsInfinity(PECAreaReqdTT.Value) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be More Than Initial Temperature", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", _
                                         "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
            ' The quantity control itself serves as the loop counter, so the value it holds at
            ' exit is the chosen number of conductors.
            PECQtyTT.Value = 1
            ' Sizes are tried smallest first with one conductor; if no single size reaches the
            ' required area, the quantity goes up by one and the whole list is scanned
            ' again. With areas 50, 70 and 95 and 95.65 required, one conductor fails every row,
            ' and two conductors of 50 give 100, so 50 with quantity 2 is chosen.
            Do
                ' The flag is reset on every pass, so it reflects only the rows scanned with the
                ' current quantity.
                Dim eDAreaFound As Boolean = False
                For i = 0 To eDDataTableView.Count - 1
                    ' Rows with a null area are skipped and never count toward eDAreaFound.
                    If IsDBNull(eDDataTableView(i)("Cross Section Area (sq mm)")) = False Then
                        ' The flag only records that some row has a positive area. Because the
                        ' quantity grows by one each pass, such a row must fit sooner or later,
                        ' and that is what lets the Do loop end.
                        If eDDataTableView(i)("Cross Section Area (sq mm)") > 0 Then eDAreaFound = True
                        ' A size whose area exactly equals the required area is accepted, as in
                        ' manual mode.
                        If PECAreaReqdTT.Value <= PECQtyTT.Value * eDDataTableView(i)("Cross Section Area (sq mm)") Then
                            ' The reported area is the combined area of all conductors, not the
                            ' area of a single one.
                            PECAreaTT.Value = PECQtyTT.Value * eDDataTableView(i)("Cross Section Area (sq mm)")
                            'Size
                            PECSizeTT.Text = eDDataTableView(i)("Conductor size")
                            ' Exit Do leaves both the For and the Do at once, so the increment
                            ' below is skipped and the current quantity stands.
                            Exit Do
                        End If
                    End If
                Next
                ' If every area is null, zero or negative, no quantity could ever fit. The loop
                ' ends here with a message instead of repeating.
                If eDAreaFound = False Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", _
                                             "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Asterisk)
                    Exit Sub
                End If
                ' Reached only when no row fitted at this quantity. The whole sorted list is then
                ' tried again with one more conductor.
                PECQtyTT.Value = PECQtyTT.Value + 1
            Loop
        Else
            ' Manual mode uses the size the user picked. The matching rows land in the shared
            ' dradaRioRecordRow, and quotes in the size text are doubled for the Select
            ' expression.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor size]='" & PECSizeTT.SelectedItem.ToString.Replace("'", "''") & "'")
            ' When no row matches, quantity and total area keep their earlier values, while the
            ' required area and density above are already updated.
            If dradaRioRecordRow.Count > 0 Then
                ' In manual mode the quantity is the required area divided by the chosen size,
                ' rounded up. For example, 95.65 / 70 = 1.37 gives 2 conductors and a total of 140
                ' mm². An exact fit gives quantity 1, as in automatic mode.
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0)("Cross Section Area (sq mm)"))
                ' The total area is quantity times the unit area, so 2 conductors of 70 give 140.
                PECAreaTT.Value = (CDbl(PECQtyTT.Value * dradaRioRecordRow(0)("Cross Section Area (sq mm)")))
            End If
        End If

        ' Set only when a calculation reaches its end; every early exit leaves the caption's extra
        ' text as it was.
        Me.TextExtra = "*"
        ' Re-enabled only here, after all outputs are written.
        SavedTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires when the user commits a choice, not when code changes the
    ''' selection. So the PECSizeTT.Text assignment in automatic mode does not start the calculation
    ''' again.
    ''' </summary>
    Private Sub PECSizeTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ' The click reruns the whole of ResultB_Click with the current inputs, validation
        ' included, so an input that fails validation also stops the new size from being applied.
        ResultB.PerformClick()
    End Sub
End Class
