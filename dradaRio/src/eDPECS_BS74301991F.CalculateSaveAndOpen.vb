' Sizes a protective earthing conductor from fault current, clearing time, temperature limits,
' material and corrosion allowance, then picks a library conductor size and count, either
' automatically or for the size the user chose. A separate handler works out grounding-grid
' resistance from worksheet cells. Results live in form controls; eDSaveProjectParameters copies
' them into a project-tools row keyed by Design ID, and eDOpenProjectParameters copies them back.
' TextExtra becomes "*" after a calculation and is cleared on save or open, while SavedTabT stays
' disabled from the start of a calculation until it completes.
Partial Public Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Earthing Conductor Sizing Calculation"
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' Disabled first so that any early Exit Sub below leaves the saved tab unavailable until a
        ' calculation runs to the end.
        SavedTabT.Enabled = False
        If eDInputValidityCheckF() = False Then
            Exit Sub
        End If
        ' The K factor depends on the material's constants. Example for CU with 30 and 160
        ' degrees: ln(394.5/264.5) = 0.3998, square root 0.6323, times 226 gives K of about 142.9.
        ' Any other material text leaves K at its previous value.
        If PECMaterialT.Text = "CU" Then
            KFactorTT.Value = 226 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 234.5) / (InitialTemperatureT.Value + 234.5)))
        ElseIf PECMaterialT.Text = "STEEL" Then
            KFactorTT.Value = 78 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 202) / (InitialTemperatureT.Value + 202)))
        ElseIf PECMaterialT.Text = "AL" Then
            KFactorTT.Value = 148 * Math.Sqrt(Math.Log((FinalTemperatureT.Value + 228) / (InitialTemperatureT.Value + 228)))
        End If
        ' The current is multiplied by 1000, so it is taken in kA and converted to A. The clearing
        ' time is parsed from text. Example: 10 kA for 1 s with K 142.9 gives 10000 * 1 / 142.9 =
        ' about 70 mm².
        PECAreaReqdTT.Value = (ShortCircuitCurrentT.Value * 1000 * Math.Sqrt(Convert.ToDouble(ShortCircuitClearingTimeT.Text))) / KFactorTT.Value
        ' The corrosion allowance is a percentage added on top, so 70 mm² with 10 becomes 77 mm².
        PECAreaReqdTT.Value = PECAreaReqdTT.Value * (1 + CorrosionAllowanceT.Value / 100)
        'Check With a Conductor That Though Extra, Protection Can Be Provided
        If PhaseConductorCossSectionT.Value <= 16 Then
            If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value Then
                PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value
            End If
        ElseIf PhaseConductorCossSectionT.Value > 16 And PhaseConductorCossSectionT.Value <= 35 Then
            If PECAreaReqdTT.Value < 16 Then
                PECAreaReqdTT.Value = 16
            End If
        ElseIf PhaseConductorCossSectionT.Value > 35 Then
            If PECAreaReqdTT.Value < PhaseConductorCossSectionT.Value / 2 Then
                PECAreaReqdTT.Value = PhaseConductorCossSectionT.Value / 2
            End If
        End If
        ' Current density uses the area after the floor is applied, in A per mm².
        CurrentDensityTT.Value = ShortCircuitCurrentT.Value * 1000 / PECAreaReqdTT.Value
        'Check For Auto Selection Check Box To Automatically Find A Suitable PEC Size
        If eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            ' Only rows whose shape matches the chosen shape are candidates.
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text & "'"
            'Check If Conductor Size Is Available In Library
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            'Sort The Conductor Shape Selected As Per Increasing Cross Section 
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
            ' When final does not exceed initial, the log is zero or negative, so K becomes 0 or
            ' NaN and the area becomes infinite or NaN. The search below is skipped in that case.
            If Double.IsNaN(PECAreaReqdTT.Value) OrElse Double.IsInfinity(PECAreaReqdTT.Value) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be More Than Initial Temperature", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The search starts with one conductor. Each pass scans sizes in ascending area and
            ' takes the first one that covers the required area at the current count. If none
            ' does, the count goes up by one. Example: sizes 25 and 50 with 120 required fail at
            ' counts 1 and 2, and at count 3 the 50 mm² size gives 150.
            PECQtyTT.Value = 1
            Do
                For I = 0 To eDDataTableView.Count - 1
                    ' Rows with no area are skipped, so they can never be chosen.
                    If Not IsDBNull(eDDataTableView.Item(I).Item("Cross Section Area (sq mm)")) Then
                        ' A size exactly equal to the required area is accepted, as in manual
                        ' mode. With 70 mm² required, a 70 mm² size is taken.
                        If PECAreaReqdTT.Value <= PECQtyTT.Value * eDDataTableView.Item(I).Item("Cross Section Area (sq mm)") Then
                            PECAreaTT.Value = PECQtyTT.Value * eDDataTableView.Item(I).Item("Cross Section Area (sq mm)")
                            PECSizeTT.Text = eDDataTableView.Item(I).Item("Conductor size")
                            Exit Do
                        End If
                    End If
                Next
                PECQtyTT.Value = PECQtyTT.Value + 1
            Loop
        Else 'Auto Selection Check Box Not Checked
            ' Manual mode uses the size picked in the combo box. If no library row matches, count
            ' and area keep their old values.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor size]='" & PECSizeTT.SelectedItem.ToString & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' Rounds up to whole conductors. For 77 mm² required with a 50 mm² size, 1.54
                ' becomes 2, giving 100 mm².
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0).Item("Cross Section Area (sq mm)"))
                PECAreaTT.Value = PECQtyTT.Value * dradaRioRecordRow(0).Item("Cross Section Area (sq mm)")
            End If
        End If
        TextExtra = "*"
        SavedTabT.Enabled = True
    End Sub

    Private Sub PECSizeTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ' Committing a new size reruns the whole calculation, so count and area follow the
        ' selection at once.
        ResultB.PerformClick()
    End Sub

#End Region
#Region "Grounding Resistance Determination Calculation"
    Private Sub CalculateB_Click(sender As Object, e As EventArgs) Handles CalculateB.Click
        Dim eDGridPEARTB, eDGridn, eDGridAlpha, eDGridL, eDGridd, eDGridAh, eDGridRPEC As Double
        ' Inputs are read from fixed cells C9 to C13; results go to C15 and C16, which are zeroed
        ' first.
        eDGridPEARTB = CType(eDWorkSheet.Cells("C9").Data, Double)
        eDGridn = CType(eDWorkSheet.Cells("C10").Data, Double)
        eDGridL = CType(eDWorkSheet.Cells("C11").Data, Double)
        eDGridd = CType(eDWorkSheet.Cells("C12").Data, Double)
        eDGridAh = CType(eDWorkSheet.Cells("C13").Data, Double)
        eDGridAlpha = 0
        eDWorkSheet.Cells("C15").Data = 0
        eDWorkSheet.Cells("C16").Data = 0
        ' A fractional count is rounded up, so 3.2 is treated as 4.
        eDGridn = Math.Ceiling(eDGridn)
        ' Alpha is twice the sum of 1/2 up to 1/n. For n = 4 that is 2 * (0.5 + 0.333 + 0.25),
        ' about 2.167. For n below 2 it stays 0.
        If eDGridn >= 2 Then
            For I As Double = 2 To eDGridn
                eDGridAlpha = eDGridAlpha + 1 / I
            Next
        End If
        eDGridAlpha = 2 * eDGridAlpha
        eDWorkSheet.Cells("C15").Data = eDGridAlpha
        ' The resistance divides by n, by the length and by the diameter inside the log, and alpha
        ' is scaled by L over Ah.
        eDWorkSheet.Cells("C16").Data = (1 / eDGridn) * (eDGridPEARTB / (2 * Math.PI * eDGridL)) _
                                                         * (Math.Log(8 * eDGridL / eDGridd) - 1 + ((eDGridAlpha * eDGridL) / eDGridAh))
    End Sub
#End Region
#Region "Project Calculation Methods Details"

    ''' <summary>
    ''' Writes every input and result control into the given row, together with the program version
    ''' fields. Column names here must match those read back in eDOpenProjectParameters.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Operating Area") = OperatingAreaT.Text
        eDRow("Method Of Installation") = MethodOfInstallationT.Text
        eDRow("Earthing Material") = PECMaterialT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Type of Joint") = TypeofJointT.Text
        eDRow("Short Circuit Current") = ShortCircuitCurrentT.Value
        eDRow("Short Circuit Clearing Time") = ShortCircuitClearingTimeT.Text
        eDRow("Initial Temperature") = InitialTemperatureT.Value
        eDRow("Final Temperature") = FinalTemperatureT.Value
        eDRow("Shape Of Earth Electrode") = PECShapeT.Text
        eDRow("Corrosion Allowance") = CorrosionAllowanceT.Value
        eDRow("Phase Conductor Coss Section") = PhaseConductorCossSectionT.Value
        eDRow("Resulting K Factor") = KFactorTT.Value
        eDRow("Resulting Current Density") = CurrentDensityTT.Value
        eDRow("Resulting Cross Section Area Required") = PECAreaReqdTT.Value
        ' Stores the checkbox state as a Boolean so it can be compared with True on open.
        If eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            eDRow("Auto Check") = True
        Else
            eDRow("Auto Check") = False
        End If
        eDRow("Resulting Size") = PECSizeTT.Text
        eDRow("Resulting No Of Earth Conductor") = PECQtyTT.Value
        eDRow("Resulting Cross Section Area") = PECAreaTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub
    ''' <summary>
    ''' Assigns the stored values straight to the controls, with no recalculation. The results shown
    ''' are the saved ones, even if library data has changed since then.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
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
        ShortCircuitClearingTimeT.Text = eDRow("Short Circuit Clearing Time")
        ' Called after the material is restored and before the temperatures are assigned. Keep
        ' that order when adding fields.
        eDInitialFinalTemperatureLimits()
        InitialTemperatureT.Value = eDRow("Initial Temperature")
        FinalTemperatureT.Value = eDRow("Final Temperature")
        PECShapeT.Text = eDRow("Shape Of Earth Electrode")
        CorrosionAllowanceT.Value = eDRow("Corrosion Allowance")
        PhaseConductorCossSectionT.Value = eDRow("Phase Conductor Coss Section")
        KFactorTT.Value = eDRow("Resulting K Factor")
        CurrentDensityTT.Value = eDRow("Resulting Current Density")
        PECAreaReqdTT.Value = eDRow("Resulting Cross Section Area Required")
        If eDRow("Auto Check") = True Then
            eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Else
            eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        End If
        PECSizeTT.Text = eDRow("Resulting Size")
        PECQtyTT.Value = eDRow("Resulting No Of Earth Conductor")
        PECAreaTT.Value = eDRow("Resulting Cross Section Area")
        ' Only Remarks is tested for DBNull and shown as empty text.
        If IsDBNull(eDRow("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow("Remarks")
    End Sub

    Private Sub eDProjectCalculationRetrieve()
        'Design Data Retrieval
        SavedDataGridT.Rows.Clear()
        Dim eDTableTemp As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430")
        ' The distinct flag yields one row per unique combination of the four columns. Two
        ' revisions of one Design ID appear separately only if those values differ.
        eDDataTable = eDTableTemp.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For I = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1, in the order of the distinct table.
            SavedDataGridT.Rows.Item(I).HeaderCell.Value = Convert.ToString(I + 1)
            SavedDataGridT.Rows.Item(I).Height = 20
            SavedDataGridT.Rows.Item(I).Cells("ProjectName").Value = eDDataTable.Rows(I).Item("Project Name")
            SavedDataGridT.Rows.Item(I).Cells("DesignID").Value = eDDataTable.Rows(I).Item("Design ID")
            SavedDataGridT.Rows.Item(I).Cells("RevisionNo").Value = eDDataTable.Rows(I).Item("Revision No")
            SavedDataGridT.Rows.Item(I).Cells("RevisionDate").Value = eDDataTable.Rows(I).Item("Revision Date")
        Next
        eDTableTemp = Nothing
    End Sub


    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
                                ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then
            Exit Sub
        End If
        ' Upper-casing happens before the lookup, so IDs that differ only in case map to the same
        ' record. Single quotes are doubled so the filter string stays valid.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        If dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            Dim eDResult As DialogResult = dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", _
                      MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                       "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information)
            If eDResult = Windows.Forms.DialogResult.Yes Then
                ' On overwrite the first matching row is reused, and its fields are replaced in
                ' place.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' A new row is added to the table and wrapped in a one-element array, so both branches
            ' pass element 0 to the save routine.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Tag is set to "Data Modified" after a save.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!! ", _
                                       MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                                          "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Reloads the grid so a newly added Design ID shows up.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                                          "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The record is looked up through the Design ID in the grid's current row and
        ' quote-escaped for the filter. If several rows share that ID, the first one is loaded.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        TextExtra = ""
        ' Switches back to the first tab so the loaded inputs and results are visible.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub

#End Region
End Class
