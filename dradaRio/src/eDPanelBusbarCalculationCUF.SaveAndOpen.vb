' Stores and restores one copper panel busbar sizing calculation as a row of the "Panel Busbar
' Sizing Calculations - CU" table in the shared project tools data set. On save, the project
' details are validated and the Design ID is upper-cased. The code then reuses the row with that
' Design ID (after asking to overwrite) or adds a new one, eDSaveProjectParameters copies every
' input and result control into it, and eDProjectCalculationRetrieve rebuilds the saved-list grid.
' On open, the row for the grid's current Design ID is looked up and eDOpenProjectParameters
' writes its columns back into the same controls. Both paths pass the row through the shared
' dradaRioRecordRow array, and the column names in the save and open methods must match exactly.
Imports System.Math
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Extensions
Imports Crainiate.Diagramming.Layout
Imports Crainiate.Diagramming.Forms
Imports DevComponents.DotNetBar
Imports unvell.ReoGrid
Imports unvell.ReoGrid.DataFormat


Partial Public Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ' <<------------------------------------------------------------ Start - Save Project Parameters Function ------------------------------------------------------------>>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        ' The version number and date are written with every record, but eDOpenProjectParameters
        ' never reads them back, so they only label the stored row.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        ' Design ID is the key that every Select lookup in this file filters on; SaveB_Click
        ' upper-cases it before this method runs.
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        ' Controls read through Value store their numeric value and controls read through Text
        ' store strings; eDOpenProjectParameters writes each column back to the same property, so
        ' a change of property here must be made there too.
        eDRow("Voltage") = VoltageT.Value
        eDRow("Phase") = PhaseT.Text
        eDRow("Altitude") = AltitudeT.Value
        eDRow("Load") = LoadT.Value
        eDRow("Load Unit") = UnitT.Text
        eDRow("Ampere Rating") = AmpereRatingT.Value
        eDRow("Min Op  Volt") = MinOpVoltT.Value
        eDRow("Power Factor") = PFT.Value
        eDRow("Frequency") = FrequencyT.Text
        eDRow("Fault Level") = FaultLevelT.Value
        eDRow("Fault Duration") = FaultDurationT.Text
        eDRow("Ambient Temp") = AmbientTempT.Text
        eDRow("Final Temp") = FinalTempT.Text
        eDRow("Permissible Final Temp At End Of Fualt") = PermissibleFinalTempAtEndOfFualtT.Value

        ' Material, Grade, Insulator Type and the CT status fields are taken from WatermarkText
        ' rather than Text, so the saved value is the watermark the control shows, and opening
        ' restores it to WatermarkText.
        eDRow("Material") = MaterialT.WatermarkText
        eDRow("Grade") = GradeT.WatermarkText
        eDRow("Shearing Stength") = ShearingStengthT.Value
        eDRow("Busbar Size MM") = BusbarSizeMMT.Text
        eDRow("Busbar Quantity") = QuantityT.Text
        eDRow("Neutral Busbar Size MM") = NeutralBusbarMMT.Text
        eDRow("Neutral Bus") = NeutralBusT.Text
        eDRow("Height") = HeightT.Value
        eDRow("Depth") = DepthT.Value
        eDRow("Spacing") = SpacingT.Value
        eDRow("Distance") = DistanceT.Value
        eDRow("Width/Phase") = WidthPerPhaseT.Value
        eDRow("Height/Phase") = HeightPerPhaseT.Value
        eDRow("Support Interval") = SupportIntervalT.Value
        eDRow("Length") = LengthT.Value

        eDRow("Busbar Interleaving") = BusbarInterleavingT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Installation") = InstallationT.Text
        eDRow("Insulator Type") = InsulatorTypeT.WatermarkText
        eDRow("Groove Depth") = GrooveDepthT.Value
        eDRow("Thikness") = ThiknessT.Value
        eDRow("No of Supports") = NoofSupportsT.Value
        eDRow("Shearing Stength of Insulator") = ShearingStengthOfInsulatorT.Value

        ' From here on the calculated results are stored as well, so opening a design shows its
        ' results straight from the row; nothing in this file recomputes them.
        eDRow("Load Current") = LoadCurrentTT.Value
        eDRow("Actual Current") = ActualCurrentTT.Value
        eDRow("Material Constant K") = MaterialConstantKTT.Value
        eDRow("Temp Coeff of Resi At 20 D Cen") = TempCoeffofResiTT.Value
        eDRow("Temp Rise At Fault") = TempRiseAtFaultTT.Value
        eDRow("Min BusBar for S C") = MinBusBarforSCTT.Value
        eDRow("Rated Ampacity") = RatedAmpacityTT.Value
        eDRow("Phase X Section") = PhaseXSectionTT.Value
        eDRow("Neutral X Section") = NeutralXSectionTT.Value
        eDRow("Resistance") = ResistanceTT.Value
        eDRow("Width/Busbar") = WidthPerBusbarTT.Value
        eDRow("Height/Busbar") = HeightPerBusbarTT.Value
        eDRow("Electrodynamic Force") = ElectrodynamicForceTT.Value
        eDRow("Bending Stress") = BendingStressTT.Value
        eDRow("BB Section Force") = BBSectionForceTT.Value
        eDRow("Final Temp Rise") = FinalTempRiseTT.Value
        eDRow("SCCT") = SCCT.WatermarkText

        eDRow("AC Resistance") = ACResistanceTT.Value
        eDRow("DC Resistance") = DCResistanceTT.Value
        eDRow("Inductance") = InductanceTT.Value
        eDRow("Impedance") = ImpedanceTT.Value
        eDRow("Voltage Drop") = VoltageDropTT.Value
        eDRow("Voltage DropD P") = VoltageDropDPTT.Value
        eDRow("Y Ph Volt Drop") = YPhVoltDropTT.Value
        eDRow("RB Ph Receiving End Voltage") = RBPhReceivingTT.Value
        eDRow("Y Ph Receiving End Voltage") = YPhReceivingTT.Value
        eDRow("Volt Imbalance") = VoltImbalanceTT.Value
        ' The "Voltage Drop DP" column holds VoltImbalancePTT and is a different column from
        ' "Voltage DropD P" above; the open method reads this same column back into
        ' VoltImbalancePTT, so renaming either column means editing both methods.
        eDRow("Voltage Drop DP") = VoltImbalancePTT.Value
        eDRow("VDCT") = VDCT.WatermarkText
        eDRow("Tolerable Force On Insulator") = TolerableForceOnInsulatorTT.Value
        eDRow("Factor of Safty for Insulator") = FactorofSaftyforInsulatorTT.Value
        eDRow("Mechanical Suitablity of SupportInsulator CT") = MechanicalSuitablityofSupportInsulatorCT.WatermarkText

        ' The five D values and the overall value are kept in separate columns, each restored to
        ' its own control.
        eDRow("D1") = D1TT.Value
        eDRow("D2") = D2TT.Value
        eDRow("D3") = D3TT.Value
        eDRow("D4") = D4TT.Value
        eDRow("D5") = D5TT.Value
        eDRow("Overall DF") = OverallDFTT.Value
        eDRow("Actual Amp Capacity") = ActualAmpCapacityTT.Value
        eDRow("Ampere Density") = AmpereDensityTT.Value
        eDRow("Ampacity Margin") = AmpacityMarginTT.Value
        eDRow("CurrentCapCT") = CurrentCapCT.WatermarkText
        eDRow("DesignCT") = DesignCT.WatermarkText

        ' Remarks is saved from Text as-is, so an empty box stores an empty string rather than a
        ' null.
        eDRow("Remarks") = RemarksT.Text

    End Sub
    ' <<------------------------------------------------------------ End - Save Project Parameters Function ------------------------------------------------------------>>


    ' <<------------------------------------------------------------ Start - Open Project Parameters Function ------------------------------------------------------------>>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ' Each DataRow item is an Object that VB converts to the property's type on assignment;
        ' apart from Remarks, no column is checked for DBNull, so every one is expected to hold a
        ' value written by eDSaveProjectParameters.
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        ' Numeric controls take back the values saved from their Value property, so a saved design
        ' round-trips to the same inputs.
        VoltageT.Value = eDRow("Voltage")
        PhaseT.Text = eDRow("Phase")
        AltitudeT.Value = eDRow("Altitude")
        LoadT.Value = eDRow("Load")
        UnitT.Text = eDRow("Load Unit")
        AmpereRatingT.Value = eDRow("Ampere Rating")
        MinOpVoltT.Value = eDRow("Min Op  Volt")
        PFT.Value = eDRow("Power Factor")
        FrequencyT.Text = eDRow("Frequency")
        FaultLevelT.Value = eDRow("Fault Level")
        FaultDurationT.Text = eDRow("Fault Duration")
        AmbientTempT.Text = eDRow("Ambient Temp")
        FinalTempT.Text = eDRow("Final Temp")
        PermissibleFinalTempAtEndOfFualtT.Value = eDRow("Permissible Final Temp At End Of Fualt")

        ' WatermarkText is restored here to match how these fields were saved, leaving the
        ' controls' Text untouched.
        MaterialT.WatermarkText = eDRow("Material")
        GradeT.WatermarkText = eDRow("Grade")
        ShearingStengthT.Value = eDRow("Shearing Stength")
        BusbarSizeMMT.Text = eDRow("Busbar Size MM")
        QuantityT.Text = eDRow("Busbar Quantity")
        NeutralBusbarMMT.Text = eDRow("Neutral Busbar Size MM")
        NeutralBusT.Text = eDRow("Neutral Bus")
        HeightT.Value = eDRow("Height")
        DepthT.Value = eDRow("Depth")
        SpacingT.Value = eDRow("Spacing")
        DistanceT.Value = eDRow("Distance")
        WidthPerPhaseT.Value = eDRow("Width/Phase")
        HeightPerPhaseT.Value = eDRow("Height/Phase")
        SupportIntervalT.Value = eDRow("Support Interval")
        LengthT.Value = eDRow("Length")

        BusbarInterleavingT.Text = eDRow("Busbar Interleaving")
        InsulatingMaterialT.Text = eDRow("Insulating Material")
        InstallationT.Text = eDRow("Installation")
        InsulatorTypeT.WatermarkText = eDRow("Insulator Type")
        GrooveDepthT.Value = eDRow("Groove Depth")
        ThiknessT.Value = eDRow("Thikness")
        NoofSupportsT.Value = eDRow("No of Supports")
        ShearingStengthOfInsulatorT.Value = eDRow("Shearing Stength of Insulator")

        ' The stored results are put back directly into the result controls, so the results tab
        ' shows what was saved without a new calculation.
        LoadCurrentTT.Value = eDRow("Load Current")
        ActualCurrentTT.Value = eDRow("Actual Current")
        MaterialConstantKTT.Value = eDRow("Material Constant K")
        TempCoeffofResiTT.Value = eDRow("Temp Coeff of Resi At 20 D Cen")
        TempRiseAtFaultTT.Value = eDRow("Temp Rise At Fault")
        MinBusBarforSCTT.Value = eDRow("Min BusBar for S C")
        RatedAmpacityTT.Value = eDRow("Rated Ampacity")
        PhaseXSectionTT.Value = eDRow("Phase X Section")
        NeutralXSectionTT.Value = eDRow("Neutral X Section")
        ResistanceTT.Value = eDRow("Resistance")
        WidthPerBusbarTT.Value = eDRow("Width/Busbar")
        HeightPerBusbarTT.Value = eDRow("Height/Busbar")
        ElectrodynamicForceTT.Value = eDRow("Electrodynamic Force")
        BendingStressTT.Value = eDRow("Bending Stress")
        BBSectionForceTT.Value = eDRow("BB Section Force")
        FinalTempRiseTT.Value = eDRow("Final Temp Rise")
        SCCT.WatermarkText = eDRow("SCCT")

        ACResistanceTT.Value = eDRow("AC Resistance")
        DCResistanceTT.Value = eDRow("DC Resistance")
        InductanceTT.Value = eDRow("Inductance")
        ImpedanceTT.Value = eDRow("Impedance")
        VoltageDropTT.Value = eDRow("Voltage Drop")
        VoltageDropDPTT.Value = eDRow("Voltage DropD P")
        YPhVoltDropTT.Value = eDRow("Y Ph Volt Drop")
        RBPhReceivingTT.Value = eDRow("RB Ph Receiving End Voltage")
        YPhReceivingTT.Value = eDRow("Y Ph Receiving End Voltage")
        VoltImbalanceTT.Value = eDRow("Volt Imbalance")
        VoltImbalancePTT.Value = eDRow("Voltage Drop DP")
        VDCT.WatermarkText = eDRow("VDCT")
        TolerableForceOnInsulatorTT.Value = eDRow("Tolerable Force On Insulator")
        FactorofSaftyforInsulatorTT.Value = eDRow("Factor of Safty for Insulator")
        MechanicalSuitablityofSupportInsulatorCT.WatermarkText = eDRow("Mechanical Suitablity of SupportInsulator CT")

        D1TT.Value = eDRow("D1")
        D2TT.Value = eDRow("D2")
        D3TT.Value = eDRow("D3")
        D4TT.Value = eDRow("D4")
        D5TT.Value = eDRow("D5")
        OverallDFTT.Value = eDRow("Overall DF")
        ActualAmpCapacityTT.Value = eDRow("Actual Amp Capacity")
        AmpereDensityTT.Value = eDRow("Ampere Density")
        AmpacityMarginTT.Value = eDRow("Ampacity Margin")
        CurrentCapCT.WatermarkText = eDRow("CurrentCapCT")
        DesignCT.WatermarkText = eDRow("DesignCT")

        ' A null Remarks clears the box, so no text from a previous design stays.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If


    End Sub
    ' <<------------------------------------------------------------ End - Open Project Parameters Function ------------------------------------------------------------>>


    ' <<------------------------------------------------------------ Start - Project Calculation Listing Function ------------------------------------------------------------>>
    Private Sub eDProjectCalculationRetrieve()

        ' The grid is emptied first so each refresh rebuilds the list from the table, and the row
        ' index in the loop below matches the row just added.
        SavedDataGridT.Rows.Clear()
        Dim eDProjectToolsDataTable As DataTable
        Dim eDDataView As DataView
        Dim eDRowIndex As Integer

        ' The whole calculation table is read through its default view; only four identifying
        ' columns are taken from it.
        eDProjectToolsDataTable = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU")
        eDDataView = eDProjectToolsDataTable.DefaultView
        ' ToTable(True, ...) keeps distinct combinations of the four columns only. For example,
        ' two rows with the same Design ID, Project Name, Revision No and Revision Date give one
        ' grid line, but if their Revision Date differs they give two. The result goes into the
        ' form-level eDDataTable.
        eDDataTable = eDDataView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        ' With an empty table the loop runs zero times and the grid stays empty.
        For eDRowIndex = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()

            ' Row headers show a 1-based number, so the first stored design is labelled "1".
            SavedDataGridT.Rows(eDRowIndex).HeaderCell.Value = Convert.ToString(eDRowIndex + 1)
            ' Each row is set to a fixed 20-pixel height.
            SavedDataGridT.Rows(eDRowIndex).Height = 20

            ' The names "ProjectName", "DesignID", "RevisionNo" and "RevisionDate" must match the
            ' grid's column names; OpenB_Click reads "DesignID" back from the current row.
            SavedDataGridT.Rows(eDRowIndex).Cells("ProjectName").Value = eDDataTable.Rows(eDRowIndex)("Project Name")
            SavedDataGridT.Rows(eDRowIndex).Cells("DesignID").Value = eDDataTable.Rows(eDRowIndex)("Design ID")
            SavedDataGridT.Rows(eDRowIndex).Cells("RevisionNo").Value = eDDataTable.Rows(eDRowIndex)("Revision No")
            SavedDataGridT.Rows(eDRowIndex).Cells("RevisionDate").Value = eDDataTable.Rows(eDRowIndex)("Revision Date")

        Next

    End Sub
    ' <<------------------------------------------------------------ End - Project Calculation Listing Function ------------------------------------------------------------>>

    ' <<------------------------------------------------------------ Start - Save Button Click Event ------------------------------------------------------------>>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' All six project detail controls must pass the validity check, or nothing is saved.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", New Control() {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT}) = False Then Exit Sub

        ' Upper-casing stores every key in one case. For example, "ab-1" is saved as "AB-1", so it
        ' matches an existing "AB-1" record.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes in the ID are doubled so the filter stays well formed. For example, A'1
        ' becomes [Design ID]='A''1'; without this, the quote would end the string literal early.
        If dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            ' Only a Yes answer overwrites; any other answer leaves the stored record unchanged
            ' and exits.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' The same filter is run again to get the matching rows; only element 0 is
                ' refilled, so if several rows share the ID, only the first is updated.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add with no values appends an empty row to the table at once; it is wrapped in
            ' a one-element array so both branches index it the same way.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Rows.Add()}
        End If

        ' Both branches end with element 0 of dradaRioRecordRow as the row to fill.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The list is rebuilt after saving so a new or re-dated design shows up in the grid.
        eDProjectCalculationRetrieve()

    End Sub
    ' <<------------------------------------------------------------ End - Save Button Click Event ------------------------------------------------------------>>


    ' <<------------------------------------------------------------ Start - Open Button Click Event ------------------------------------------------------------>>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' Opening needs at least one selected grid row; otherwise a warning is shown and nothing
        ' changes.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' The key comes from the DesignID cell of CurrentRow, and appending "" turns an empty cell
        ' into an empty string before the quotes are doubled, as in the save lookup.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")

        ' If no stored row matches, the controls keep their current values, but the tab changes
        ' below still happen.
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If

        TextExtra = ""
        ' The first tab is selected and the saved-list and results tabs are enabled after every
        ' open attempt that passes the selection check.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True

    End Sub
    ' <<------------------------------------------------------------ End - Open Button Click Event ------------------------------------------------------------>>

End Class
