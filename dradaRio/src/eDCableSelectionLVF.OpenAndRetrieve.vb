' Fills the LV cable selection form from stored design records. One routine copies every input and
' computed result of a single saved data row into the form's controls. The other lists all saved
' designs of the "Cable Selection - LV System" table in a summary grid. The grid routine
' overwrites eDDataTable and eDRecordNo on each call. Both routines look columns up by their exact
' text, so a renamed column breaks them at run time.
Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies one saved record into the input and result controls. Values pass through implicit
    ''' conversion, so each column read must exist in the row and hold a value that converts to the
    ''' control's type. A DBNull or a misspelled column name raises at that line and leaves the form
    ''' part-filled, because the controls above it are already set.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As System.Data.DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        ' The group header shows the same Design ID with "Design ID: " in front; for example, an
        ' ID of 7 gives "Design ID: 7".
        CableConfigurationG.ValuesPrimary.Description = "Design ID: " & eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        FromLocationT.Text = eDRow.Item("From Location")
        ToLocationT.Text = eDRow.Item("To Location")
        InsulationTypeT.Text = eDRow.Item("Insulation Type")
        CoreT.Text = eDRow.Item("Cores")
        PhaseConductorT.Text = eDRow.Item("Phase Conductor Material")
        ArmourT.Text = eDRow.Item("Armour")
        ArmourTypeT.Text = eDRow.Item("Armour Type")
        ' This column name has two spaces between "Operating" and "Load". It must match the table
        ' exactly, as must "Operating  Load Unit" below and both names in the grid routine.
        OperatingLoadT.Value = eDRow.Item("Operating  Load")
        UnitT.Text = eDRow.Item("Operating  Load Unit")
        OperatingVoltageT.Text = eDRow.Item("Operating Voltage")
        OperatingPFT.Value = eDRow.Item("Operating PF")
        PhaseT.Text = eDRow.Item("Phase")
        NominalVoltageDropLimitT.Value = eDRow.Item("Nominal Voltage Drop Limit")
        CableLengthT.Value = eDRow.Item("Cable Length")
        SCCurrentT.Value = eDRow.Item("Short Circuit Current")
        TripTimeT.Value = eDRow.Item("Trip Time for Switchgear")
        ' All three flag buttons follow one pattern. A stored True sets the button state to
        ' Unchecked and shows the tick-right icon. False sets Checked and shows the tick-wrong
        ' icon. Any code that reads these buttons back must use the same pairing to round-trip a
        ' flag.
        If eDRow.Item("Switchgear") = True Then
            SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        SwitchGearT.Text = eDRow.Item("Switchgear Type")
        SwitchGearDFT.Value = eDRow.Item("Switchgear Deration")
        InstalationMethodT.Text = eDRow.Item("Installation Method")
        AmbientTempT.Text = eDRow.Item("Ambient Temp")
        AmbientTempDFT.Value = eDRow.Item("Ambient Temp DF")
        GroundTempT.Text = eDRow.Item("Ground Temp")
        GroundDFT.Value = eDRow.Item("Ground Temp DF")
        GroupFactorDFT.Value = eDRow.Item("Group Factor")
        LayingDepthT.Text = eDRow.Item("Laying Depth")
        LayingDFT.Value = eDRow.Item("Laying Depth DF")
        SoilThermalT.Text = eDRow.Item("Soil Thermal Resistivity")
        SoilDFT.Value = eDRow.Item("Soil Thermal Resistivity DF")
        OverAllDFT.Value = eDRow.Item("Over All DF")
        SelectedDFT.Value = eDRow.Item("Selected DF")
        If eDRow.Item("% 3rd Harmonic") = True Then
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        ThirdHarmonicPT.Value = eDRow.Item("% 3rd Harmonic Current")
        ' Motorised also decides, further down, whether the starting voltage drop result is shown.
        If eDRow.Item("Motorised") = True Then
            MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        MotorEfficiencyT.Value = eDRow.Item("Motor Efficiency")
        StarterT.Text = eDRow.Item("Starter")
        StartingPFT.Value = eDRow.Item("Starting PF")
        StartingVoltageDropLimitT.Value = eDRow.Item("Starting Voltage Drop")
        InrushAmpT.Value = eDRow.Item("Inrush Current")
        LoadFactorT.Value = eDRow.Item("Load Factor")
        MaxNoCablesPermittedT.Value = eDRow.Item("Maximum No of Cable Size Permitted")
        MinimumCableSizeT.Text = eDRow.Item("Minimum Cable Size Permitted")
        MaximumCableSizeT.Text = eDRow.Item("Maximum Cable Size Permitted")
        FullLoadCurrentTT.Value = eDRow.Item("Resulting Full Load Current")
        OverAllDeratedCurrentTT.Value = eDRow.Item("Resulting Over All Derated Current")
        NeutralCurrentTT.Value = eDRow.Item("Resulting Neutral Current (Harmonics)")
        ActualSCCurrentTT.Value = eDRow.Item("Resulting Actual Short Circuit Current")
        StartingCurrentTT.Value = eDRow.Item("Resulting Motor Starting Current")
        NominalVoltageDropTT.Value = eDRow.Item("Resulting Nominal Voltage Drop")
        StartingVoltageDropTT.Value = eDRow.Item("Resulting Starting Voltage Drop")
        ' Result boxes show their text through WatermarkText rather than Text, in the form "count
        ' No. X size mm²". For example, 2 cables of size 240 give "2 No. X 240 mm²".
        NoOfCablesLoadTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Loading Condition)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Loading Condition)") & " mm²"
        NoOfCablesSCRTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on S C Condition)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on S C Condition)") & " mm²"
        NoOfCablesVDTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Nominal Voltage Drop)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Nominal Voltage Drop)") & " mm²"
        ' For a record that is not motorised, the stored starting-drop columns are not read, and
        ' the box reads "Not Applicable".
        If eDRow.Item("Motorised") = True Then
            NoOfCablesSVDTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Starting Voltage Drop)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Starting Voltage Drop)") & " mm²"
        Else
            NoOfCablesSVDTT.WatermarkText = "Not Applicable"
        End If
        NoOfCablesSelectedTT.WatermarkText = eDRow.Item("Resulting No of Cables (Selection)") & " No. X " & eDRow.Item("Resulting Cable Size (Selection)") & " mm²"
        ' Builds the full cable description. With 2 cables, 4 cores, size 240 and rating 1.1 it
        ' reads "2 Nos. x 4 x 240 mm² ", followed by the material, the insulation in brackets,
        ' "(1.1kV)" and the armour in brackets. The grid routine builds the same string for its
        ' SizeT column, so a format change belongs in both places.
        ResultantParametersG.ValuesPrimary.Description = eDRow.Item("Resulting No of Cables (Selection)") & " Nos. x " & eDRow.Item("Cores") & " x " & eDRow.Item("Resulting Cable Size (Selection)") & " mm² " & eDRow.Item("Phase Conductor Material") & "(" & eDRow.Item("Insulation Type") & ") (" & eDRow.Item("Resulting Voltage Rating") & "kV" & ") (" & eDRow.Item("Armour") & ")"
        PhaseConductorSizeTT.Value = eDRow.Item("Resulting Phase Conductor Size")
        NeutralConductorSizeTT.Value = eDRow.Item("Resulting Neutral Conductor Size")
        PhaseConductorMaterialTT.WatermarkText = eDRow.Item("Resulting Phase Conductor Material")
        CoresTT.WatermarkText = eDRow.Item("Resulting Cores")
        VoltageRatingTT.Value = eDRow.Item("Resulting Voltage Rating")
        CurrentRatingGroundTT.Value = eDRow.Item("Resulting Current Rating in Ground")
        CurrentRatingDuctTT.Value = eDRow.Item("Resulting Current Rating in Duct")
        CurrentRatingAirTT.Value = eDRow.Item("Resulting Current Rating in Air")
        InsulationTypeTT.WatermarkText = eDRow.Item("Resulting Insulation Type")
        ArmourTT.WatermarkText = eDRow.Item("Resulting Armour")
        ArmourTypeTT.WatermarkText = eDRow.Item("Resulting Armour Type")
        ShortCircuitWithstandCapacityTT.Value = eDRow.Item("Resulting S C Withstand Capacity")
        OverallDiameterTT.Value = eDRow.Item("Resulting Overall Diameter")
        OverallWeightTT.Value = eDRow.Item("Resulting Overall Weight")
        PhaseConductorDCResistancTT.Value = eDRow.Item("Resulting Phase Conductor DC Resistance")
        NeutralConductorDCResistancTT.Value = eDRow.Item("Resulting Neutral Conductor DC Resistance")
        ResistanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Resistance")
        ReactanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Reactance")
        CapacitanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Capacitance")
        ImpedanceTT.Value = eDRow.Item("Resulting Conductor AC Impedance")
        NominalThicknessofOuterSheathTT.Value = eDRow.Item("Resulting Nominal Thickness of Outer Sheath")
        ProtectiveSwitchgearRatingTT.Value = eDRow.Item("Resulting Protective Device Rating")
        SupplierTT.WatermarkText = eDRow.Item("Resulting Supplier")
        ' The Remarks column carries more than free text. Its parts at positions 0, 1 and 2 supply
        ' the three numeric values, and the text from position 3 onward fills the remarks box.
        ' When dradaRioShowParticularString returns Nothing, the control gets 0. IIf evaluates
        ' both branches, so the function runs twice per line whatever the result.
        kAWithStand.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 0, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 0, 1))
        I2RLOSS.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 1, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 1, 1))
        I2RLOSSP.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 2, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 2, 1))
        ' The count passed is the number of pieces Remarks splits into on vbCrLf, which reaches
        ' every remaining part. A Nothing result leaves the box as "".
        RemarksT.Text = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 3, eDRow.Item("Remarks").Split(vbCrLf).Length) = Nothing, "", dradaRioShowParticularString(eDRow.Item("Remarks"), 3, eDRow.Item("Remarks").Split(vbCrLf).Length))
    End Sub

    ''' <summary>
    ''' Rebuilds the saved-designs grid from the "Cable Selection - LV System" table, one grid row
    ''' per record.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        ' Clearing first keeps grid row indexes equal to table row indexes. The loop relies on
        ' this when it addresses Rows(eDRecordNo) right after Rows.Add.
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System")
            ' ToTable(True) copies the default view's rows in view order and drops rows whose
            ' values are all duplicates. The grid therefore follows any filter or sort set on that
            ' view and shows each identical record only once.
            eDDataTable = .DefaultView.ToTable(True)
            ' On an empty table the upper bound is -1, so the loop does not run and the grid stays
            ' empty.
            For eDRecordNo = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' The header and SrNo are both 1-based: the third record (index 2) shows "3" in
                ' each.
                SavedDataGridT.Rows(eDRecordNo).HeaderCell.Value = Convert.ToString(eDRecordNo + 1)
                SavedDataGridT.Rows(eDRecordNo).Height = 20
                With eDDataTable.Rows(eDRecordNo)
                    SavedDataGridT.Rows(eDRecordNo).Cells("SrNo").Value = eDRecordNo + 1
                    SavedDataGridT.Rows(eDRecordNo).Cells("ProjectName").Value = .Item("Project Name")
                    SavedDataGridT.Rows(eDRecordNo).Cells("DesignID").Value = .Item("Design ID")
                    SavedDataGridT.Rows(eDRecordNo).Cells("RevisionNo").Value = .Item("Revision No")
                    SavedDataGridT.Rows(eDRecordNo).Cells("RevisionDate").Value = .Item("Revision Date")
                    SavedDataGridT.Rows(eDRecordNo).Cells("FromLocation").Value = .Item("From Location")
                    SavedDataGridT.Rows(eDRecordNo).Cells("ToLocation").Value = .Item("To Location")
                    ' The load cell joins the value and unit with a space; for example, 75 and kW
                    ' give "75 kW".
                    SavedDataGridT.Rows(eDRecordNo).Cells("LoadT").Value = .Item("Operating  Load") & " " & .Item("Operating  Load Unit")
                    SavedDataGridT.Rows(eDRecordNo).Cells("SizeT").Value = .Item("Resulting No of Cables (Selection)") & " Nos. x " & .Item("Cores") & " x " & .Item("Resulting Cable Size (Selection)") & " mm² " & .Item("Phase Conductor Material") & "(" & .Item("Insulation Type") & ") (" & .Item("Resulting Voltage Rating") & "kV" & ") (" & .Item("Armour") & ")"
                End With
            Next
        End With
    End Sub

End Class
