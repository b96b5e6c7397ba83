' Moves a DC cable sizing calculation between this form's controls and rows of the "DC Cable
' Sizing Calculation" table in dradaRioProjectToolsDataSet. Saving validates the project fields,
' finds or appends the row keyed by Design ID, copies every input and result into it, then
' rebuilds the saved-calculations grid. Opening takes the Design ID from the grid's current row,
' finds the matching table row and copies it back into the controls. The shared dradaRioRecordRow
' holds the target row between the lookup and the copy. Save and open must use exactly the same
' column names, including the doubled spaces.
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Writes every input and result control into the given row in place. Selection-type values
    ''' come from WatermarkText and numeric values from Value.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' Each saved row is stamped with the program's version number and date.
        ' eDOpenProjectParameters does not read these back.
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate

        ' Project Tab
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text

        ' These five are saved again below under "Selected ..." column names from the same
        ' controls. Both copies therefore hold the same text when this form writes the row.
        eDRow.Item("Conductor Material") = ConductorMaterialTT.WatermarkText
        eDRow.Item("Core") = CoreTT.WatermarkText
        eDRow.Item("Insulation Type") = InsulationTypeTT.WatermarkText
        eDRow.Item("Armour") = ArmourTT.WatermarkText
        eDRow.Item("Armour Type") = ArmourTypeTT.WatermarkText

        eDRow.Item("Operating Voltage") = OperatingVoltageT.Value
        ' The column names here contain two spaces ("Operating  Load"). eDOpenProjectParameters
        ' reads them with the same spacing.
        eDRow.Item("Operating  Load") = OperatingLoadT.Value
        eDRow.Item("Operating  Load Unit") = UnitT.Text
        eDRow.Item("Nominal Voltage Drop Limit") = NominalVoltageDropLimitT.Value
        eDRow.Item("Cable Length") = CableLengthT.Value
        eDRow.Item("Installation Method") = InstalationMethodT.Text
        eDRow.Item("Ambient Temp") = FinalCableTempT.Value
        ' The button state is stored as an integer flag: 1 when checked, 0 otherwise.
        If eDCableDataB.Checked = ButtonCheckState.Checked Then
            eDRow.Item("Ambient Temp DF") = 1
        Else
            eDRow.Item("Ambient Temp DF") = 0
        End If
        eDRow.Item("S C Current") = SCCurrentT.Value
        eDRow.Item("Time") = TripTimeT.Value

        eDRow.Item("Cable Size") = CableSizeTT.Value
        eDRow.Item("DC Current at 40°C") = DCCurrentTT.Value
        eDRow.Item("Short Circuit Current") = SCCurrentTT.Value
        eDRow.Item("Resistance at 20 Deg C") = ResistanceAt20TT.Value
        eDRow.Item("Resistance At Amb Temp") = ResistanceAtFinalTT.Value
        eDRow.Item("Voltage Drop") = VoltageDropTT.Value
        eDRow.Item("Voltage Drop Per") = VoltageDropPTT.Value
        eDRow.Item("Power Loss") = PowerLossTT.Value
        eDRow.Item("Power Loss Per") = PowerLossPTT.Value
        eDRow.Item("No Of Cables") = NoOfCableTT.Value
        ' This column is filled from DCCurrentTT, the same control used for "DC Current at 40°C".
        eDRow.Item("Derated Current") = DCCurrentTT.Value

        eDRow.Item("Selected Conductor Size") = ConductorSizeTT.WatermarkText
        eDRow.Item("Selected Conductor Material") = ConductorMaterialTT.WatermarkText

        eDRow.Item("Selected Cores") = CoreTT.WatermarkText
        eDRow.Item("Selected Insulation Type") = InsulationTypeTT.WatermarkText
        eDRow.Item("Selected Current Rating In Air") = CurrentRatingAirTT.Value
        eDRow.Item("Selected Current Rating On Surface") = CurrentRatingSurfaceTT.Value
        eDRow.Item("Selected AC Voltage Rating") = ACVoltageRatingTT.Value
        eDRow.Item("Selected DC Voltage Rating") = DCVoltageRatingTT.Value

        eDRow.Item("Selected Armour") = ArmourTT.WatermarkText
        eDRow.Item("Selected Armour Type") = ArmourTypeTT.WatermarkText
        eDRow.Item("Selected Overall Diameter") = OverallDiameterTT.Value
        eDRow.Item("Selected Overall Weight") = OverallWeightTT.Value

        ' ResistanceAt20TT is also saved as "Resistance at 20 Deg C". eDOpenProjectParameters
        ' reads back only that column.
        eDRow.Item("Selected Conductor DC Resistance") = ResistanceAt20TT.Value
        eDRow.Item("Selected Resistance At  PVC-70 °C XLPE-90 °C") = ResistanceTT.Value
        eDRow.Item("Selected Capacitance") = CapacitanceTT.Value
        eDRow.Item("Selected Reactance At PVC-70 °C XLPE-90 °C") = ReactanceTT.Value
        eDRow.Item("Impedance") = ImpedanceTT.Value
        eDRow.Item("S C Withstand Capacity") = SCWithstandCapacityTT.Value
        eDRow.Item("Supplier") = SupplierTT.WatermarkText
        eDRow.Item("Remarks") = RemarksT.Text
    End Sub
    ''' <summary>
    ''' Copies a stored row back into the controls in the same groups used by
    ''' eDSaveProjectParameters. A later assignment to the same control overwrites an earlier one.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ' Project Params
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")

        ' ConductorMaterialTT, CoreTT, InsulationTypeTT, ArmourTT and ArmourTypeTT are set again
        ' from the "Selected ..." columns under Results. Those later values are the ones left
        ' showing.
        ConductorMaterialTT.WatermarkText = eDRow.Item("Conductor Material")
        CoreTT.WatermarkText = eDRow.Item("Core")
        InsulationTypeTT.WatermarkText = eDRow.Item("Insulation Type")
        ArmourTT.WatermarkText = eDRow.Item("Armour")
        ArmourTypeTT.WatermarkText = eDRow.Item("Armour Type")

        OperatingVoltageT.Value = eDRow.Item("Operating Voltage")
        OperatingLoadT.Value = eDRow.Item("Operating  Load")
        UnitT.Text = eDRow.Item("Operating  Load Unit")
        NominalVoltageDropLimitT.Value = eDRow.Item("Nominal Voltage Drop Limit")
        CableLengthT.Value = eDRow.Item("Cable Length")
        InstalationMethodT.Text = eDRow.Item("Installation Method")
        FinalCableTempT.Value = eDRow.Item("Ambient Temp")
        ' Any value other than 1 leaves the button unchecked.
        If eDRow.Item("Ambient Temp DF") = 1 Then
            eDCableDataB.Checked = ButtonCheckState.Checked
        Else
            eDCableDataB.Checked = ButtonCheckState.Unchecked
        End If
        SCCurrentT.Value = eDRow.Item("S C Current")
        TripTimeT.Value = eDRow.Item("Time")

        CableSizeTT.Value = eDRow.Item("Cable Size")
        DCCurrentTT.Value = eDRow.Item("DC Current at 40°C")
        SCCurrentTT.Value = eDRow.Item("Short Circuit Current")
        ResistanceAt20TT.Value = eDRow.Item("Resistance at 20 Deg C")
        ResistanceAtFinalTT.Value = eDRow.Item("Resistance At Amb Temp")
        VoltageDropTT.Value = eDRow.Item("Voltage Drop")
        VoltageDropPTT.Value = eDRow.Item("Voltage Drop Per")
        PowerLossTT.Value = eDRow.Item("Power Loss")
        PowerLossPTT.Value = eDRow.Item("Power Loss Per")
        NoOfCableTT.Value = eDRow.Item("No Of Cables")
        ' DCCurrentTT was already set from "DC Current at 40°C". This second read replaces it with
        ' "Derated Current".
        DCCurrentTT.Value = eDRow.Item("Derated Current")

        ' Results
        ConductorSizeTT.WatermarkText = eDRow.Item("Selected Conductor Size")
        ConductorMaterialTT.WatermarkText = eDRow.Item("Selected Conductor Material")

        CoreTT.WatermarkText = eDRow.Item("Selected Cores")
        InsulationTypeTT.WatermarkText = eDRow.Item("Selected Insulation Type")
        CurrentRatingAirTT.Value = eDRow.Item("Selected Current Rating In Air")
        CurrentRatingSurfaceTT.Value = eDRow.Item("Selected Current Rating On Surface")
        ACVoltageRatingTT.Value = eDRow.Item("Selected AC Voltage Rating")
        DCVoltageRatingTT.Value = eDRow.Item("Selected DC Voltage Rating")

        ArmourTT.WatermarkText = eDRow.Item("Selected Armour")
        ArmourTypeTT.WatermarkText = eDRow.Item("Selected Armour Type")
        OverallDiameterTT.Value = eDRow.Item("Selected Overall Diameter")
        OverallWeightTT.Value = eDRow.Item("Selected Overall Weight")

        ResistanceTT.Value = eDRow.Item("Selected Resistance At  PVC-70 °C XLPE-90 °C")
        CapacitanceTT.Value = eDRow.Item("Selected Capacitance")
        ReactanceTT.Value = eDRow.Item("Selected Reactance At PVC-70 °C XLPE-90 °C")
        ImpedanceTT.Value = eDRow.Item("Impedance")
        SCWithstandCapacityTT.Value = eDRow.Item("S C Withstand Capacity")
        SupplierTT.WatermarkText = eDRow.Item("Supplier")
        ' Convert.ToString turns a DBNull Remarks cell into an empty string. The other assignments
        ' in this method expect their columns to hold values.
        RemarksT.Text = Convert.ToString(eDRow.Item("Remarks"))

    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table. The grid shows one row per record with
    ''' the four project identification columns.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        ' ToTable(True) copies the view with distinct rows only. Rows identical in every column
        ' therefore appear once.
        eDDataTable = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").DefaultView.ToTable(True)
        For i = 0 To eDDataTable.Rows.Count - 1 Step 1
            SavedDataGridT.Rows.Add()
            ' The row header shows a 1-based position, so grid row 0 is labelled "1".
            SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString((i + 1))
            SavedDataGridT.Rows(i).Height = 20

            With eDDataTable.Rows(i)
                SavedDataGridT.Rows(i).Cells("ProjectName").Value = .Item("Project Name")
                SavedDataGridT.Rows(i).Cells("DesignID").Value = .Item("Design ID")
                SavedDataGridT.Rows(i).Cells("RevisionNo").Value = .Item("Revision No")
                SavedDataGridT.Rows(i).Cells("RevisionDate").Value = .Item("Revision Date")
            End With

        Next
    End Sub

    Private Sub SaveB_Click(sender As System.Object, e As System.EventArgs) Handles SaveB.Click

        ' If any of the six project fields fails validation, the handler stops before the table is
        ' touched.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub

        ' The Design ID is uppercased first, so the text in the lookup filter and the stored value
        ' are the same.
        DesignIDT.Text = DesignIDT.Text.ToUpper()

        ' Single quotes are doubled for the Select filter, so an ID such as AB'1 becomes '[Design
        ' ID]='AB''1''.
        If dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Overwriting reuses the existing matching row(s). Only the first is rewritten by
                ' eDSaveProjectParameters.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else

            ' Rows.Add() with no arguments appends a row holding default values.
            ' eDSaveProjectParameters then fills that row in place through dradaRioRecordRow(0).
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Rows.Add()}
        End If

        ' Both branches leave the target row at index 0 of dradaRioRecordRow.
        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' TextExtra is cleared both here and after opening, in OpenB_Click.
        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        ' The confirmation is shown before the grid is rebuilt, so the new or overwritten record
        ' appears only after it is dismissed.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Fetch Saved Calculations
        eDProjectCalculationRetrieve()

    End Sub

    Private Sub OpenB_Click(sender As System.Object, e As System.EventArgs) Handles OpenB.Click
        ' Open Saved Calculations 

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Return
        End If

        ' The record is found by the DesignID cell of CurrentRow, with quotes doubled as in
        ' SaveB_Click.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' If no row matches, the controls keep their current values, but the tab changes below
        ' still happen.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        ' Opening switches to the first tab and enables the Results and Saved tabs.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True

    End Sub
End Class
