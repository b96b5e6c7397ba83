' Checks a selected low-voltage cable against its protective device under two rules, and saves the
' form's whole cable-selection state into a data row. The compliance button copies three values
' into the check's own fields: the calculated full load current, the protective device rating, and
' the current rating that matches the installation method. It then opens the flyout and triggers
' the calculate button, so the check runs on freshly copied values. The save routine writes
' project details, inputs, intermediate results and final cable data into named columns of a row
' it is given, so the caller owns the row and its table schema.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Ribbon
Imports eDControlTreeView
Imports System.Data.SqlClient
Imports System.Data.DataRow
Imports System.Data
Imports DevComponents.DotNetBar
Imports Microsoft.VisualBasic.PowerPacks
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports eDTreeColumnView

Imports DevComponents.DotNetBar.Animation

Imports DevComponents.Editors
Imports Telerik.WinControls.UI
Partial Public Class eDCableSelectionLVF
    Inherits KryptonForm

#Region "LV Cable_Load : Declaration | Calculations"



#Region "Declaration"

    '' Cable_Load : Results: Strings
    '' Cable_Load : Results: Numbers

#End Region

#Region "Calculations: Input : UserControls | Dimentions : Strings | Numbers"


#Region "IS732 Accordance"

    ''' <summary>
    ''' Fills the flyout's inputs from the main results. ProtectiveSwitchgearRatingTTIS2 and
    ''' CurrentRatingTTIS2 mirror their IS1 counterparts, so both rules see the same figures.
    ''' </summary>
    Private Sub IS732ComplianceB_Click(sender As System.Object, e As System.EventArgs) Handles IS732ComplianceB.Click

        FullLoadCurrentTTIS.Value = FullLoadCurrentTT.Value
        ProtectiveSwitchgearRatingTTIS1.Value = ProtectiveSwitchgearRatingTT.Value
        ProtectiveSwitchgearRatingTTIS2.Value = ProtectiveSwitchgearRatingTTIS1.Value

        ' Matching is on exact text. Any installation method other than Ground, Duct or Air leaves
        ' CurrentRatingTTIS1 with its previous value, and that stale value is then copied into
        ' CurrentRatingTTIS2.
        Select Case InstalationMethodT.Text
            Case "Ground"

                CurrentRatingTTIS1.Value = CurrentRatingGroundTT.Value
            Case "Duct"

                CurrentRatingTTIS1.Value = CurrentRatingDuctTT.Value
            Case "Air"
                CurrentRatingTTIS1.Value = CurrentRatingAirTT.Value
        End Select
        CurrentRatingTTIS2.Value = CurrentRatingTTIS1.Value

        ' The flyout is shown before the calculation runs because the calculate handler may close
        ' it again when the switchgear option is not taken; shown afterwards, it would stay open.
        eDIS732ComplianceFlyout.Show()
        ' PerformClick goes through CalculateB_Click_1, the same handler a direct click on the
        ' calculate button runs.
        CalculateB.PerformClick()

    End Sub

    Private Sub eDIS732ComplianceFlyPanelCloseB_Click(sender As System.Object, e As System.EventArgs) Handles eDIS732ComplianceFlyPanelCloseB.Click
        eDIS732ComplianceFlyout.Close()
    End Sub

    ''' <summary>
    ''' Evaluates the two rules on the flyout's fields and reports each one as a green or red
    ''' watermark rather than raising an error.
    ''' </summary>
    Private Sub CalculateB_Click_1(sender As System.Object, e As System.EventArgs) Handles CalculateB.Click

        ' Without a selected switchgear (a checked button here, as the calculation reads it) neither
        ' check is evaluated. Both compliance watermarks keep whatever they showed before.
        If SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Select Switchgear", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            eDIS732ComplianceFlyout.Close()
            Exit Sub
        End If
        ' Validation runs only after the switchgear test. If any of the three inputs fails, the
        ' method leaves and neither watermark changes.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", FullLoadCurrentTTIS, ProtectiveSwitchgearRatingTTIS1, ProtectiveSwitchgearRatingSetIS) = False Then Exit Sub
        ' The first rule requires design current < device rating < cable rating, with both
        ' comparisons strict. Example: 80 < 100 and 100 < 120 gives Complied, while a cable rating
        ' of 100 equals the device rating and fails.
        If FullLoadCurrentTTIS.Value < ProtectiveSwitchgearRatingTTIS1.Value And ProtectiveSwitchgearRatingTTIS1.Value < CurrentRatingTTIS1.Value Then

            ComplianceIS1.WatermarkText = "Complied"
            ComplianceIS1.WatermarkColor = Color.Green

        Else

            ComplianceIS1.WatermarkText = "Not Complied"
            ComplianceIS1.WatermarkColor = Color.Red

        End If
        ' The second rule compares the device rating, scaled by the set factor, with 1.45 times
        ' the cable rating. Example: 1.3 × 100 = 130 against 1.45 × 120 = 174 gives Complied,
        ' while a factor of 1.8 gives 180 and Not Complied.
        If ProtectiveSwitchgearRatingSetIS.Value * ProtectiveSwitchgearRatingTTIS1.Value < 1.45 * CurrentRatingTTIS2.Value Then

            ComplianceIS2.WatermarkText = "Complied"
            ComplianceIS2.WatermarkColor = Color.Green

        Else

            ComplianceIS2.WatermarkText = "Not Complied"
            ComplianceIS2.WatermarkColor = Color.Red

        End If

    End Sub

#End Region

#Region "Project Info"
    ''' <summary>
    ''' Fills the given row column by column. Each key must match a column of the row's table
    ''' exactly, including spaces such as the double space in "Operating  Load"; otherwise the
    ''' DataRow indexer throws ArgumentException and the later columns stay unwritten. The row is
    ''' only filled here, not added to a table.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As Data.DataRow)
        ' Stamps the row with the version number and date held when it was written, alongside the
        ' project identity fields that follow.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("From Location") = FromLocationT.Text
        eDRow("To Location") = ToLocationT.Text
#End Region

#Region "Cable Selection: Basic : Input"
        eDRow("Insulation Type") = InsulationTypeT.Text
        eDRow("Cores") = CoreT.Text
        eDRow("Phase Conductor Material") = PhaseConductorT.Text
        eDRow("Armour") = ArmourT.Text
        eDRow("Armour Type") = ArmourTypeT.Text
        ' The load is stored as the raw number, with its unit in a separate column; no unit
        ' conversion happens here.
        eDRow("Operating  Load") = OperatingLoadT.Value
        eDRow("Operating  Load Unit") = UnitT.Text
        eDRow("Operating Voltage") = OperatingVoltageT.Text
        eDRow("Operating PF") = OperatingPFT.Value
        eDRow("Phase") = PhaseT.Text
        eDRow("Nominal Voltage Drop Limit") = NominalVoltageDropLimitT.Value
        eDRow("Cable Length") = CableLengthT.Value
        eDRow("Short Circuit Current") = SCCurrentT.Value
        eDRow("Trip Time for Switchgear") = TripTimeT.Value
        ' Unchecked is the option taken, as the calculation and eDOpenProjectParameters read it; it is saved as True.
        If SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("Switchgear") = True
        Else
            eDRow("Switchgear") = False
        End If
        eDRow("Switchgear Type") = SwitchGearT.Text

        eDRow("Switchgear Deration") = SwitchGearDFT.Value
        eDRow("Installation Method") = InstalationMethodT.Text
        eDRow("Ambient Temp") = AmbientTempT.Text
        eDRow("Ambient Temp DF") = AmbientTempDFT.Value
        eDRow("Ground Temp") = GroundTempT.Text
        eDRow("Ground Temp DF") = GroundDFT.Value
        eDRow("Group Factor") = GroupFactorDFT.Value
        eDRow("Laying Depth") = LayingDepthT.Text
        eDRow("Laying Depth DF") = LayingDFT.Value
        eDRow("Soil Thermal Resistivity") = SoilThermalT.Text
        eDRow("Soil Thermal Resistivity DF") = SoilDFT.Value
        eDRow("Over All DF") = OverAllDFT.Value
        eDRow("Selected DF") = SelectedDFT.Value
        ' The harmonics and motor flags use the same inverted mapping as the switchgear flag, so
        ' Unchecked is saved as True.
        If HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("% 3rd Harmonic") = True
        Else
            eDRow("% 3rd Harmonic") = False
        End If
        eDRow("% 3rd Harmonic Current") = ThirdHarmonicPT.Value
        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("Motorised") = True
        Else
            eDRow("Motorised") = False
        End If
        eDRow("Motor Efficiency") = MotorEfficiencyT.Value
        eDRow("Starter") = StarterT.Text
        eDRow("Starting PF") = StartingPFT.Value
        eDRow("Starting Voltage Drop") = StartingVoltageDropLimitT.Value
        eDRow("Inrush Current") = InrushAmpT.Value
        eDRow("Load Factor") = LoadFactorT.Value
        eDRow("Maximum No of Cable Size Permitted") = MaxNoCablesPermittedT.Value
        eDRow("Minimum Cable Size Permitted") = MinimumCableSizeT.Text
        eDRow("Maximum Cable Size Permitted") = MaximumCableSizeT.Text
#End Region

#Region "Cable Selection: Basic : OutPut | Intermediate"
        ' Results are read from the output controls as they currently stand. Nothing is
        ' recalculated here, so saving before a calculation stores whatever the controls hold.
        eDRow("Resulting Full Load Current") = FullLoadCurrentTT.Value
        eDRow("Resulting Over All Derated Current") = OverAllDeratedCurrentTT.Value
        eDRow("Resulting Neutral Current (Harmonics)") = NeutralCurrentTT.Value
        eDRow("Resulting Actual Short Circuit Current") = ActualSCCurrentTT.Value
        eDRow("Resulting Motor Starting Current") = StartingCurrentTT.Value
        eDRow("Resulting Nominal Voltage Drop") = NominalVoltageDropTT.Value
        eDRow("Resulting Starting Voltage Drop") = StartingVoltageDropTT.Value
        ' The cable counts and sizes from each sizing criterion are assigned as they are, without
        ' reading a Value or Text property.
        eDRow("Resulting No of Cables (Based on Loading Condition)") = NoOfCablesLoadLVT
        eDRow("Resulting Cable Size (Based on Loading Condition)") = CableSizeLVLoadT
        eDRow("Resulting No of Cables (Based on S C Condition)") = NoOfCablesLVSCRT
        eDRow("Resulting Cable Size (Based on S C Condition)") = CableSizeLVSCRT

        eDRow("Resulting No of Cables (Based on Nominal Voltage Drop)") = NoOfCablesLVVDT
        eDRow("Resulting Cable Size (Based on Nominal Voltage Drop)") = CableSizeLVVDT
        eDRow("Resulting No of Cables (Based on Starting Voltage Drop)") = NoOfCablesLVSVDT
        eDRow("Resulting Cable Size (Based on Starting Voltage Drop)") = CableSizeLVSVDT
        eDRow("Resulting No of Cables (Selection)") = NoOfCablesSelectedLVT
        eDRow("Resulting Cable Size (Selection)") = CableSizeSelectedLVT
#End Region
#Region "Cable Selection: Basic : Output | Final"
        eDRow("Resulting Phase Conductor Size") = PhaseConductorSizeTT.Value
        eDRow("Resulting Neutral Conductor Size") = NeutralConductorSizeTT.Value
        ' Text-type results are held in watermark text rather than Text, so the watermark is what
        ' gets saved.
        eDRow("Resulting Phase Conductor Material") = PhaseConductorMaterialTT.WatermarkText
        eDRow("Resulting Cores") = CoresTT.WatermarkText
        eDRow("Resulting Voltage Rating") = VoltageRatingTT.Value
        eDRow("Resulting Current Rating in Ground") = CurrentRatingGroundTT.Value
        eDRow("Resulting Current Rating in Duct") = CurrentRatingDuctTT.Value
        eDRow("Resulting Current Rating in Air") = CurrentRatingAirTT.Value
        eDRow("Resulting Insulation Type") = InsulationTypeTT.WatermarkText
        eDRow("Resulting Armour") = ArmourTT.WatermarkText
        eDRow("Resulting Armour Type") = ArmourTypeTT.WatermarkText
        eDRow("Resulting S C Withstand Capacity") = ShortCircuitWithstandCapacityTT.Value
        eDRow("Resulting Overall Diameter") = OverallDiameterTT.Value
        eDRow("Resulting Overall Weight") = OverallWeightTT.Value
        eDRow("Resulting Phase Conductor DC Resistance") = PhaseConductorDCResistancTT.Value
        eDRow("Resulting Neutral Conductor DC Resistance") = NeutralConductorDCResistancTT.Value
        eDRow("Resulting Phase Conductor AC Resistance") = ResistanceTT.Value
        eDRow("Resulting Phase Conductor AC Reactance") = ReactanceTT.Value
        eDRow("Resulting Phase Conductor AC Capacitance") = CapacitanceTT.Value
        eDRow("Resulting Conductor AC Impedance") = ImpedanceTT.Value
        eDRow("Resulting Nominal Thickness of Outer Sheath") = NominalThicknessofOuterSheathTT.Value
        ' This saves the main result's device rating, not the flyout copy used by the compliance
        ' rules, so edits made only in the flyout are not stored.
        eDRow("Resulting Protective Device Rating") = ProtectiveSwitchgearRatingTT.Value
        eDRow("Resulting Supplier") = SupplierTT.WatermarkText

        ' Remarks packs three rounded numbers and the user's remarks into one newline-separated
        ' string, in this order: withstand, loss, loss P, then the free text. Example: 12.34567
        ' becomes 12.346, using Math.Round's default round-half-to-even rule. dradaRioString is
        ' overwritten from scratch here.
        dradaRioString = Math.Round(kAWithStand.Value, 3).ToString
        dradaRioString = dradaRioString & vbNewLine & Math.Round(I2RLOSS.Value, 3).ToString
        dradaRioString = dradaRioString & vbNewLine & Math.Round(I2RLOSSP.Value, 3).ToString
        ' The free text may itself contain line breaks, so only the first three lines of the saved
        ' Remarks sit at fixed positions.
        dradaRioString = dradaRioString & vbNewLine & RemarksT.Text
        eDRow("Remarks") = dradaRioString


#End Region

    End Sub

#End Region

#End Region

End Class
