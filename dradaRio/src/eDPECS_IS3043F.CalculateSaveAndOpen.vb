' Computes the required cross-section of a protective earthing conductor from short-circuit
' current, clearing time and a material factor, then picks a conductor count and size from the
' library table, and saves and reloads calculations keyed by design ID. ResultB_Click does the
' calculation, and committing a size in PECSizeTT re-runs it. eDSaveProjectParameters and
' eDOpenProjectParameters map the same controls to the same row columns in opposite directions;
' SaveB_Click and OpenB_Click call them. The calculation, save, retrieve and open steps all reuse
' the shared dradaRioRecordRow array, and TextExtra is set to "*" after a calculation and cleared
' after a save or open.
Partial Public Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' The saved tab stays disabled until a calculation finishes, so each early Exit Sub below
        ' leaves it off.
        SavedTabT.Enabled = False
        If Not eDInputValidityCheckF() Then Exit Sub
        If PECMaterialT.Text = "CU" Then
            ' Each material uses its own constant and temperature offset. For CU from 30 to 160,
            ' (394.5/264.5) = 1.4915, ln = 0.3998, sqrt = 0.6323, so K is about 142.6. Any other
            ' material text leaves K at its previous value.
            KFactorTT.Value = 225.6 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 234.5) / (InitialTemperatureT.Value + 234.5)))
        ElseIf PECMaterialT.Text = "STEEL" Then
            KFactorTT.Value = 78.18 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 202) / (InitialTemperatureT.Value + 202)))
        ElseIf PECMaterialT.Text = "AL" Then
            KFactorTT.Value = 148.1 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 228) / (InitialTemperatureT.Value + 228)))
        ElseIf PECMaterialT.Text = "Lead" Then
            KFactorTT.Value = 41.8 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 230) / (InitialTemperatureT.Value + 230)))
        End If
        ' The current is in kA and becomes A here. For 10 kA, 1 s and K = 142.6, the area is
        ' 10000/142.6 = 70.1. When the final temperature is at or below the initial one, K is 0 or
        ' NaN and this gives Infinity or NaN.
        PECAreaReqdTT.Value = ShortCircuitCurrentT.Value * 1000 * Math.Sqrt(Convert.ToDouble(ShortCircuitClearingTimeT.Text)) / KFactorTT.Value
        ' The corrosion allowance is a percentage added on top: 70.1 with 20 gives about 84.1.
        If eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then PECAreaReqdTT.Value = PECAreaReqdTT.Value * (1 + CorrosionAllowanceT.Value / 100)
        ' Unchecked means the earthing and phase materials are the same. The required area is
        ' then raised to at least the phase section up to 16, 16 up to 35, and half above 35.
        If eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If PhaseConductorCossSectionT.Value <= 16 Then
                If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value
            ElseIf PhaseConductorCossSectionT.Value > 16 And PhaseConductorCossSectionT.Value <= 35 Then
                If PECAreaReqdTT.Value < 16 Then PECAreaReqdTT.Value = 16
            ElseIf PhaseConductorCossSectionT.Value > 35 Then
                ' For example, a phase section of 95 raises the requirement to at least 47.5.
                If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value / 2 Then PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value / 2
            End If
        End If
        ' The current is in amperes per unit of the final required area; 10000/84.1 gives about
        ' 118.9.
        CurrentDensityTT.Value = ShortCircuitCurrentT.Value * 1000 / PECAreaReqdTT.Value
        ' In the unchecked state the size is searched for in the library. In the checked state the
        ' size chosen in PECSizeTT is used and only the count is derived.
        If eDAutoB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text & "'"
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The ascending sort makes the first row that passes at each count the smallest
            ' sufficient size.
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
            ' This NaN or Infinity check comes from the temperature cases noted above and guards
            ' only this search branch.
            If Double.IsNaN(PECAreaReqdTT.Value) OrElse Double.IsInfinity(PECAreaReqdTT.Value) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be More Than Initial Temperature", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The search starts from a single conductor.
            PECQtyTT.Value = 1
            ' Tries one conductor of each size, then two, and so on. The loop ends only when some
            ' non-null library area times the count is at least the requirement. For
            ' a requirement of 84.1 with sizes up to 70, two × 50 = 100 is chosen.
            Do
                For I As Integer = 0 To eDDataTableView.Count - 1
                    If Not IsDBNull(eDDataTableView(I)("Cross Section Area (sq mm)")) Then
                        ' An exact match is accepted, as the Ceiling in the manual branch also
                        ' accepts an exact match (100 /
                        ' 50 gives 2).
                        If PECAreaReqdTT.Value <= PECQtyTT.Value * eDDataTableView(I)("Cross Section Area (sq mm)") Then
                            PECAreaTT.Value = PECQtyTT.Value * eDDataTableView(I)("Cross Section Area (sq mm)")
                            PECSizeTT.Text = eDDataTableView(I)("Conductor size")
                            ' The jump skips the manual branch and goes straight to the completion
                            ' steps.
                            GoTo CALCULATED
                        End If
                    End If
                Next
                PECQtyTT.Value = PECQtyTT.Value + 1
            Loop
        Else
            ' A size must be selected in the list here. If no library row matches the size and
            ' shape, the count and area keep their previous values.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Size]='" & PECSizeTT.SelectedItem.ToString & "' AND [Conductor Shape]='" & PECShapeT.Text & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' The Ceiling rounds up to whole conductors: 84.1/50 = 1.682 gives 2, and the area
                ' is then 100.
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0)("Cross Section Area (sq mm)"))
                PECAreaTT.Value = PECQtyTT.Value * dradaRioRecordRow(0)("Cross Section Area (sq mm)")
            End If
        End If
CALCULATED:
        ' The asterisk marks a result that has not been saved; SaveB_Click and OpenB_Click clear
        ' it.
        TextExtra = "*"
        SavedTabT.Enabled = True
    End Sub

    Private Sub PECSizeTT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ' Committing a new size recalculates at once, so the count and area follow the chosen
        ' size.
        ResultB.PerformClick()
    End Sub
    ''' <summary>
    ''' Writes every input, every checkbox state (as its group heading) and every result into the
    ''' given row. eDOpenProjectParameters reads the same columns back.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        ' This flag later decides which saved rows eDProjectCalculationRetrieve lists.
        If ShortCircuitCurrentT.ButtonCustom.Visible Then eDRow("Is Neutral Current") = True Else eDRow("Is Neutral Current") = False
        eDRow("Operating Area") = OperatingAreaT.Text
        eDRow("Method Of Installation") = MethodOfInstallationT.Text
        eDRow("Earthing Material") = PECMaterialT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Type of Joint") = TypeofJointT.Text
        eDRow("Short Circuit Current") = ShortCircuitCurrentT.Value
        eDRow("Short Circuit Clearing Time") = ShortCircuitClearingTimeT.Value
        eDRow("Initial Temperature") = InitialTemperatureT.Value
        eDRow("Final Temperature") = FinalTemperatureT.Value
        eDRow("Shape Of Earth Electrode") = PECShapeT.Text
        ' Only the heading text is stored; on open, the checked state is rebuilt from it.
        eDRow("PEC Corrosion Protection Criteria") = CorrosionConditionG.ValuesPrimary.Heading
        eDRow("Corrosion Allowance") = CorrosionAllowanceT.Value
        eDRow("PEC Material Vs Phase Conductor Material") = PhaseConductorConditionG.ValuesPrimary.Heading
        eDRow("Phase Conductor Coss Section") = PhaseConductorCossSectionT.Value
        ' Both "Size" and "Resulting Size" take the same size text.
        eDRow("Size") = PECSizeTT.Text
        eDRow("Resulting K Factor") = KFactorTT.Value
        eDRow("Resulting Current Density") = CurrentDensityTT.Value
        eDRow("Resulting Cross Section Area Required") = PECAreaReqdTT.Value
        eDRow("Resulting No Of Earth Conductor") = PECQtyTT.Value
        eDRow("Resulting Size") = PECSizeTT.Text
        eDRow("Resulting Shape") = PECShapeT.Text
        eDRow("Resulting Cross Section Area") = PECAreaTT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Restores the form from a saved row. The column names must match those written by
    ''' eDSaveProjectParameters, and the non-null text columns are assigned directly.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        OperatingAreaT.Text = eDRow("Operating Area")
        MethodOfInstallationT.Text = eDRow("Method Of Installation")
        PECMaterialT.Text = eDRow("Earthing Material")
        InsulatingMaterialT.Text = eDRow("Insulating Material")
        TypeofJointT.Text = eDRow("Type of Joint")
        ShortCircuitCurrentT.Value = eDRow("Short Circuit Current")
        ShortCircuitClearingTimeT.Value = eDRow("Short Circuit Clearing Time")
        ' This runs after the material, insulation and joint fields are loaded and before the two
        ' temperatures are assigned, so the temperatures are set against whatever state it leaves.
        eDInitialFinalTemperatureLimits()
        InitialTemperatureT.Value = eDRow("Initial Temperature")
        FinalTemperatureT.Value = eDRow("Final Temperature")
        PECShapeT.Text = eDRow("Shape Of Earth Electrode")
        CorrosionConditionG.ValuesPrimary.Heading = eDRow("PEC Corrosion Protection Criteria")
        ' The exact heading string decides the state; any other text restores the unchecked state
        ' with its icon.
        If eDRow("PEC Corrosion Protection Criteria") = "PEC Not Protected Against Corrosion" Then
            eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        Else
            eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        End If
        CorrosionAllowanceT.Value = eDRow("Corrosion Allowance")
        PhaseConductorConditionG.ValuesPrimary.Heading = eDRow("PEC Material Vs Phase Conductor Material")
        ' As with corrosion, only this exact heading text restores the checked state.
        If eDRow("PEC Material Vs Phase Conductor Material") = "PEC Material ≠ Phase Material" Then
            eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        Else
            eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        End If

        PhaseConductorCossSectionT.Value = eDRow("Phase Conductor Coss Section")
        KFactorTT.Value = eDRow("Resulting K Factor")
        CurrentDensityTT.Value = eDRow("Resulting Current Density")
        PECAreaReqdTT.Value = eDRow("Resulting Cross Section Area Required")
        PECQtyTT.Value = eDRow("Resulting No Of Earth Conductor")
        ' The stored result size and shape are shown as watermarks, while the actual size text
        ' comes from the "Size" column below.
        PECSizeTT.WatermarkText = eDRow("Resulting Size")
        PECShapeT.WatermarkText = eDRow("Resulting Shape")
        PECAreaTT.Value = eDRow("Resulting Cross Section Area")
        PECSizeTT.Text = eDRow("Size")
        ' A null remark clears the remarks box.
        If IsDBNull(eDRow("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow("Remarks")
    End Sub
    ''' <summary>
    ''' Lists saved calculations whose neutral-current flag matches the form's current mode,
    ''' numbering the row headers from 1 and showing only the project identity columns.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        ' Clearing first keeps row indexes aligned with dradaRioRecordRow.
        SavedDataGridT.Rows.Clear()
        If ShortCircuitCurrentT.ButtonCustom.Visible Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='True'")
        Else
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='False'")
        End If

        For I As Integer = 0 To dradaRioRecordRow.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(I).HeaderCell.Value = Convert.ToString(I + 1)
            SavedDataGridT.Rows(I).Height = 20
            SavedDataGridT.Rows(I).Cells("ProjectName").Value = dradaRioRecordRow(I)("Project Name")
            SavedDataGridT.Rows(I).Cells("DesignID").Value = dradaRioRecordRow(I)("Design ID")
            SavedDataGridT.Rows(I).Cells("RevisionNo").Value = dradaRioRecordRow(I)("Revision No")
            SavedDataGridT.Rows(I).Cells("RevisionDate").Value = dradaRioRecordRow(I)("Revision Date")
        Next I
    End Sub

    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        ' The project detail fields must pass validation before anything is written.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, RevisionDateT, EquipmentIDT) Then Exit Sub
        ' Upper-casing gives design IDs one form, so the duplicate lookup and later opens match.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the ID stays valid inside the Select filter string.
        If dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On overwrite, the existing row is reused and all of its columns are rewritten.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else : Exit Sub
            End If
        Else
            ' Adds an empty new row and wraps it in an array, so the save call below can use index
            ' 0 in both cases.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Rows.Add}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' The result now matches the stored row, so the unsaved mark is cleared.
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The grid is refreshed so a new design ID appears right away.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' Only a selected grid row may be opened; the ID itself is then read from the current row.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Appending "" turns a null cell into an empty string before quotes are doubled for the
        ' filter.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Switches to the first tab so the loaded inputs and results are in view.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub
End Class
