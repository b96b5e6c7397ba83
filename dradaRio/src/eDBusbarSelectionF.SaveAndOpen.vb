' Stores and restores a busbar-selection design as one row of the "Busbar Selection" table in
' dradaRioProjectToolsDataSet, and lists the saved designs in SavedDataGridT. Saving runs
' SaveB_Click, which validates the input and looks up the Design ID, then eDSaveProjectParameters
' copies every input and result control into a column, and eDProjectCalculationRetrieve rebuilds
' the grid. Opening runs OpenB_Click, which looks up the grid's current Design ID, and
' eDOpenProjectParameters copies the columns back into the controls. Both copy methods must use
' the same column names, the same control properties and the same inverted mapping of the three
' check buttons, or a saved design reopens with wrong values. dradaRioRecordRow carries the
' matched rows from lookup to copy, and eDDataTable holds the distinct list shown in the grid.
Partial Public Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Save Project Parameters"
    ''' <summary>
    ''' Column keys must match the table's column names exactly, including the double space in
    ''' "Operating  Load" and "Operating  Load Unit", and eDOpenProjectParameters reads back the
    ''' same keys. Numeric controls are saved through Value and text inputs through Text.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("From Location") = FromLocationT.Text
        eDRow("To Location") = ToLocationT.Text
        eDRow("Operating  Load") = OperatingLoadT.Value
        eDRow("Operating  Load Unit") = UnitT.Text
        eDRow("Phase") = PhaseT.Text
        eDRow("Pole Configuration") = PoleConfigurationT.Text
        eDRow("Operating PF") = OperatingPFT.Text
        eDRow("Operating Voltage") = OperatingVoltageT.Text
        eDRow("Insulation") = InsulationT.Text
        eDRow("Phase Conductor Material") = PhaseConductorMaterialT.Text
        eDRow("Nominal Voltage Drop Limit") = NominalVoltageDropLimitT.Value
        eDRow("Busbar Length") = BusbarLengthT.Value
        eDRow("S C Current") = SCCurrentT.Value
        eDRow("Trip Time") = TripTimeT.Text
        eDRow("Ambient Temperature") = AmbientTempT.Text
        eDRow("Busbar Final Temperature") = FinalTempT.Text
        eDRow("Derating Factor") = DeratingFactorT.Value
        ' The stored flag is True when the button is Unchecked and False when it is Checked.
        ' eDOpenProjectParameters inverts it back, so a Checked button saves False and reopens
        ' Checked.
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("MotorisedCB") = True
        Else
            eDRow("MotorisedCB") = False
        End If
        eDRow("Motor Efficiency") = MotorEfficiencyT.Value
        eDRow("Starter") = StarterT.Text
        eDRow("Starting Power Factor") = StartingPFT.Value
        eDRow("Starting Voltage Drop Limit") = StartingVoltageDropLimitT.Value
        eDRow("Inrush Current") = InrushCurrentT.Value
        eDRow("Load Factor") = LoadFactorT.Value
        ' Same inverted mapping as MotorisedCB: Unchecked is stored as True.
        If HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("HarmonicsCB") = True
        Else
            eDRow("HarmonicsCB") = False
        End If
        eDRow("% THD") = THDT.Text
        eDRow("% THD DF") = ThdDFT.Value
        ' Same inverted mapping as MotorisedCB: Unchecked is stored as True.
        If SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("SwitchgearCB") = True
        Else
            eDRow("SwitchgearCB") = False
        End If
        eDRow("SwitchGear") = SwitchGearT.Text
        eDRow("SwitchGear DF") = SwitchGearDFT.Value
        eDRow("Full Load Current") = FullLoadCurrentTT.Value
        eDRow("Starting Current") = StartingCurrentTT.Value
        eDRow("Harmonic Derated Current") = HarmonicDeratedCurrentTT.Value
        eDRow("Overall Derated Current") = OverallDeratedCurrentTT.Value
        eDRow("Temp Derated Current") = TempDeratedCurrentTT.Value
        eDRow("Short Circuit Current") = ActualSCCurrentTT.Value
        ' For this field, and for the other conductor material and supplier fields, the watermark
        ' text is saved rather than typed text, and it is restored into WatermarkText as well.
        eDRow("Neutral Conductor Material") = NeutralConductorTT.WatermarkText
        eDRow("Internal Earth Conductor Material") = IEarthConductorTT.WatermarkText
        eDRow("IP Category") = IPRatingTT.Value
        eDRow("Current Rating (Amp)") = CurrentRatingTT.Value
        eDRow("Voltage Rating (kV)") = VoltageRatingTT.Value
        eDRow("No Of Phase Conductor") = NoOfPhaseConductorTT.Value
        eDRow("Phase Conductor Dimension (mm)") = PhaseConductorDimenTT.Value
        eDRow("Phase Conductor Cross Section Area (sq mm)") = PhaseConductorCossAreaTT.Value
        eDRow("Neutral Conductor Cross Section Area (sq mm)") = NeutralCrossSecAreaTT.Value
        eDRow("Internal Earth Conductor Cross Section Area (sq mm)") = IEartCondCossAreaTT.Value
        eDRow("Resistance (microOhm/Mtr)") = BusbarResistanceTT.Value
        eDRow("Reactance (microOhm/Mtr)") = BusbarReactanceTT.Value
        eDRow("Impedance (microOhm/Mtr)") = BusbarImpedanceTT.Value
        eDRow("Short Circuit Withstand Capacity (kA)") = ShortCktWCTT.Value
        eDRow("Weight (kG/Mtr)") = WeightTT.Value
        eDRow("Height (mm)") = OverallHeightTT.Value
        eDRow("Width (mm)") = OverallWidthTT.Value
        eDRow("External Earth Conductor Material") = EEarthConductorTT.WatermarkText
        eDRow("External Earth Conductor Dimension (mm)") = EEartCondDimTT.Value
        eDRow("External Earth Conductor Quantity") = EEartCondQuaTT.Value
        eDRow("External Earth Conductor Cross Section Area (sq mm)") = EEartCondCossAreaTT.Value
        eDRow("Protective Switchgear Rating") = ProtectiveSwitchgearRatingTT.Value
        eDRow("Supplier") = SupplierTT.WatermarkText
        eDRow("Remarks") = RemarksT.Text
    End Sub
#End Region

    ''' <summary>
    ''' Reverses eDSaveProjectParameters, converting each column with CStr or CDbl into the matching
    ''' control's Text, Value or WatermarkText. Only Remarks is checked for Nothing and DBNull
    ''' below. Every other column is converted directly, so the row is expected to have all of them
    ''' filled, as eDSaveProjectParameters does.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = CStr(eDRow("Project Name"))
        DesignIDT.Text = CStr(eDRow("Design ID"))
        RevisionNoT.Text = CStr(eDRow("Revision No"))
        RevisionDateT.Text = CStr(eDRow("Revision Date"))
        DesignByT.Text = CStr(eDRow("Design By"))
        FromLocationT.Text = CStr(eDRow("From Location"))
        ToLocationT.Text = CStr(eDRow("To Location"))
        OperatingLoadT.Value = CDbl(eDRow("Operating  Load"))
        UnitT.Text = CStr(eDRow("Operating  Load Unit"))
        PhaseT.Text = CStr(eDRow("Phase"))
        PoleConfigurationT.Text = CStr(eDRow("Pole Configuration"))
        OperatingPFT.Text = CStr(eDRow("Operating PF"))
        OperatingVoltageT.Text = CStr(eDRow("Operating Voltage"))
        InsulationT.Text = CStr(eDRow("Insulation"))
        PhaseConductorMaterialT.Text = CStr(eDRow("Phase Conductor Material"))
        NominalVoltageDropLimitT.Value = CDbl(eDRow("Nominal Voltage Drop Limit"))
        BusbarLengthT.Value = CDbl(eDRow("Busbar Length"))
        SCCurrentT.Value = CDbl(eDRow("S C Current"))
        TripTimeT.Text = CStr(eDRow("Trip Time"))
        AmbientTempT.Text = CStr(eDRow("Ambient Temperature"))
        FinalTempT.Text = CStr(eDRow("Busbar Final Temperature"))
        DeratingFactorT.Value = CDbl(eDRow("Derating Factor"))
        ' A stored True restores Unchecked, undoing the inversion applied when saving. The
        ' comparison of the Object column with True relies on late-bound conversion.
        If eDRow("MotorisedCB") = True Then
            MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Else
            MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        End If
        MotorEfficiencyT.Value = CDbl(eDRow("Motor Efficiency"))
        StarterT.Text = CStr(eDRow("Starter"))
        StartingPFT.Value = CDbl(eDRow("Starting Power Factor"))
        StartingVoltageDropLimitT.Value = CDbl(eDRow("Starting Voltage Drop Limit"))
        InrushCurrentT.Value = CDbl(eDRow("Inrush Current"))
        LoadFactorT.Value = CDbl(eDRow("Load Factor"))
        If eDRow("HarmonicsCB") = True Then
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Else
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        End If
        THDT.Text = CStr(eDRow("% THD"))
        ThdDFT.Value = CDbl(eDRow("% THD DF"))
        If eDRow("SwitchgearCB") = True Then
            SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Else
            SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        End If
        SwitchGearT.Text = CStr(eDRow("SwitchGear"))
        SwitchGearDFT.Value = CDbl(eDRow("SwitchGear DF"))
        FullLoadCurrentTT.Value = CDbl(eDRow("Full Load Current"))
        StartingCurrentTT.Value = CDbl(eDRow("Starting Current"))
        HarmonicDeratedCurrentTT.Value = CDbl(eDRow("Harmonic Derated Current"))
        OverallDeratedCurrentTT.Value = CDbl(eDRow("Overall Derated Current"))
        TempDeratedCurrentTT.Value = CDbl(eDRow("Temp Derated Current"))
        OverallDeratedCurrentTT.Value = CDbl(eDRow("Overall Derated Current"))
        ActualSCCurrentTT.Value = CDbl(eDRow("Short Circuit Current"))
        NeutralConductorTT.WatermarkText = CStr(eDRow("Neutral Conductor Material"))
        IEarthConductorTT.WatermarkText = CStr(eDRow("Internal Earth Conductor Material"))
        IPRatingTT.Value = CDbl(eDRow("IP Category"))
        CurrentRatingTT.Value = CDbl(eDRow("Current Rating (Amp)"))
        VoltageRatingTT.Value = CDbl(eDRow("Voltage Rating (kV)"))
        NoOfPhaseConductorTT.Value = CDbl(eDRow("No Of Phase Conductor"))
        PhaseConductorDimenTT.Value = CDbl(eDRow("Phase Conductor Dimension (mm)"))
        PhaseConductorCossAreaTT.Value = CDbl(eDRow("Phase Conductor Cross Section Area (sq mm)"))
        NeutralCrossSecAreaTT.Value = CDbl(eDRow("Neutral Conductor Cross Section Area (sq mm)"))
        IEartCondCossAreaTT.Value = CDbl(eDRow("Internal Earth Conductor Cross Section Area (sq mm)"))
        BusbarResistanceTT.Value = CDbl(eDRow("Resistance (microOhm/Mtr)"))
        BusbarReactanceTT.Value = CDbl(eDRow("Reactance (microOhm/Mtr)"))
        BusbarImpedanceTT.Value = CDbl(eDRow("Impedance (microOhm/Mtr)"))
        ShortCktWCTT.Value = CDbl(eDRow("Short Circuit Withstand Capacity (kA)"))
        WeightTT.Value = CDbl(eDRow("Weight (kG/Mtr)"))
        OverallHeightTT.Value = CDbl(eDRow("Height (mm)"))
        OverallWidthTT.Value = CDbl(eDRow("Width (mm)"))
        EEarthConductorTT.WatermarkText = CStr(eDRow("External Earth Conductor Material"))
        EEartCondDimTT.Value = CDbl(eDRow("External Earth Conductor Dimension (mm)"))
        EEartCondQuaTT.Value = CDbl(eDRow("External Earth Conductor Quantity"))
        EEartCondCossAreaTT.Value = CDbl(eDRow("External Earth Conductor Cross Section Area (sq mm)"))
        ProtectiveSwitchgearRatingTT.Value = CDbl(eDRow("Protective Switchgear Rating"))
        SupplierTT.WatermarkText = CStr(eDRow("Supplier"))
        ' A null Remarks clears the text box, so no text from a previous design stays.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = CStr(eDRow("Remarks"))
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds SavedDataGridT from the table. DefaultView.ToTable(True, ...) keeps only distinct
    ''' combinations of the eight listed columns, so two table rows that agree on all eight appear
    ''' as one grid row. The distinct table is kept in eDDataTable.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        ' Clearing first keeps grid row II aligned with eDDataTable row II, because each Rows.Add
        ' appends at the end.
        SavedDataGridT.Rows.Clear()
        Dim RecordTable As Data.DataTable
        RecordTable = dradaRioProjectToolsDataSet.Tables("Busbar Selection")
        eDDataTable = RecordTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date", "From Location", "To Location", "Phase Conductor Material", "Insulation")
        For II As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(II).Height = 20
            ' Grid cells are addressed by column name, so these names must match the grid's
            ' defined column names, including "PhaseCoductorMaterial" as spelled.
            SavedDataGridT.Rows(II).Cells.Item("ProjectName").Value = eDDataTable.Rows(II).Item("Project Name")
            SavedDataGridT.Rows(II).Cells.Item("DesignID").Value = eDDataTable.Rows(II).Item("Design ID")
            SavedDataGridT.Rows(II).Cells.Item("RevisionNo").Value = eDDataTable.Rows(II).Item("Revision No")
            SavedDataGridT.Rows(II).Cells.Item("RevisionDate").Value = eDDataTable.Rows(II).Item("Revision Date")
            SavedDataGridT.Rows(II).Cells.Item("FromLocation").Value = eDDataTable.Rows(II).Item("From Location")
            SavedDataGridT.Rows(II).Cells.Item("ToLocation").Value = eDDataTable.Rows(II).Item("To Location")
            SavedDataGridT.Rows(II).Cells.Item("PhaseCoductorMaterial").Value = eDDataTable.Rows(II).Item("Phase Conductor Material")
            SavedDataGridT.Rows(II).Cells.Item("Insulation").Value = eDDataTable.Rows(II).Item("Insulation")
        Next
        RecordTable = Nothing
    End Sub

    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        ' Nothing in the table changes unless the seven project-detail controls pass the validity
        ' check.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", New Control() {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, FromLocationT, ToLocationT}) = False Then Exit Sub
        ' The ID is uppercased before the lookup, so the stored ID and the lookup use the same
        ' form.
        DesignIDT.Text = DesignIDT.Text.ToUpper()
        ' Single quotes are doubled for the filter expression. For example, "ab'1" becomes "AB'1"
        ' and the filter reads [Design ID]='AB''1'.
        If Not dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' The new row becomes the only element of dradaRioRecordRow, so an empty array left
            ' by an earlier lookup does not matter.
            dradaRioRecordRow = {dradaRioProjectToolsDataSet.Tables("Busbar Selection").Rows.Add()}
        Else
            ' Only a Yes answer overwrites the stored design. Any other result exits and leaves
            ' the table untouched.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Select returns every row with this ID, and only the first one is overwritten
                ' below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Tag is set only after a row has been written. The validation and declined-overwrite
        ' exits above leave it unchanged.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshing after the write lets a new design appear in the list at once.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' A selected row is required here, but the Design ID is read from CurrentRow below.
        If Not SavedDataGridT.SelectedRows.Count > 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Convert.ToString turns a Nothing cell value into an empty string instead of throwing,
        ' and quotes are doubled as in SaveB_Click.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells.Item("DesignID").Value), "'", "''") & "'")
        ' If no row matches, the controls keep their current values, but the tab reset and
        ' enabling below still run.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
    End Sub

End Class
