' Fills the cable-selection form from one saved calculation record and lists all saved records in
' a grid. eDOpenProjectParameters copies every input, derating factor and stored result column of
' a DataRow from the "Cable Selection - MV System" table into the form's text boxes, numeric
' fields, check buttons and watermarks. It shows stored results and does not recalculate them.
' eDProjectCalculationRetrieve rebuilds SavedDataGridT from that table in the shared dataset, one
' grid row per distinct record, with a summary of load and cable size. The grid gives one line per
' saved record, and the record picked from it can then be loaded in full through
' eDOpenProjectParameters.
Imports System.Drawing
Imports System.Windows.Forms
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.OleDb
Imports DevComponents.AdvTree
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports unvell.ReoGrid
Imports unvell.ReoGrid.DataFormat
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.ComponentModel
Imports Newtonsoft.Json
Partial Public Class eDCableSelectionMVF
    Inherits KryptonForm
#Region "Procedures Declaration"

    ''' <summary>
    ''' Column names must match the table exactly, including the double space in "Operating  Load"
    ''' and the spelling "Screneed". Text columns go to .Text, numeric ones to .Value, and
    ''' descriptive results go to WatermarkText, so they show as greyed hints rather than editable
    ''' text.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        ' The group header repeats the Design ID, so the loaded record can still be identified
        ' when the ID box is scrolled out of view.
        CableConfigurationG.ValuesPrimary.Description = "Design ID: " & eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        FromLocationT.Text = eDRow.Item("From Location")
        ToLocationT.Text = eDRow.Item("To Location")
        InsulationTypeT.Text = eDRow.Item("Insulation Type")
        CoreT.Text = eDRow.Item("Cores")
        ScreneedT.Text = eDRow.Item("Screneed")
        ' The same Screneed value goes to both the input box and the result watermark.
        ScreenedUnscreenedTT.WatermarkText = eDRow.Item("Screneed")
        PhaseConductorT.Text = eDRow.Item("Phase Conductor Material")
        SystemT.Text = eDRow.Item("System")
        ArmourT.Text = eDRow.Item("Armour")
        ArmourTypeT.Text = eDRow.Item("Armour Type")
        OperatingLoadT.Value = eDRow.Item("Operating  Load")
        UnitT.Text = eDRow.Item("Operating  Load Unit")
        OperatingVoltageT.Text = eDRow.Item("Operating Voltage")
        OperatingPFT.Value = eDRow.Item("Operating PF")
        PhaseT.Text = eDRow.Item("Phase")
        NominalVoltageDropLimitT.Value = eDRow.Item("Nominal Voltage Drop Limit")
        CableLengthT.Value = eDRow.Item("Cable Length")
        SCCurrentT.Value = eDRow.Item("Short Circuit Current")
        TripTimeT.Value = eDRow.Item("Trip Time for Switchgear")


        ' True sets Checked with the right-tick image, the option taken as the calculation reads
        ' it; False sets Unchecked with the wrong-tick image.
        If eDRow("Switchgear") = True Then
            SwitchgearCB.Checked = ButtonCheckState.Checked
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            SwitchgearCB.Checked = ButtonCheckState.Unchecked
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        ' Switchgear type and deration are loaded whether or not the Switchgear flag above was
        ' true.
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
        ' "% 3rd Harmonic" is the yes/no flag, and "% 3rd Harmonic Current" is the percentage. The
        ' check state follows it as for Switchgear.
        If eDRow("% 3rd Harmonic") = True Then
            HarmonicsCB.Checked = ButtonCheckState.Checked
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            HarmonicsCB.Checked = ButtonCheckState.Unchecked
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If

        ' The percentage is loaded even when the flag is false, so the stored value is kept.
        ThirdHarmonicPT.Value = eDRow.Item("% 3rd Harmonic Current")
        ' The Motorised flag sets the check state the same way. It is read again below to decide whether
        ' the starting voltage drop result applies.
        If eDRow("Motorised") = True Then
            MotorisedCB.Checked = ButtonCheckState.Checked
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            MotorisedCB.Checked = ButtonCheckState.Unchecked
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        ' Motor efficiency, starter, starting PF, starting drop limit, inrush and load factor are
        ' likewise loaded whatever the Motorised flag holds.
        MotorEfficiencyT.Value = eDRow.Item("Motor Efficiency")
        StarterT.Text = eDRow.Item("Starter")
        StartingPFT.Value = eDRow.Item("Starting PF")
        StartingVoltageDropLimitT.Value = eDRow.Item("Starting Voltage Drop")
        InrushAmpT.Value = eDRow.Item("Inrush Current")
        LoadFactorT.Value = eDRow.Item("Load Factor")
        'Voltage Drop Calculation
        MaxNoCablesPermittedT.Value = eDRow.Item("Maximum No of Cable Size Permitted")
        ' Minimum and maximum sizes are text, not numbers, and go to .Text.
        MinimumCableSizeT.Text = eDRow.Item("Minimum Cable Size Permitted")
        MaximumCableSizeT.Text = eDRow.Item("Maximum Cable Size Permitted")
        ' From here on the "Resulting" columns hold the outputs of an earlier calculation, shown
        ' as stored values.
        FullLoadCurrentTT.Value = eDRow.Item("Resulting Full Load Current")
        OverAllDeratedCurrentTT.Value = eDRow.Item("Resulting Over All Derated Current")
        HarmonicsCurrentTT.Value = eDRow.Item("Resulting Harmonics Current")
        ActualSCCurrentTT.Value = eDRow.Item("Resulting Actual Short Circuit Current")
        StartingCurrentTT.Value = eDRow.Item("Resulting Motor Starting Current")
        NominalVoltageDropTT.Value = eDRow.Item("Resulting Nominal Voltage Drop")
        StartingVoltageDropTT.Value = eDRow.Item("Resulting Starting Voltage Drop")
        ' Each criterion shows count and size as a watermark. For example, 2 cables of 240 gives
        ' "2 No. X 240 mm²", with "No." singular here and "Nos." in the header below.
        NoOfCablesLoadTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Loading Condition)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Loading Condition)") & " mm²"
        NoOfCablesSCRTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on S C Condition)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on S C Condition)") & " mm²"
        NoOfCablesVDTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Nominal Voltage Drop)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Nominal Voltage Drop)") & " mm²"
        If eDRow.Item("Motorised") = True Then
            NoOfCablesSVDTT.WatermarkText = eDRow.Item("Resulting No of Cables (Based on Starting Voltage Drop)") & " No. X " & eDRow.Item("Resulting Cable Size (Based on Starting Voltage Drop)") & " mm²"
        Else
            ' For a non-motorised record the starting-drop columns are not read at all, and the
            ' box reads "Not Applicable".
            NoOfCablesSVDTT.WatermarkText = "Not Applicable"
        End If
        NoOfCablesSelectedTT.WatermarkText = eDRow.Item("Resulting No of Cables (Selection)") & " No. X " & eDRow.Item("Resulting Cable Size (Selection)") & " mm²"
        'Resultant
        ResultantParametersG.ValuesPrimary.Description = eDRow.Item("Resulting No of Cables (Selection)") & " Nos. x " & eDRow.Item("Cores") & " x " & eDRow.Item("Resulting Cable Size (Selection)") & " mm² " & eDRow.Item("Phase Conductor Material") & "(" & eDRow.Item("Insulation Type") & ")" & "(" & SystemT.Text & ")" & "(" & eDRow.Item("Resulting Voltage Rating Earth") & "kV" & ") (" & eDRow.Item("Armour") & ")"
        PhaseConductorSizeTT.Value = eDRow.Item("Resulting Phase Conductor Size")
        PhaseConductorMaterialTT.WatermarkText = eDRow.Item("Resulting Phase Conductor Material")
        CoresTT.WatermarkText = eDRow.Item("Resulting Cores")
        VoltageRatingEarthTT.Value = eDRow.Item("Resulting Voltage Rating Earth")
        VoltageRatingUnEarthTT.Value = eDRow.Item("Resulting Voltage Rating UnEarth")
        CurrentRatingGroundTT.Value = eDRow.Item("Resulting Current Rating in Ground")
        CurrentRatingDuctTT.Value = eDRow.Item("Resulting Current Rating in Duct")
        CurrentRatingAirTT.Value = eDRow.Item("Resulting Current Rating in Air")
        InsulationTypeTT.WatermarkText = eDRow.Item("Resulting Insulation Type")
        SystemTT.WatermarkText = eDRow.Item("Resulting System")
        ArmourTT.WatermarkText = eDRow.Item("Resulting Armour")
        ArmourTypeTT.WatermarkText = eDRow.Item("Resulting Armour Type")
        ShortCircuitWithstandCapacityTT.Value = eDRow.Item("Resulting S C Withstand Capacity")
        OverallDiameterTT.Value = eDRow.Item("Resulting Overall Diameter")
        OverallWeightTT.Value = eDRow.Item("Resulting Overall Weight")
        PhaseConductorDCResistancTT.Value = eDRow.Item("Resulting Phase Conductor DC Resistance")
        ResistanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Resistance")
        ReactanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Reactance")
        CapacitanceTT.Value = eDRow.Item("Resulting Phase Conductor AC Capacitance")
        ImpedanceTT.Value = eDRow.Item("Resulting Conductor AC Impedance")
        NominalThicknessofOuterSheathTT.Value = eDRow.Item("Resulting Nominal Thickness of Outer Sheath")
        ProtectiveSwitchgearRatingTT.Value = eDRow.Item("Resulting Protective Device Rating")
        SupplierTT.WatermarkText = eDRow.Item("Resulting Supplier")
        ' Remarks packs several values read by position through dradaRioShowParticularString:
        ' position 0 feeds kAWithStand, 1 feeds I2RLOSS and 2 feeds I2RLOSSP, each with a count of
        ' 1. A Nothing result becomes 0. IIf evaluates both branches, so the helper runs twice for
        ' each field.
        kAWithStand.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 0, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 0, 1))
        I2RLOSS.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 1, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 1, 1))
        I2RLOSSP.Value = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 2, 1) = Nothing, 0, dradaRioShowParticularString(eDRow.Item("Remarks"), 2, 1))
        ' The free remarks text starts at position 3. The count passed is the number of pieces
        ' from splitting Remarks on vbNewLine, and a Nothing result leaves RemarksT blank.
        RemarksT.Text = IIf(dradaRioShowParticularString(eDRow.Item("Remarks"), 3, eDRow.Item("Remarks").Split(vbNewLine).Length) = Nothing, "", dradaRioShowParticularString(eDRow.Item("Remarks"), 3, eDRow.Item("Remarks").Split(vbNewLine).Length))

    End Sub

    'Beta : Retrieve Calculated Project Parameters
    Private Sub eDProjectCalculationRetrieve()
        ' Clearing first keeps repeated calls from appending duplicate rows. It also ensures the
        ' row index used below matches the record index.
        SavedDataGridT.Rows.Clear()
        Dim eDTable As DataTable
        ' Tables returns Nothing when no table has this name, and the next line would then fail on
        ' a null reference.
        eDTable = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System")
        ' ToTable(True) keeps only rows that differ in at least one column, taken in the default
        ' view's current sort and filter order. The copy goes into eDDataTable, which lasts beyond
        ' this call.
        eDDataTable = eDTable.DefaultView.ToTable(True)
        ' An empty table skips the loop and leaves the grid empty.
        For eDRecordNo = 0 To eDDataTable.Rows.Count - 1
            ' The new row is read back by eDRecordNo, which relies on the grid having been cleared
            ' above so that row n is record n.
            SavedDataGridT.Rows.Add()
            ' Row headers are 1-based, so record 0 shows "1".
            SavedDataGridT.Rows(eDRecordNo).HeaderCell.Value = Convert.ToString(eDRecordNo + 1)
            SavedDataGridT.Rows(eDRecordNo).Height = 20
            With eDDataTable.Rows(eDRecordNo)
                SavedDataGridT.Rows(eDRecordNo).Cells("ProjectName").Value = .Item("Project Name")
                SavedDataGridT.Rows(eDRecordNo).Cells("DesignID").Value = .Item("Design ID")
                SavedDataGridT.Rows(eDRecordNo).Cells("RevisionNo").Value = .Item("Revision No")
                SavedDataGridT.Rows(eDRecordNo).Cells("RevisionDate").Value = .Item("Revision Date")
                SavedDataGridT.Rows(eDRecordNo).Cells("FromLocation").Value = .Item("From Location")
                SavedDataGridT.Rows(eDRecordNo).Cells("ToLocation").Value = .Item("To Location")
                ' Load and unit are joined with a space, e.g. 500 and "kW" give "500 kW", again
                ' using the double-spaced column names.
                SavedDataGridT.Rows(eDRecordNo).Cells("LoadT").Value = .Item("Operating  Load") & " " & .Item("Operating  Load Unit")
                ' This builds the same cable description as the result group, e.g. 2 cables, 3
                ' cores, 240 gives "2 Nos. x 3 x 240 mm² ...". System comes from this row's
                ' own System column.
                SavedDataGridT.Rows(eDRecordNo).Cells("SizeT").Value = .Item("Resulting No of Cables (Selection)") & " Nos. x " & .Item("Cores") & " x " & .Item("Resulting Cable Size (Selection)") & " mm² " & .Item("Phase Conductor Material") & "(" & .Item("Insulation Type") & ")" & "(" & .Item("System") & ")" & "(" & .Item("Resulting Voltage Rating Earth") & "kV" & ") (" & .Item("Armour") & ")"

            End With
        Next
    End Sub

#End Region

End Class
