' Copies the grid earthing design form's project details, inputs, material properties, computed
' results and option settings into a row of the "Grid Earthing Design IEEE:80" table in the shared
' project dataset, and copies them back. SaveB_Click validates the project fields and upper-cases
' the Design ID. It then finds or adds the row for that ID and fills it through
' eDSaveProjectParameters. OpenB_Click looks up the row for the Design ID in the saved-list grid
' and loads it through eDOpenProjectParameters. Both handlers put the looked-up rows in the shared
' dradaRioRecordRow array. eDProjectCalculationRetrieve rebuilds the saved-list grid from the same
' table after each save.
Imports ComponentFactory.Krypton.Toolkit
Imports dradaRio.dradaRioGlobals

Partial Public Class eDGridEarthingIEEE802013F
    Inherits KryptonForm


    ''' <summary>
    ''' Writes each control into a column named by string, so the column names here, in
    ''' eDOpenProjectParameters and in the table schema must match character for character,
    ''' including the spellings "Sarface Layer Thikness", "StepTolerable Voltage" and the double
    ''' space in "Maximum  Material Temp".
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)

        ' Version number and date are stamped on every save; eDOpenProjectParameters never reads
        ' them back.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Symmetrical S C Current") = SymmetricalSCCurrentT.Value
        eDRow("S C Current Clearing Time") = SCCurrentClearingTimeT.Value
        eDRow("System Grounding") = SystemGroundingT.Text
        eDRow("M F For Future") = MFT.Value
        eDRow("Soil Resistivity") = SoilResistivityT.Value
        eDRow("Sarface Layer Thikness") = SurfaceLayerThickT.Value
        eDRow("Length Of Grid") = GridLengthT.Value
        eDRow("Grid Conductor Depth Of Burial") = GridConductorDepthT.Value
        eDRow("Number Of Earthing Stations") = NoOfEarthingStationT.Value
        eDRow("Earthing Electrode Diameter") = EarthElectrodeDiaT.Value
        ' Weight is taken from Text, not Value, so this column receives the control's string.
        eDRow("Weight of operating person") = WeightofoperatingpersonT.Text
        eDRow("S C Current Diversion Factor") = SCCurrentDiversionFactorT.Value
        eDRow("Current Decrement Factor") = CurrentDecrementFactorT.Value
        eDRow("System voltage") = SystemVoltageT.Value
        eDRow("Duration of Shock") = ShockDurationT.Value
        eDRow("Grid Resistance Required") = GridResistanceReqdT.Value
        eDRow("Surface Resistivity") = SurfaceResistivityT.Value
        eDRow("Width of Grid") = GridWidthT.Value
        eDRow("Shape of Grid Conductor") = GridConductorShapeT.Text

        eDRow("Depth of Earthing Stations") = DepthOfEarthingStationT.Value
        eDRow("Ambient Temperature") = AmbientTempT.Value
        eDRow("Additional Grid Conductor") = AdditionalGridConductorT.Value

        eDRow("Grid Earthing Material Type") = MTypeT.Text
        eDRow("Reference Temperature") = MReferenceTemperatureT.Value
        eDRow("Resistivity At 20") = MResistivityT.Value
        eDRow("Maximum  Material Temp") = MMAxMaterialTempT.Value
        eDRow("Type Of Joint") = MTypeOfJointT.Text
        eDRow("Corrosion Allowance") = MCorrosionAllowanceT.Value
        eDRow("Temp Coeff of Resistivity at Ref Temp") = MTempCoEfOfResiT.Value
        eDRow("Reciprocal of Temperature Co-efficient") = MReciprocalOfTempCoEffT.Value
        eDRow("Specific Weight") = MSpecificWeightT.Value
        eDRow("Thermal Co-eff of Resistance At 0") = MThermalCoEffOfResiT.Value
        eDRow("Thermal Capacity (TCAP)") = MTCAPT.Value

        ' The TT controls hold computed results; saving them lets a design reopen with its results
        ' without recalculating.
        eDRow("Touch Voltage") = TouchVoltageTT.Value
        eDRow("Step Voltage") = StepVoltageTT.Value
        eDRow("Touch Tolerable Voltage") = TouchTolerableVoltageTT.Value
        eDRow("StepTolerable Voltage") = StepTolerableVoltageTT.Value

        ' Shape and size are read from WatermarkText, so whatever placeholder text those controls
        ' show is what gets stored.
        eDRow("Grid Conductor Shape") = GridConductorShapeTT.WatermarkText
        eDRow("Grid Conductor Size") = GridConductorSizeTT.WatermarkText
        eDRow("Grid Resistance") = GridResistanceTT.Value
        eDRow("Grid Conductor Area") = GridConductorAreaTT.Value
        eDRow("Grid Conductor Weight") = GridConductorWeightTT.Value
        eDRow("Grid Conductor Spacing") = GridConductorSpacingTT.Value
        eDRow("Actual Short Circuit Current") = ActualSCCurrentTT.Value
        eDRow("Grid Area") = GridAreaTT.Value
        eDRow("Conductor Width Wise") = WidthWiseConductorTT.Value
        eDRow("Conductor Length Wise") = LengthWiseConductorTT.Value
        eDRow("Surface Layer Derating Factor") = SurfaceLayerDeratingFactorTT.Value
        eDRow("Grid Conductor Total Length") = GridConductorTotalLengthTT.Value
        eDRow("Irregularity Factor (Ki)") = KiTT.Value
        eDRow("Mesh Co-efficient (Km)") = KmTT.Value
        eDRow("Number Of Earth Pits") = NoOfEarthPitsTT.Value
        eDRow("Mesh Factor (Ks)") = KsTT.Value
        eDRow("Conductor Length") = ConductorLengthTT.Value
        eDRow("LS") = LSTT.Value
        eDRow("Total Length of Ground Rod") = TotalLengthGRTT.Value
        eDRow("ho") = HOTT.Value
        eDRow("Strip condcutor area required") = ConductorAreaReqdTT.Value
        eDRow("Actual area after corrosion allowance") = CorrosionAllowanceTT.Value
        eDRow("Ground Potential Rise") = GroundPotentialRiseTT.Value
        eDRow("Kh") = KhTT.Value
        eDRow("No of Pedestal") = NoofPedestalsT.Value
        eDRow("Avg Riser Length") = AvgPedestalHeightT.Value
        eDRow("Riser Shape of Grid Conductor") = RiserConductorShapeT.Text
        eDRow("Riser Size") = RiserConductorSizeT.Text
        eDRow("Riser Material") = RiserMaterialT.Text
        eDRow("Riser Qty") = RiserConductorQtyTT.Value
        eDRow("Riser Weight") = RiserConductorWeightTT.Value

        ' Auto and override flags are stored as two independent Booleans, and both are written
        ' whatever their combination.
        If AutoCondSizeB.Checked Then eDRow("Option Conductor Size Auto") = True Else eDRow("Option Conductor Size Auto") = False
        If ManualCondSizeB.Checked Then eDRow("Option Conductor Size Override") = True Else eDRow("Option Conductor Size Override") = False
        eDRow("Option Conductor Size") = SelectedConductorSizeT.Text

        If AutoCondSpacingB.Checked Then eDRow("Option Conductor Spacing Auto") = True Else eDRow("Option Conductor Spacing Auto") = False
        If ManualCondSpacingB.Checked Then eDRow("Option Conductor Spacing Override") = True Else eDRow("Option Conductor Spacing Override") = False
        ' Spacing, iteration start and step are saved even when auto spacing is selected, so a
        ' later switch to override still finds the last values.
        eDRow("Option Conductor Spacing") = OConductorSpacingT.Value
        eDRow("Option Conductor Spacing Iteration Distance Starts") = OIterationDistanceStartT.Text
        eDRow("Option Conductor Spacing Iteration step") = OIterationStepT.Value

        eDRow("Remarks") = RemarksT.Text

        eDRow("Ground Rod Selection") = GroundRodSelectionT.Text

    End Sub
    ''' <summary>
    ''' Reverses eDSaveProjectParameters column by column through implicit conversion from Object.
    ''' Only Remarks goes through Convert.ToString, which turns DBNull into an empty string, so
    ''' every other column needs a stored value convertible to its control's type.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        SymmetricalSCCurrentT.Value = eDRow("Symmetrical S C Current")
        SCCurrentClearingTimeT.Value = eDRow("S C Current Clearing Time")
        SystemGroundingT.Text = eDRow("System Grounding")
        MFT.Value = eDRow("M F For Future")
        SoilResistivityT.Value = eDRow("Soil Resistivity")
        SurfaceLayerThickT.Value = eDRow("Sarface Layer Thikness")
        GridLengthT.Value = eDRow("Length Of Grid")
        GridConductorDepthT.Value = eDRow("Grid Conductor Depth Of Burial")
        NoOfEarthingStationT.Value = eDRow("Number Of Earthing Stations")
        EarthElectrodeDiaT.Value = eDRow("Earthing Electrode Diameter")
        WeightofoperatingpersonT.Text = eDRow("Weight of operating person")
        SCCurrentDiversionFactorT.Value = eDRow("S C Current Diversion Factor")
        CurrentDecrementFactorT.Value = eDRow("Current Decrement Factor")
        SystemVoltageT.Value = eDRow("System voltage")
        ShockDurationT.Value = eDRow("Duration of Shock")
        GridResistanceReqdT.Value = eDRow("Grid Resistance Required")
        SurfaceResistivityT.Value = eDRow("Surface Resistivity")
        GridWidthT.Value = eDRow("Width of Grid")
        GridConductorShapeT.Text = eDRow("Shape of Grid Conductor")

        DepthOfEarthingStationT.Value = eDRow("Depth of Earthing Stations")
        AmbientTempT.Value = eDRow("Ambient Temperature")
        AdditionalGridConductorT.Value = eDRow("Additional Grid Conductor")

        MTypeT.Text = eDRow("Grid Earthing Material Type")
        MReferenceTemperatureT.Value = eDRow("Reference Temperature")
        MResistivityT.Value = eDRow("Resistivity At 20")
        MMAxMaterialTempT.Value = eDRow("Maximum  Material Temp")
        MTypeOfJointT.Text = eDRow("Type Of Joint")
        MCorrosionAllowanceT.Value = eDRow("Corrosion Allowance")
        MTempCoEfOfResiT.Value = eDRow("Temp Coeff of Resistivity at Ref Temp")
        MReciprocalOfTempCoEffT.Value = eDRow("Reciprocal of Temperature Co-efficient")
        MSpecificWeightT.Value = eDRow("Specific Weight")
        MThermalCoEffOfResiT.Value = eDRow("Thermal Co-eff of Resistance At 0")
        MTCAPT.Value = eDRow("Thermal Capacity (TCAP)")

        ' Results are loaded into the TT controls first; the input-side copies of touch, step,
        ' resistance and spacing are set from them at the end.
        TouchVoltageTT.Value = eDRow("Touch Voltage")
        TouchTolerableVoltageTT.Value = eDRow("Touch Tolerable Voltage")
        StepVoltageTT.Value = eDRow("Step Voltage")
        StepTolerableVoltageTT.Value = eDRow("StepTolerable Voltage")

        ' Restores shape and size as placeholder text, matching how they were saved, rather than
        ' as entered text.
        GridConductorShapeTT.WatermarkText = eDRow("Grid Conductor Shape")
        GridConductorSizeTT.WatermarkText = eDRow("Grid Conductor Size")
        GridResistanceTT.Value = eDRow("Grid Resistance")

        GridConductorWeightTT.Value = eDRow("Grid Conductor Weight")
        GridConductorSpacingTT.Value = eDRow("Grid Conductor Spacing")
        ActualSCCurrentTT.Value = eDRow("Actual Short Circuit Current")
        GridAreaTT.Value = eDRow("Grid Area")
        WidthWiseConductorTT.Value = eDRow("Conductor Width Wise")
        LengthWiseConductorTT.Value = eDRow("Conductor Length Wise")
        SurfaceLayerDeratingFactorTT.Value = eDRow("Surface Layer Derating Factor")
        GridConductorTotalLengthTT.Value = eDRow("Grid Conductor Total Length")
        KiTT.Value = eDRow("Irregularity Factor (Ki)")
        KmTT.Value = eDRow("Mesh Co-efficient (Km)")
        NoOfEarthPitsTT.Value = eDRow("Number Of Earth Pits")
        KsTT.Value = eDRow("Mesh Factor (Ks)")
        ConductorLengthTT.Value = eDRow("Conductor Length")
        LSTT.Value = eDRow("LS")
        TotalLengthGRTT.Value = eDRow("Total Length of Ground Rod")
        HOTT.Value = eDRow("ho")
        ConductorAreaReqdTT.Value = eDRow("Strip condcutor area required")
        CorrosionAllowanceTT.Value = eDRow("Actual area after corrosion allowance")
        GroundPotentialRiseTT.Value = eDRow("Ground Potential Rise")
        KhTT.Value = eDRow("Kh")
        NoofPedestalsT.Value = eDRow("No of Pedestal")
        AvgPedestalHeightT.Value = eDRow("Avg Riser Length")
        RiserConductorShapeT.Text = eDRow("Riser Shape of Grid Conductor")
        RiserConductorSizeT.Text = eDRow("Riser Size")
        RiserMaterialT.Text = eDRow("Riser Material")
        RiserConductorQtyTT.Value = eDRow("Riser Qty")
        RiserConductorWeightTT.Value = eDRow("Riser Weight")

        ' Conductor area is loaded here instead of beside the other grid results; only the
        ' assignment position differs.
        GridConductorAreaTT.Value = eDRow("Grid Conductor Area")
        ' Each flag is applied with an explicit True or False, so a stored False clears a box left
        ' checked from an earlier design.
        If eDRow("Option Conductor Size Auto") = True Then AutoCondSizeB.Checked = True Else AutoCondSizeB.Checked = False
        ' Unlike the neighbouring lines this test omits "= True", but both forms rely on the
        ' stored value converting to Boolean.
        If eDRow("Option Conductor Size Override") Then ManualCondSizeB.Checked = True Else ManualCondSizeB.Checked = False
        SelectedConductorSizeT.Text = eDRow("Option Conductor Size")

        If eDRow("Option Conductor Spacing Auto") = True Then AutoCondSpacingB.Checked = True Else AutoCondSpacingB.Checked = False
        If eDRow("Option Conductor Spacing Override") = True Then ManualCondSpacingB.Checked = True Else ManualCondSpacingB.Checked = False
        OConductorSpacingT.Value = eDRow("Option Conductor Spacing")
        OIterationDistanceStartT.Text = eDRow("Option Conductor Spacing Iteration Distance Starts")
        OIterationStepT.Value = eDRow("Option Conductor Spacing Iteration step")

        ' Remarks may be DBNull, for example in a row added before any remarks were set;
        ' Convert.ToString gives an empty string there.
        RemarksT.Text = Convert.ToString(eDRow("Remarks"))

        ' Mirrors the stored results into the input-side result controls, so both places show the
        ' same figures right after opening.
        TouchVoltageT.Value = TouchVoltageTT.Value
        StepVoltageT.Value = StepVoltageTT.Value
        TouchTolerableVoltageT.Value = TouchTolerableVoltageTT.Value
        StepTolerableVoltageT.Value = StepTolerableVoltageTT.Value

        GridResistanceT.Value = GridResistanceTT.Value
        GridConductorSpacingT.Value = GridConductorSpacingTT.Value

        ' Only this exact text selects index 0. Any other value selects index 1, including an
        ' empty or DBNull entry (ToString gives ""); "Ground Rod At Corners", for example, gives
        ' index 1.
        If eDRow("Ground Rod Selection").ToString = "Ground Rod At Corners & Perimeter" Then
            GroundRodSelectionT.SelectedIndex = 0
        Else
            GroundRodSelectionT.SelectedIndex = 1
        End If

    End Sub
    'Retrieve All Calculations	
    Private Sub eDProjectCalculationRetrieve()

        ' The grid is cleared before refilling, so repeated calls do not stack duplicate rows.
        SavedDataGridT.Rows.Clear()

        ' ToTable with True keeps only distinct combinations of these four columns. Rows sharing a
        ' Design ID but differing in revision each appear, while rows identical in all four appear
        ' once.
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For i As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Rows are appended to an empty grid in table order, so grid row i matches eDDataTable
            ' row i, and the header shows i + 1, e.g. "1" for the first.
            SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString(i + 1)
            ' Fixed 20-pixel rows keep the list compact whatever the grid's default height.
            SavedDataGridT.Rows(i).Height = 20
            SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDDataTable.Rows(i).Item("Project Name")
            SavedDataGridT.Rows(i).Cells("DesignID").Value = eDDataTable.Rows(i).Item("Design ID")
            SavedDataGridT.Rows(i).Cells("RevisionNo").Value = eDDataTable.Rows(i).Item("Revision No")
            SavedDataGridT.Rows(i).Cells("RevisionDate").Value = eDDataTable.Rows(i).Item("Revision Date")
        Next

    End Sub
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' All six project fields must pass the shared validity check; if any fails, nothing is
        ' saved.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then Exit Sub
        ' Upper-casing happens before the lookup, so "ge-01" is both searched and stored as
        ' "GE-01".
        DesignIDT.Text = DesignIDT.Text.ToUpper

        Dim eDResponse As DialogResult
        ' Single quotes are doubled so the ID stays one string literal in the filter; AB'1 becomes
        ' 'AB''1'.
        If dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            eDResponse = dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                            "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk)
            ' On Yes the matching rows are selected again and the first is overwritten below; any
            ' other answer exits with the table unchanged.
            If eDResponse = DialogResult.Yes Then dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'") Else Exit Sub
        Else
            ' The new row starts with column defaults and is filled by eDSaveProjectParameters.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Rows.Add()}
        End If

        ' dradaRioRecordRow(0) is either the existing row for this ID or the one just added; both
        ' paths leave it in the table.
        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' TextExtra is reset and Tag set to "Data Modified" only after the row has been written.
        TextExtra = ""
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Refreshing the list makes a newly saved Design ID, or a changed revision, visible at
        ' once.
        eDProjectCalculationRetrieve()

    End Sub
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' With no selected row the handler only shows a message; the form and tabs stay as they
        ' are.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                  "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
        Else
            ' The ID comes from CurrentRow rather than from SelectedRows, and is quoted the same
            ' way as in SaveB_Click; a null cell becomes an empty string and matches nothing.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' When no row matches, the form keeps its current values, but the tab switch and
            ' enabling below still run.
            If dradaRioRecordRow.Count > 0 Then
                eDOpenProjectParameters(dradaRioRecordRow(0))
            End If
            TextExtra = ""
            ' After opening, the view returns to the first tab, and the saved-list and results
            ' tabs are enabled.
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
            ResultsTabT.Enabled = True
        End If

    End Sub

End Class
