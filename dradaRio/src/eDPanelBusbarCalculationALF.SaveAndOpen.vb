' Copies a busbar sizing calculation between this form's input and result controls and one row of
' the dataset table "Panel Busbar Sizing Calculations - AL", and lists the saved calculations in a
' grid. Saving validates the project details, upper-cases the Design ID and finds an existing row
' with that ID (after asking to overwrite) or adds a new one. It then hands the row to
' eDSaveProjectParameters and refreshes the grid through eDProjectCalculationRetrieve. Opening
' looks up the grid's current Design ID and hands the first matching row to
' eDOpenProjectParameters. Both paths pass the row through the shared dradaRioRecordRow array.
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.VisualBasic.PowerPacks
Imports Crainiate.Diagramming
Imports System.Security.Permissions
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data
Imports System.Math
Imports Microsoft.VisualBasic

Partial Public Class eDPanelBusbarCalculationALF
    Inherits KryptonForm

#Region "eDSaveProjectParameters, eDOpenProjectParameters"

    ''' <summary>
    ''' Writes every field of the form into the given row by column name, so each key must match a
    ''' column of the table exactly, including spellings such as "Fualt" and "Stength". A name that
    ''' is not in the table throws when it is assigned.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As System.Data.DataRow)
        ' Stamps the row with the program's version number and date before the calculation fields
        ' are written.
        eDRow("VNo") = dradaRioVersionNo : eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        ' Numeric controls are stored through Value and free-text or list controls through Text,
        ' so a column's type has to accept what its control gives.
        eDRow("Voltage") = VoltageT.Value
        eDRow("Phase") = PhaseT.Text
        eDRow("Altitude") = AltitudeT.Value
        eDRow("Load") = LoadT.Value
        eDRow("Load Unit") = UnitT.Text
        eDRow("Ampere Rating") = AmpereRatingT.Value
        ' The key has two spaces between "Op" and "Volt". eDOpenProjectParameters reads the same
        ' spelling, and both must stay in step with the table's column name.
        eDRow("Min Op  Volt") = MinOpVoltT.Value
        eDRow("Power Factor") = PFT.Value
        eDRow("Frequency") = FrequencyT.Text
        eDRow("Fault Level") = FaultLevelT.Value
        eDRow("Fault Duration") = FaultDurationT.Text
        eDRow("Ambient Temp") = AmbientTempT.Text
        eDRow("Final Temp") = FinalTempT.Text
        eDRow("Permissible Final Temp At End Of Fualt") = PermissibleFinalTempAtEndOfFualtT.Value
        ' Material is stored from the control's WatermarkText rather than its Text. The open
        ' routine restores it the same way, so the watermark is what carries this value between
        ' save and open.
        eDRow("Material") = MaterialT.WatermarkText
        eDRow("Grade") = GradeT.Text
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
        ' SCCT, VDCT and the other controls ending in CT are also round-tripped through
        ' WatermarkText, not through a value the user types.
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
        ' The column "Voltage Drop DP" holds VoltImbalancePTT, and "Voltage DropD P" holds
        ' VoltageDropDPTT. eDOpenProjectParameters reads each key back into the same control, so
        ' renaming either one means changing it in both methods.
        eDRow("Voltage Drop DP") = VoltImbalancePTT.Value
        eDRow("VDCT") = VDCT.WatermarkText
        eDRow("Tolerable Force On Insulator") = TolerableForceOnInsulatorTT.Value
        eDRow("Factor of Safty for Insulator") = FactorofSaftyforInsulatorTT.Value
        eDRow("Mechanical Suitablity of SupportInsulator CT") = MechanicalSuitablityofSupportInsulatorCT.WatermarkText
        eDRow("D1") = D1TT.Value
        eDRow("D2") = D2TT.Value
        eDRow("D3") = D3TT.Value
        eDRow("D4") = D4TT.Value
        eDRow("D5") = D5TT.Value
        eDRow("D6") = D6TT.Value
        eDRow("D7") = D7TT.Value
        eDRow("D8") = D8TT.Value
        eDRow("Overall DF") = OverallDFTT.Value
        eDRow("Actual Amp Capacity") = ActualAmpCapacityTT.Value
        eDRow("Ampere Density") = AmpereDensityTT.Value
        eDRow("Ampacity Margin") = AmpacityMarginTT.Value
        eDRow("CurrentCapCT") = CurrentCapCT.WatermarkText
        eDRow("DesignCT") = DesignCT.WatermarkText
        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverses eDSaveProjectParameters key for key and relies on implicit conversion from the
    ''' row's Object values to each control's Text or Value. Every column except Remarks must
    ''' therefore hold a value that converts to its control's type.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As System.Data.DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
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
        ' The value goes back into WatermarkText, matching how it was saved.
        MaterialT.WatermarkText = eDRow("Material")
        GradeT.Text = eDRow("Grade")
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
        D6TT.Value = eDRow("D6")
        D7TT.Value = eDRow("D7")
        D8TT.Value = eDRow("D8")
        OverallDFTT.Value = eDRow("Overall DF")
        ActualAmpCapacityTT.Value = eDRow("Actual Amp Capacity")
        AmpereDensityTT.Value = eDRow("Ampere Density")
        AmpacityMarginTT.Value = eDRow("Ampacity Margin")
        CurrentCapCT.WatermarkText = eDRow("CurrentCapCT")
        DesignCT.WatermarkText = eDRow("DesignCT")
        ' Remarks is the only column checked for Nothing or DBNull. An empty Remarks cell leaves
        ' the text box as an empty string instead of failing the conversion.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub
#End Region

#Region "eDProjectCalculationRetrieve"

    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table, with one grid row for each distinct
    ''' combination of Design ID, Project Name, Revision No and Revision Date.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        ' The grid is cleared first so that row index x below matches the newly added row. Without
        ' this, old rows would keep indexes 0, 1, … and receive the new values.
        SavedDataGridT.Rows.Clear()

        ' ToTable(True, …) removes duplicate rows over the four listed columns and keeps only
        ' those columns, so the grid never shows the full calculation data.
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For x = 0 To eDDataTable.Rows.Count - 1

            ' Row headers are numbered from 1. For three stored designs the headers read "1", "2"
            ' and "3", and each row is fixed at 20 pixels high.
            SavedDataGridT.Rows.Add() : SavedDataGridT.Rows(x).HeaderCell.Value = Convert.ToString(x + 1) : SavedDataGridT.Rows(x).Height = 20

            SavedDataGridT.Rows(x).Cells("ProjectName").Value = eDDataTable.Rows(x)("Project Name")
            SavedDataGridT.Rows(x).Cells("DesignID").Value = eDDataTable.Rows(x)("Design ID")
            SavedDataGridT.Rows(x).Cells("RevisionNo").Value = eDDataTable.Rows(x)("Revision No")
            SavedDataGridT.Rows(x).Cells("RevisionDate").Value = eDDataTable.Rows(x)("Revision Date")

        Next

    End Sub
#End Region

#Region "LoadAndLinkSaveB"
    ''' <summary>
    ''' Saves the current calculation under its Design ID, either overwriting the existing row with
    ''' that ID or adding a new row, then refreshes the saved list.
    ''' </summary>
    Private Sub SaveB_Click(sender As System.Object, e As System.EventArgs) Handles SaveB.Click


        ' Stops the save when any of the six project-detail controls fails the shared validity
        ' check, before the table is touched.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT}) = False Then : Exit Sub : End If

        ' The ID is upper-cased before the lookup and the save, so the form and the stored row
        ' both show the upper-case form.
        DesignIDT.Text = DesignIDT.Text.ToUpper


        ' Single quotes in the ID are doubled so the Select filter stays a valid string literal.
        ' For example, A'1 becomes [Design ID]='A''1'.
        If dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then

            ' Only a Yes answer continues to the overwrite. Any other result leaves the table
            ' unchanged through the Exit Sub below.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", System.Windows.Forms.MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then

                ' Select returns every row with this ID. Only element 0 is written below, so any
                ' further duplicates keep their old values.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")

            Else

                Exit Sub

            End If


        Else

            ' A new table row is added with default values and filled in place below. This relies
            ' on dradaRioRecordRow already having at least one slot.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Rows.Add}

        End If

        ' The first element of dradaRioRecordRow is filled in place. Whether it came from the
        ' lookup or from Rows.Add, the row already belongs to the table, so no separate insert is
        ' needed.
        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' TextExtra is cleared after a save, and the open handler clears it the same way.
        Me.TextExtra = ""

        ' The form's Tag is set to the string "Data Modified" after every successful save.
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' The grid is rebuilt last so that a newly added Design ID, or changed project or revision
        ' details, show up immediately.
        eDProjectCalculationRetrieve()

    End Sub


    ''' <summary>
    ''' Loads the calculation whose Design ID is in the grid's current row, then moves to the first
    ''' tab and enables the saved and results tabs.
    ''' </summary>
    Private Sub OpenB_Click(sender As System.Object, e As System.EventArgs) Handles OpenB.Click


        ' Opening requires at least one selected grid row. Otherwise a warning is shown and the
        ' form is left as it is.
        If SavedDataGridT.SelectedRows.Count <= 0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)

            Exit Sub

        Else
            ' The ID is read from CurrentRow rather than from SelectedRows. It is converted with
            ' Convert.ToString and its quotes are doubled, the same way as in SaveB_Click.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' When no row matches, the controls keep their present values, but the steps below
            ' still run.
            If dradaRioRecordRow.Count > 0 Then
                eDOpenProjectParameters(dradaRioRecordRow(0))
            End If

            Me.TextExtra = ""
            ' Index 0 switches the view to the first tab of eDTabControl once the values are
            ' loaded.
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True : ResultsTabT.Enabled = True
        End If


    End Sub
#End Region

End Class
