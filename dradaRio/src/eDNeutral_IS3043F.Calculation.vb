' Sizes a protective earth conductor from a fault current and clearing time on a Krypton form.
' Clicking ResultB first runs eDInputValidityCheckF, which rejects empty inputs and temperatures
' outside the limits for the chosen area, installation method and material. Only after that does
' the handler derive the k factor, the required area and the current density. The required area is
' then matched against the "ES Earthing Data" table in dradaRioLibraryDataSet, either by searching
' the sizes of the chosen shape or by counting how many of the chosen size are needed. Committing
' a new size in PECSizeTT reruns the same handler, and SavedTabT stays disabled from the start of
' a run until that run completes.
Imports System.Math
Imports System.Windows.Forms
Partial Public Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Applies the temperature limits for the chosen area, installation method and material. The
    ''' first violated limit stops the calculation. Combinations not listed here pass without any
    ''' limit check.
    ''' </summary>
    Private Function eDInputValidityCheckF() As Boolean
        ' The four controls are handed to the shared helper, and a False result ends validation
        ' before any of the temperature rules below are looked at.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", ShortCircuitCurrentT, ShortCircuitClearingTimeT, InitialTemperatureT, FinalTemperatureT) = False Then
            Return False
        End If
        ' A corrosion allowance of zero or less is rejected only while corrosion protection is
        ' checked. With protection unchecked, the allowance is ignored both here and in
        ' ResultB_Click.
        If eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked And CorrosionAllowanceT.Value <= 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter Corrosion Allowance", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
        ' Equal temperatures are rejected as well, because the k factor takes the log of their
        ' offset ratio. At equality that is ln(1) = 0, which gives k = 0 and a division by zero in
        ' the area. A final temperature below the initial one would put a negative number under
        ' the square root.
        If FinalTemperatureT.Value <= InitialTemperatureT.Value Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be More Than Initial Temperature", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
        ' Both hazardous areas share one range whatever the method or material. Only values
        ' strictly beyond it fail, so an initial temperature of exactly 40 and a final of exactly
        ' 200 both pass.
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
            If FinalTemperatureT.Value > 200 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 200 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
        Else
            ' Outside hazardous areas the limits depend on the installation method text. For bare
            ' conductors with no fire risk they also depend on the conductor material: for
            ' example, CU with a final temperature of 395 passes and 396 fails. No pair is listed
            ' for Lead, so lead bare conductors get no temperature check here.
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" And FinalTemperatureT.Value > 325 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 325 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" And FinalTemperatureT.Value > 395 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 395 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" And FinalTemperatureT.Value > 500 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 500 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            ' For this method the limits follow the insulating material rather than the conductor
            ' material. The ceiling is 160 for PVC, 220 for Butyl Rubber and 250 for XLPE/EPR,
            ' each with a floor of 40.
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False

            ' These are the same floors and ceilings as the touching-cables block above, keyed on
            ' this method text instead.
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 40 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False

            ' A core inside a multicore cable keeps the same ceilings but raises the floor with
            ' the insulation: 70 for PVC, 85 for Butyl Rubber and 90 for XLPE/EPR. So PVC with an
            ' initial temperature of 60 fails here, although it would pass as a separate
            ' conductor.
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 70 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 70 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 85 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 85 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 90 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 90 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
            If MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information) : Return False
        End If
        ' Reached when no rule fired, which includes any method or material text not matched
        ' above.
        Return True
    End Function

    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' Disabled before validation, so a rejected or aborted run leaves it disabled; it is
        ' re-enabled only at the end of a completed calculation.
        SavedTabT.Enabled = False
        If eDInputValidityCheckF() = False Then Exit Sub
        ' k = C * sqrt(ln((final + B) / (initial + B))), with a constant C and offset B for each
        ' material. For CU with initial 70 and final 160: 394.5 / 304.5 = 1.2956, ln = 0.2589,
        ' sqrt = 0.5088, so k = 225.6 * 0.5088 ≈ 114.8. Any other material text leaves KFactorTT
        ' at the value it held before.
        If PECMaterialT.Text = "CU" Then
            KFactorTT.Value = 225.6 * Sqrt(Log((FinalTemperatureT.Value + 234.5) / (InitialTemperatureT.Value + 234.5)))
        ElseIf PECMaterialT.Text = "STEEL" Then
            KFactorTT.Value = 78.18 * Sqrt(Log((FinalTemperatureT.Value + 202) / (InitialTemperatureT.Value + 202)))
        ElseIf PECMaterialT.Text = "AL" Then
            KFactorTT.Value = 148.1 * Sqrt(Log((FinalTemperatureT.Value + 228) / (InitialTemperatureT.Value + 228)))
        ElseIf PECMaterialT.Text = "Lead" Then
            KFactorTT.Value = 41.8 * Sqrt(Log((FinalTemperatureT.Value + 230) / (InitialTemperatureT.Value + 230)))
        End If

        PECAreaReqdTT.Value = ShortCircuitCurrentT.Value * 1000 * Sqrt(Convert.ToDouble(ShortCircuitClearingTimeT.Text)) / KFactorTT.Value

        ' The corrosion allowance is a percentage added on top: 87.1 with an allowance of 10
        ' becomes 87.1 * 1.10 ≈ 95.8. It is applied before the phase-conductor floor, so that
        ' floor is never inflated by it.
        If eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then PECAreaReqdTT.Value = PECAreaReqdTT.Value * (1 + CorrosionAllowanceT.Value / 100)

        ' With eDPhaseConductorB unchecked, the required area is raised to at least the phase
        ' conductor cross section. All three bands (up to 16, above 16 up to 35, above 35) apply
        ' the same floor. For example, 95.8 against a phase section of 120 becomes 120 in any
        ' band.
        If eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If PhaseConductorCossSectionT.Value <= 16 Then
                If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value
            ElseIf PhaseConductorCossSectionT.Value > 16 And PhaseConductorCossSectionT.Value <= 35 Then
                If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value
            ElseIf PhaseConductorCossSectionT.Value > 35 Then
                If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value
            End If
        End If

        ' The density uses the area after the corrosion allowance and the phase floor, not the raw
        ' thermal area. With current 10 and area 120 it is 10000 / 120 ≈ 83.3.
        CurrentDensityTT.Value = ShortCircuitCurrentT.Value * 1000 / PECAreaReqdTT.Value

        ' With eDAutoB unchecked the code searches the library for a size; with it checked it
        ' keeps the size already chosen in PECSizeTT and only works out the count.
        If eDAutoB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            ' Single quotes in the shape are doubled so that the name stays one string literal
            ' inside the filter expression.
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text.Replace("'", "''") & "'"
            ' If the shape has no rows, the run ends here: SavedTabT stays disabled, and
            ' KFactorTT, PECAreaReqdTT and CurrentDensityTT keep the values just computed.
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            Else
                ' Sorting ascending makes the first match in each pass the smallest size that
                ' works for the current count.
                eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
                PECQtyTT.Value = 1
                ' Each pass tries every size at the current count and stops at the first one whose
                ' count times area is strictly greater than the required area. If none qualifies,
                ' the count grows by one and the scan restarts. Example with sizes 50 and 70 and a
                ' requirement of 95.8: count 1 fails for both sizes, so count 2 picks 50 for a
                ' total of 100.
                Do
                    For i = 0 To eDDataTableView.Count - 1
                        ' Rows with no area are skipped, so they can never be picked.
                        If IsDBNull(eDDataTableView(i).Item("Cross Section Area (sq mm)")) = False Then
                            ' An exact match does not qualify: a size of exactly 95.8 would be
                            ' passed over for the next larger one.
                            If PECAreaReqdTT.Value < (PECQtyTT.Value * eDDataTableView(i).Item("Cross Section Area (sq mm)")) Then
                                PECAreaTT.Value = PECQtyTT.Value * eDDataTableView(i).Item("Cross Section Area (sq mm)")
                                ' Setting Text in code does not raise SelectionChangeCommitted,
                                ' which fires only on a user selection, so this line does not
                                ' start ResultB again.
                                PECSizeTT.Text = eDDataTableView(i).Item("Conductor size")
                                Exit Do
                            End If
                        Else
                            Continue For
                        End If
                    Next
                    PECQtyTT.Value = PECQtyTT.Value + 1
                Loop
            End If
        Else
            ' Looks up the row for the selected size and the current shape, with quotes doubled as
            ' in the filter above. If nothing matches, PECQtyTT and PECAreaTT keep their old
            ' values, but the run still completes.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Size]='" & PECSizeTT.SelectedItem.ToString.Replace("'", "''") & "' AND [Conductor Shape]='" & PECShapeT.Text.Replace("'", "''") & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' The count is rounded up so the total reaches the requirement: 95.8 / 35 = 2.74
                ' gives 3 conductors and 105 in total. Unlike the search above, an exact multiple
                ' is accepted here.
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0).Item("Cross Section Area (sq mm)"))
                PECAreaTT.Value = PECQtyTT.Value * dradaRioRecordRow(0).Item("Cross Section Area (sq mm)")
            End If
        End If

        ' Both this step and the next run only after a completed calculation; the asterisk goes
        ' into the Krypton form's extra caption text.
        Me.TextExtra = "*"
        SavedTabT.Enabled = True
    End Sub

    Private Sub PECSizeTT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ' Recomputes as soon as the user commits a different size. Going through the button means
        ' the same validation and the same disabling of SavedTabT apply.
        ResultB.PerformClick()
    End Sub
End Class
