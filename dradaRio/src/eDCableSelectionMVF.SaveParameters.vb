' Copies the whole state of the cable selection form into one DataRow: a version stamp, the
' project details, every input and derating parameter, the harmonic and motor options, and then
' the calculated results. Text boxes are read through Text, numeric controls through Value, and
' most descriptive result boxes through WatermarkText. The three check buttons are turned into
' Booleans. The method writes only to the row it is given and to the shared dradaRioString, so the
' caller must supply a row whose table already defines every column named here.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Column names must match the table exactly, including the double space in "Operating  Load"
    ''' and the spelling "Screneed". DataRow.Item throws ArgumentException for an unknown column
    ''' name, and also throws when a value cannot be stored in the column's DataType.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' Version number and date come from program-wide values, not the form, so each saved row
        ' records the version that wrote it.
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("From Location") = FromLocationT.Text
        eDRow.Item("To Location") = ToLocationT.Text
        eDRow.Item("Insulation Type") = InsulationTypeT.Text
        eDRow.Item("Cores") = CoreT.Text
        eDRow.Item("Screneed") = ScreneedT.Text
        eDRow.Item("Phase Conductor Material") = PhaseConductorT.Text
        eDRow.Item("System") = SystemT.Text
        eDRow.Item("Armour") = ArmourT.Text
        eDRow.Item("Armour Type") = ArmourTypeT.Text
        ' Both this column and the unit column below have two spaces between "Operating" and
        ' "Load"; any code that reads them back must use the same spelling.
        eDRow.Item("Operating  Load") = OperatingLoadT.Value
        eDRow.Item("Operating  Load Unit") = UnitT.Text
        eDRow.Item("Operating Voltage") = OperatingVoltageT.Text
        eDRow.Item("Operating PF") = OperatingPFT.Value
        eDRow.Item("Phase") = PhaseT.Text
        eDRow.Item("Nominal Voltage Drop Limit") = NominalVoltageDropLimitT.Value
        eDRow.Item("Cable Length") = CableLengthT.Value
        eDRow.Item("Short Circuit Current") = SCCurrentT.Value
        eDRow.Item("Trip Time for Switchgear") = TripTimeT.Value
        'LVButtons
        If (SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            ' Only the exact Checked state reaches this branch; Unchecked or any other
            ' ButtonCheckState falls through to False, so the column always receives a plain
            ' Boolean.
            eDRow.Item("Switchgear") = True
        Else
            eDRow.Item("Switchgear") = False
        End If
        eDRow.Item("Switchgear Type") = SwitchGearT.Text
        eDRow.Item("Switchgear Deration") = SwitchGearDFT.Value
        eDRow.Item("Installation Method") = InstalationMethodT.Text
        eDRow.Item("Ambient Temp") = AmbientTempT.Text
        eDRow.Item("Ambient Temp DF") = AmbientTempDFT.Value
        eDRow.Item("Ground Temp") = GroundTempT.Text
        eDRow.Item("Ground Temp DF") = GroundDFT.Value
        eDRow.Item("Group Factor") = GroupFactorDFT.Value
        eDRow.Item("Laying Depth") = LayingDepthT.Text
        eDRow.Item("Laying Depth DF") = LayingDFT.Value
        eDRow.Item("Soil Thermal Resistivity") = SoilThermalT.Text
        eDRow.Item("Soil Thermal Resistivity DF") = SoilDFT.Value
        eDRow.Item("Over All DF") = OverAllDFT.Value
        eDRow.Item("Selected DF") = SelectedDFT.Value


        ' As for the switchgear: Checked, the option taken as the calculation reads it, stores True.
        If (HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            eDRow.Item("% 3rd Harmonic") = True
        Else
            eDRow.Item("% 3rd Harmonic") = False
        End If
        ' The percentage is saved whatever the harmonics flag says, so a False flag can sit beside
        ' a non-zero percentage in the row.
        eDRow.Item("% 3rd Harmonic Current") = ThirdHarmonicPT.Value
        'HRButtons
        If (MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            eDRow.Item("Motorised") = True
        Else
            eDRow.Item("Motorised") = False
        End If
        ' The motor parameters below are likewise saved even when Motorised is False.
        eDRow.Item("Motor Efficiency") = MotorEfficiencyT.Value
        eDRow.Item("Starter") = StarterT.Text
        eDRow.Item("Starting PF") = StartingPFT.Value
        eDRow.Item("Starting Voltage Drop") = StartingVoltageDropLimitT.Value
        eDRow.Item("Inrush Current") = InrushAmpT.Value
        eDRow.Item("Load Factor") = LoadFactorT.Value
        eDRow.Item("Maximum No of Cable Size Permitted") = MaxNoCablesPermittedT.Value
        eDRow.Item("Minimum Cable Size Permitted") = MinimumCableSizeT.Text
        eDRow.Item("Maximum Cable Size Permitted") = MaximumCableSizeT.Text

        ' From here on, the values are whatever the result controls currently show. Nothing is
        ' recalculated, so saving before a calculation stores stale or default results.
        eDRow.Item("Resulting Full Load Current") = FullLoadCurrentTT.Value
        eDRow.Item("Resulting Over All Derated Current") = OverAllDeratedCurrentTT.Value
        eDRow.Item("Resulting Harmonics Current") = HarmonicsCurrentTT.Value
        eDRow.Item("Resulting Actual Short Circuit Current") = ActualSCCurrentTT.Value
        eDRow.Item("Resulting Motor Starting Current") = StartingCurrentTT.Value
        eDRow.Item("Resulting Nominal Voltage Drop") = NominalVoltageDropTT.Value
        eDRow.Item("Resulting Starting Voltage Drop") = StartingVoltageDropTT.Value
        ' These counts and sizes are assigned directly rather than through Text or Value, so the
        ' types of these members must suit the target columns or the assignment throws.
        eDRow.Item("Resulting No of Cables (Based on Loading Condition)") = NoOfCablesLoadT
        eDRow.Item("Resulting Cable Size (Based on Loading Condition)") = CableSizeLoadT
        eDRow.Item("Resulting No of Cables (Based on S C Condition)") = NoOfCablesSCRT
        eDRow.Item("Resulting Cable Size (Based on S C Condition)") = CableSizeSCRT
        eDRow.Item("Resulting No of Cables (Based on Nominal Voltage Drop)") = NoOfCablesVDT
        eDRow.Item("Resulting Cable Size (Based on Nominal Voltage Drop)") = CableSizeVDT
        eDRow.Item("Resulting No of Cables (Based on Starting Voltage Drop)") = NoOfCablesSVDT
        eDRow.Item("Resulting Cable Size (Based on Starting Voltage Drop)") = CableSizeSVDT
        eDRow.Item("Resulting No of Cables (Selection)") = NoOfCablesSelectedMVT
        eDRow.Item("Resulting Cable Size (Selection)") = CableSizeSelectedT
        eDRow.Item("Resulting Phase Conductor Size") = PhaseConductorSizeTT.Value
        ' Descriptive results are read from WatermarkText, not Text, so the stored value is the
        ' watermark the result box displays.
        eDRow.Item("Resulting Phase Conductor Material") = PhaseConductorMaterialTT.WatermarkText
        eDRow.Item("Resulting Cores") = CoresTT.WatermarkText
        eDRow.Item("Resulting Voltage Rating Earth") = VoltageRatingEarthTT.Value
        eDRow.Item("Resulting Voltage Rating UnEarth") = VoltageRatingUnEarthTT.Value
        eDRow.Item("Resulting Current Rating in Ground") = CurrentRatingGroundTT.Value
        eDRow.Item("Resulting Current Rating in Duct") = CurrentRatingDuctTT.Value
        eDRow.Item("Resulting Current Rating in Air") = CurrentRatingAirTT.Value
        eDRow.Item("Resulting Insulation Type") = InsulationTypeTT.WatermarkText
        eDRow.Item("Resulting System") = SystemTT.WatermarkText
        eDRow.Item("Resulting Armour") = ArmourTT.WatermarkText
        eDRow.Item("Resulting Armour Type") = ArmourTypeTT.WatermarkText
        eDRow.Item("Resulting S C Withstand Capacity") = ShortCircuitWithstandCapacityTT.Value
        eDRow.Item("Resulting Overall Diameter") = OverallDiameterTT.Value
        eDRow.Item("Resulting Overall Weight") = OverallWeightTT.Value
        eDRow.Item("Resulting Phase Conductor DC Resistance") = PhaseConductorDCResistancTT.Value
        eDRow.Item("Resulting Phase Conductor AC Resistance") = ResistanceTT.Value
        eDRow.Item("Resulting Phase Conductor AC Reactance") = ReactanceTT.Value
        eDRow.Item("Resulting Phase Conductor AC Capacitance") = CapacitanceTT.Value
        eDRow.Item("Resulting Conductor AC Impedance") = ImpedanceTT.Value
        eDRow.Item("Resulting Nominal Thickness of Outer Sheath") = NominalThicknessofOuterSheathTT.Value
        eDRow.Item("Resulting Protective Device Rating") = ProtectiveSwitchgearRatingTT.Value
        eDRow.Item("Resulting Supplier") = SupplierTT.WatermarkText
        ' Remarks holds four parts joined by CRLF in a fixed order: short-circuit withstand (kA),
        ' I²R loss, I²R loss percent, then the free remarks text. A reader must take the first
        ' three lines as the numbers and everything after them as remarks, since the remarks text
        ' can itself contain line breaks. The first line uses plain assignment, so any earlier
        ' content of dradaRioString is replaced.
        dradaRioString = Math.Round(kAWithStand.Value, 3).ToString
        dradaRioString &= vbCrLf & Math.Round(I2RLOSS.Value, 3).ToString
        dradaRioString &= vbCrLf & Math.Round(I2RLOSSP.Value, 3).ToString
        dradaRioString &= vbCrLf & RemarksT.Text
        ' The four parts go into the single Remarks column, so no separate columns exist for the
        ' withstand or loss figures.
        eDRow.Item("Remarks") = dradaRioString
    End Sub


End Class
