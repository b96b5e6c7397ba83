' Runs the low-voltage cable sizing when ResultB is clicked: it checks the inputs and the
' phase/core pairing, works out the full-load, starting, neutral and derated currents and the
' short-circuit level, then narrows the cable library to rows matching the chosen construction and
' sorts them by conductor size. Up to four searches then scan that sorted view from the smallest
' size, raising the parallel-run count from the permitted minimum until a row passes: current
' rating, nominal voltage drop, starting voltage drop, and all of these together. The combined
' result fills the summary text, the loss figures and the results grid, and a protective device
' rating is then picked from the device library. Form fields such as eDDataTableView and
' eDRecordNo carry the current view and row between these stages. The labels reached by GoTo
' depend on eDRecordNo still pointing at the row that matched.
Imports Newtonsoft.Json
Imports Telerik.WinControls
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' Both result tabs stay disabled and ResultB.Tag stays empty until control reaches the end
        ' of this handler; every Exit Sub below leaves them that way.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        ResultB.Tag = ""

        ' The handler stops when dradaRioInputValidityCheck returns False for this list of input
        ' controls.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {TripTimeT, StartingVoltageDropLimitT, StartingPFT, SelectedDFT, SCCurrentT, OperatingPFT, OperatingLoadT, NominalVoltageDropLimitT, MotorEfficiencyT, LoadFactorT, InrushAmpT, GroupFactorDFT, CableLengthT, SwitchGearDFT, MaxNoCablesPermittedT, ThirdHarmonicPT}) = False Then Exit Sub

        ' Single-phase runs reject 3.5C and 4C cores and three-phase runs reject 2C; any other
        ' PhaseT text skips both checks.
        If PhaseT.Text = "1" Then
            If CoreT.Text = "3.5C" Or CoreT.Text = "4C" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Cable Core Configuration Is Not Suitable For Single Phase System", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
        ElseIf PhaseT.Text = "3" Then
            If CoreT.Text = "2C" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Cable Core Configuration Is Not Suitable For Three Phase System", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        'Full Load Current Analysis
        FullLoadCurrentTT.Value = dradaRioACCurrent(UnitT.Text, OperatingLoadT.Value, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(OperatingVoltageT.Text), OperatingPFT.Value)

        ' With MotorisedCB unchecked, the computed current is scaled by efficiency and load factor
        ' and a starting current is derived; for example, 100 A at 90 % efficiency and load factor
        ' 0.8 gives 100 × 100/90 × 0.8 = 88.9 A.
        If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
            ' A motor-side star-delta starter also divides by √3, so the same inputs give 51.3 A.
            If StarterT.Text = "STAR - DELTA (MOTOR SIDE)" Then
                FullLoadCurrentTT.Value = FullLoadCurrentTT.Value * (100 / MotorEfficiencyT.Value) * LoadFactorT.Value / Math.Sqrt(3)
            Else
                FullLoadCurrentTT.Value = FullLoadCurrentTT.Value * (100 / MotorEfficiencyT.Value) * LoadFactorT.Value
            End If

            ' Starting current is the adjusted full-load current times InrushAmpT, e.g. 88.9 A × 6
            ' = 533.3 A; it feeds the starting-voltage-drop searches.
            StartingCurrentTT.Value = FullLoadCurrentTT.Value * InrushAmpT.Value

        Else
            ' Starting current is zeroed and marked not applicable, and the later searches then
            ' skip every starting-voltage-drop test.
            StartingCurrentTT.Value = 0
            StartingCurrentTT.WatermarkText = "Not Applicable"
        End If

        ' Harmonic handling runs only when HarmonicsCB is unchecked; a three-core cable on a
        ' three-phase system stops the calculation, since the dialog asks for a neutral conductor
        ' to carry the neutral current.
        If HarmonicsCB.Checked = ButtonCheckState.Unchecked Then
            If CoreT.Text = "3C" And PhaseT.Text = "3" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Three Core Cables Are Not Suitable To Harmonics Loads", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Neutral Conductor Required For Neutral Current", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                ' Third-harmonic currents of the three phases add in the neutral, hence the factor
                ' 3: 100 A with 40 % third harmonic gives 100 × 0.40 × 3 = 120 A. This uses the
                ' full-load current before any band below changes it.
                NeutralCurrentTT.Value = FullLoadCurrentTT.Value * (ThirdHarmonicPT.Value / 100) * 3

                ' These are bands of third harmonic content. Up to 15 % the current is left as is.
                ' Above 15 % and up to 33 % it is divided by 0.86, so 100 A becomes 116.3 A; above
                ' 33 % the neutral current is used instead, divided by 0.86 up to 45 % and by 1
                ' above. Only 1C and 4C cables pass above 15 %. A value of 0 matches no band and
                ' leaves the current unchanged.
                If ThirdHarmonicPT.Value > 0 And ThirdHarmonicPT.Value <= 15 Then
                    'No Derating Is Required For Three Phase Circuit Cables
                    FullLoadCurrentTT.Value = FullLoadCurrentTT.Value
                ElseIf ThirdHarmonicPT.Value > 15 And ThirdHarmonicPT.Value <= 33 Then
                    'Derating Factor As Per Neutral Conductor = Phase Conductor
                    If CoreT.Text = "1C" Or CoreT.Text = "4C" Then
                        FullLoadCurrentTT.Value = FullLoadCurrentTT.Value / 0.86
                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                ElseIf ThirdHarmonicPT.Value > 33 And ThirdHarmonicPT.Value <= 45 Then
                    'Derating Factor As Per Neutral Conductor = Phase Conductor
                    If CoreT.Text = "1C" Or CoreT.Text = "4C" Then
                        ' From this band on, the neutral current replaces the phase current as the
                        ' sizing current; the 120 A from the example above becomes 120 / 0.86 =
                        ' 139.5 A.
                        FullLoadCurrentTT.Value = NeutralCurrentTT.Value / 0.86
                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                ElseIf ThirdHarmonicPT.Value > 45 Then
                    'Derating Factor As Per Neutral Conductor = Phase Conductor
                    If CoreT.Text = "1C" Or CoreT.Text = "4C" Then
                        ' Above 45 % the neutral current is used undivided, e.g. 100 A with 50 %
                        ' third harmonic gives 150 A.
                        FullLoadCurrentTT.Value = NeutralCurrentTT.Value / 1
                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
            End If
        Else
            ' Skipping harmonics leaves NeutralCurrentTT's value unset here and only marks it not
            ' applicable.
            NeutralCurrentTT.WatermarkText = "Not Applicable"
        End If

        'Derated Phase Current
        OverAllDeratedCurrentTT.Value = FullLoadCurrentTT.Value / SelectedDFT.Value

        'Actual Short Circuit Withstand Capacity at Cable
        ActualSCCurrentTT.Value = SCCurrentT.Value * Math.Sqrt(TripTimeT.Value)

        'For Selected Cable Data Reading
        Try

            ' The derated current above is the sizing current divided by SelectedDFT (100 A / 0.8
            ' = 125 A). The short-circuit level is scaled by the square root of the trip time (50
            ' kA at 0.25 s gives 25 kA). Both feed the filters and searches below.
            eDDataTableView = New System.Data.DataView(dradaRioLibraryDataSet.Tables("Cable Data LV"))

            ' eDRecordNo is the shared row index that each search below leaves on its matching
            ' row.
            eDRecordNo = 0

            ' Each RowFilter assignment replaces the previous one, so these checks test one
            ' attribute at a time against the whole table and report the first attribute that has
            ' no rows at all; the combined filter comes later.
            eDDataTableView.RowFilter = "[Phase Conductor Material] ='" & PhaseConductorT.Text & "'"

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Cable Phase Conductor Configuration Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            eDDataTableView.RowFilter = "[Insulation Type] = '" & InsulationTypeT.Text & "'"

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Insulation Type Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            eDDataTableView.RowFilter = "[Cores] ='" & CoreT.Text & "'"

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Cores Configuration Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            eDDataTableView.RowFilter = "[Armour] = '" & ArmourT.Text & "'"

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Armour Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            eDDataTableView.RowFilter = "[Armour Type] = '" & ArmourTypeT.Text & "'"

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Armour Type Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Numbers are written with the invariant culture so the filter expression always gets
            ' a dot as the decimal separator, whatever the user's regional settings.
            eDDataTableView.RowFilter = "[Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Calculated Cable Short Circuit Withstand Capacity (kA) For Given " _
                                 & "Pramaters Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' OperatingVoltageT holds volts; VB's / divides in floating point, so the comparison
            ' is in kV and 415 V needs a rating of at least 0.415 kV.
            eDDataTableView.RowFilter = "[Voltage Rating (kV)] >=" & (Convert.ToInt32(OperatingVoltageT.Text) / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture)

            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Voltage Rating (kV) Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' ALL skips both this supplier check and the supplier clause in the combined filter.
            If SupplierT.Text <> "ALL" Then
                eDDataTableView.RowFilter = "[Supplier] ='" & SupplierT.Text & "'"

                If eDDataTableView.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Brand Data Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            If SupplierT.Text = "ALL" Then
                ' The combined filter applies every attribute together plus the MinimumCableSizeT
                ' to MaximumCableSizeT conductor range, so it can still be empty even though each
                ' single check passed.
                eDDataTableView.RowFilter = "[Phase Conductor Material]='" & PhaseConductorT.Text & "' And [Insulation Type]='" & InsulationTypeT.Text & "' And [Cores]='" & CoreT.Text & "'And [Armour]='" & ArmourT.Text & "'And [Armour Type]='" & ArmourTypeT.Text & "'And " _
                                  & "[Short Circuit Withstand Capacity (kA)]>=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Voltage Rating (kV)] >=" & (Convert.ToInt32(OperatingVoltageT.Text) / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                  & "And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            Else
                eDDataTableView.RowFilter = "[Phase Conductor Material]='" & PhaseConductorT.Text & "' And [Insulation Type]='" & InsulationTypeT.Text & "' And [Cores]='" & CoreT.Text & "'And [Armour]='" & ArmourT.Text & "'And [Armour Type]='" & ArmourTypeT.Text & "'And " _
                                 & "[Short Circuit Withstand Capacity (kA)]>=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Voltage Rating (kV)] >=" & (Convert.ToInt32(OperatingVoltageT.Text) / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                 & "And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Supplier] ='" & SupplierT.Text & "'"
            End If

            ' Ascending size order is what makes each search below, scanning from index 0, return
            ' the smallest size that qualifies.
            eDDataTableView.Sort = "[Phase Conductor Size (sq mm)]"

            'No Of Cables For Short Circuit Withstand Condition
            NoOfCablesLVSCRT = MinNoCablesPermittedT.Value

            ' Every remaining row already meets the short-circuit withstand filter, so the
            ' smallest one, at index 0, is the short-circuit result at the minimum permitted
            ' count.
            If eDDataTableView.Count <= 0 Then
                NoOfCablesSCRTT.WatermarkText = "0.0"
                CableSizeLVSCRT = "0.0"
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Cable Size Is Not Available in Library For Selected CONFIGURATION", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                CableSizeLVSCRT = eDDataTableView(0).Item("Phase Conductor Size (sq mm)")
                NoOfCablesSCRTT.WatermarkText = NoOfCablesLVSCRT & " No. X " & CableSizeLVSCRT & " mm²" & ""
            End If

            'No Of Cables For Maximum Designed (Operating) Load Current Condition
            NoOfCablesLoadLVT = MinNoCablesPermittedT.Value
LV1:
            ' Scans sizes smallest first for a row whose rating for the chosen installation
            ' method, times the run count, covers the derated current; GoTo LV2 leaves eDRecordNo
            ' on that row. With 125 A and ratings of 50, 80 and 100 A, one run fails everywhere
            ' and two runs pass at 80 A (160 A).
            For eDRecordNo = 0 To eDDataTableView.Count - 1

                ' Rows with a null rating for the chosen method are skipped, and
                ' InstalationMethodT text other than Ground, Duct or Air matches no branch, so no
                ' row passes. Column lookup by name falls back to a case-insensitive match, so
                ' "in" and "In" reach the same column.
                If InstalationMethodT.Text = "Ground" Then
                    If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Ground (Amp)")) = False Then
                        If eDDataTableView(eDRecordNo).Item("Current Rating in Ground (Amp)") * NoOfCablesLoadLVT >= OverAllDeratedCurrentTT.Value Then
                            NoOfCablesLoadLVT = NoOfCablesLoadLVT
                            GoTo LV2
                        End If
                    End If

                ElseIf InstalationMethodT.Text = "Duct" Then
                    If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Duct (Amp)")) = False Then
                        If eDDataTableView(eDRecordNo).Item("Current Rating in Duct (Amp)") * NoOfCablesLoadLVT >= OverAllDeratedCurrentTT.Value Then
                            NoOfCablesLoadLVT = NoOfCablesLoadLVT
                            GoTo LV2
                        End If
                    End If

                ElseIf InstalationMethodT.Text = "Air" Then
                    If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Air (Amp)")) = False Then
                        If eDDataTableView(eDRecordNo).Item("Current Rating In Air (Amp)") * NoOfCablesLoadLVT >= OverAllDeratedCurrentTT.Value Then
                            NoOfCablesLoadLVT = NoOfCablesLoadLVT
                            GoTo LV2
                        End If
                    End If
                End If

            Next

            ' No size passed at this count, so one parallel run is added and the scan restarts
            ' from the smallest size; the search stops with a dialog once the count exceeds
            ' MaxNoCablesPermittedT.
            NoOfCablesLoadLVT = NoOfCablesLoadLVT + 1

            If NoOfCablesLoadLVT > MaxNoCablesPermittedT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Cables Obtained For Actual Loading Condition Are More Than Given Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Max. No. Of Cable Option Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                GoTo LV1
            End If
LV2:
            ' eDRecordNo still holds the row the loop jumped out on.
            CableSizeLVLoadT = eDDataTableView(eDRecordNo).Item("Phase Conductor Size (sq mm)")
            NoOfCablesLoadTT.WatermarkText = NoOfCablesLoadLVT & " No. X " & CableSizeLVLoadT & " mm²" & ""

            'No Of Cables For Nominal Voltage Drop condition
            NoOfCablesLVVDT = MinNoCablesPermittedT.Value

' Per-km resistance and reactance are divided by 1000 to give per-metre values. The result of
' dradaRioACVoltageDrop is scaled by cable length, divided by the run count and expressed as a
' percentage of OperatingVoltageT, whose text VB converts to a number in the arithmetic. The first
' size whose drop is strictly below the limit wins; otherwise the count rises as in the load
' search.
NO1:        For eDRecordNo = 0 To eDDataTableView.Count - 1

                ResistanceTT.Value = eDDataTableView(eDRecordNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                ReactanceTT.Value = eDDataTableView(eDRecordNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")

                NominalVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, FullLoadCurrentTT.Value, (ResistanceTT.Value / 1000), OperatingPFT.Value, _
                                               (ReactanceTT.Value / 1000), Convert.ToDouble(PhaseT.Text)) * CableLengthT.Value / NoOfCablesLVVDT * 100 / OperatingVoltageT.Text

                If NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                    NoOfCablesLVVDT = NoOfCablesLVVDT
                    GoTo NO2
                End If

            Next

            NoOfCablesLVVDT = NoOfCablesLVVDT + 1

            If NoOfCablesLVVDT > MaxNoCablesPermittedT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Nominal Voltage Drop Calculations: Change Max. No. Of Cable Option Input Parameters and Recheck", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                GoTo NO1
            End If
NO2:
            CableSizeLVVDT = eDDataTableView(eDRecordNo).Item("Phase Conductor Size (sq mm)")
            NoOfCablesVDTT.WatermarkText = NoOfCablesLVVDT & " No. X " & CableSizeLVVDT & " mm²" & ""

            'No Of Cables For Starting Voltage Drop condition
            If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
                ' This is the same search using the starting current and starting power factor
                ' against the starting-drop limit; it runs only when MotorisedCB is unchecked,
                ' which is where a starting current was computed.
                NoOfCablesLVSVDT = MinNoCablesPermittedT.Value
SV1:            For eDRecordNo = 0 To eDDataTableView.Count - 1

                    ResistanceTT.Value = eDDataTableView(eDRecordNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                    ReactanceTT.Value = eDDataTableView(eDRecordNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")


                    StartingVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, StartingCurrentTT.Value, (ResistanceTT.Value / 1000), StartingPFT.Value, _
                                                       (ReactanceTT.Value / 1000), Convert.ToDouble(PhaseT.Text)) * CableLengthT.Value / NoOfCablesLVSVDT * 100 / OperatingVoltageT.Text

                    If StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                        NoOfCablesLVSVDT = NoOfCablesLVSVDT
                        GoTo SV2
                    End If

                Next

                NoOfCablesLVSVDT = NoOfCablesLVSVDT + 1

                If NoOfCablesLVSVDT > MaxNoCablesPermittedT.Value Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Starting Voltage Drop Calculations: Change Max. No. Of Cable Option Input Parameters and Recheck", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    GoTo SV1
                End If
SV2:
                CableSizeLVSVDT = eDDataTableView(eDRecordNo).Item("Phase Conductor Size (sq mm)")
                NoOfCablesSVDTT.WatermarkText = NoOfCablesLVSVDT & " No. X " & CableSizeLVSVDT & " mm²" & ""

            Else
                ' With no starting search, the starting size is set to "0" and the starting
                ' outputs are marked not applicable.
                CableSizeLVSVDT = "0"
                StartingCurrentTT.WatermarkText = "Not Applicable"
                NoOfCablesSVDTT.WatermarkText = "Not Applicable"
                StartingVoltageDropTT.WatermarkText = "Not Applicable"
            End If

            'No Of Cables For All condition Combined
            NoOfCablesSelectedLVT = MinNoCablesPermittedT.Value
nosLV:
            ' Combined search: a single count and size must satisfy the current rating and nominal
            ' drop together, and the starting drop too when MotorisedCB is unchecked, so it can
            ' need more runs or a larger size than any single search. ResistanceTT and ReactanceTT
            ' are set at the top of each pass, so after the jump they hold the chosen row's
            ' values, which the I²R loss below reads.
            For eDRecordNo = 0 To eDDataTableView.Count - 1

                ResistanceTT.Value = eDDataTableView(eDRecordNo).Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
                ReactanceTT.Value = eDDataTableView(eDRecordNo).Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")


                NominalVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, FullLoadCurrentTT.Value, (ResistanceTT.Value / 1000), OperatingPFT.Value, _
                                               (ReactanceTT.Value / 1000), Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesSelectedLVT * 100 / OperatingVoltageT.Text)

                ' Checked means no starting current was computed, so only the current rating and
                ' nominal drop are tested here.
                If MotorisedCB.Checked = ButtonCheckState.Checked Then
                    If InstalationMethodT.Text = "Ground" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Ground (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating in Ground (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If

                    ElseIf InstalationMethodT.Text = "Duct" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Duct (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating in Duct (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If

                    ElseIf InstalationMethodT.Text = "Air" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Air (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating in Air (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If
                    End If

                Else


                    StartingVoltageDropTT.Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, StartingCurrentTT.Value, (ResistanceTT.Value / 1000), StartingPFT.Value, _
                                                       (ReactanceTT.Value / 1000), Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesSelectedLVT * 100 / OperatingVoltageT.Text)

                    If InstalationMethodT.Text = "Ground" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Ground (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating in Ground (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If

                    ElseIf InstalationMethodT.Text = "Duct" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Duct (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating in Duct (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If

                    ElseIf InstalationMethodT.Text = "Air" Then
                        If IsDBNull(eDDataTableView(eDRecordNo).Item("Current Rating In Air (Amp)")) = False Then
                            If eDDataTableView(eDRecordNo).Item("Current Rating In Air (Amp)") * NoOfCablesSelectedLVT >= OverAllDeratedCurrentTT.Value _
                                And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                                GoTo NosLVAV
                            End If
                        End If
                    End If
                End If

            Next

            ' Each full pass without a match adds one run and rescans from the smallest size.
            NoOfCablesSelectedLVT = NoOfCablesSelectedLVT + 1
            GoTo nosLV
NosLVAV:
            ' A motor-side star-delta starter doubles the final count, e.g. 2 runs become 4; only
            ' this combined result is doubled, not the separate search results shown above.
            If MotorisedCB.Checked = ButtonCheckState.Unchecked And StarterT.Text = "STAR - DELTA (MOTOR SIDE)" Then
                NoOfCablesSelectedLVT = NoOfCablesSelectedLVT * 2
            End If

            CableSizeSelectedLVT = eDDataTableView(eDRecordNo).Item("Phase Conductor Size (sq mm)")
            NoOfCablesSelectedTT.WatermarkText = NoOfCablesSelectedLVT & " No. X " & CableSizeSelectedLVT & " mm²" & ""

            ' The summary reads the cores, size, conductor material, insulation, voltage rating
            ' and armour from the chosen row.
            ResultantParametersG.ValuesPrimary.Description = NoOfCablesSelectedLVT & " Nos. x " & eDDataTableView(eDRecordNo).Item("Cores") & " x " & eDDataTableView(eDRecordNo).Item("Phase Conductor Size (sq mm)") _
                & " mm² " & eDDataTableView(eDRecordNo).Item("Phase Conductor Material") & "(" & eDDataTableView(eDRecordNo).Item("Insulation Type") & ") (" & eDDataTableView(eDRecordNo).Item("Voltage Rating (kV)") & "kV) (" _
                & eDDataTableView(eDRecordNo).Item("Armour") & ")"

            ' eDRowNoLV keeps the chosen index for eDCableDataGridUpdate and for selecting the
            ' same row in the grid below.
            eDRowNoLV = eDRecordNo
            eDCableDataGridUpdate()

            If PhaseT.Text = "1" Then
                ' Loss in kW: each of n runs carries I/n through L × R/1000 ohms (L in metres
                ' against the per-km column), giving I²R/n per conductor, times 2 conductors for
                ' single phase or 3 for three phase. For 100 A, 2 runs, 200 m and 0.193 Ω/km: 2500
                ' × 0.0386 × 2 = 193 W per conductor, and × 3 = 0.579 kW.
                I2RLOSS.Value = 2 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedLVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedLVT)) * (CableLengthT.Value * ResistanceTT.Value / 1000 * NoOfCablesSelectedLVT) / 1000
            Else
                I2RLOSS.Value = 3 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedLVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedLVT)) * (CableLengthT.Value * ResistanceTT.Value / 1000 * NoOfCablesSelectedLVT) / 1000
            End If

            ' Loss is given as a percentage of the load in kW: KVA is multiplied by the power
            ' factor, HP by 0.746, and AMP goes through dradaRioACPower divided by 1000. For
            ' example, 0.579 kW on a 50 kW load gives 1.16 %. KVAR gets 0.
            Select Case UnitT.Text
                Case "KW"
                    I2RLOSSP.Value = I2RLOSS.Value / OperatingLoadT.Value * 100

                Case "KVA"
                    I2RLOSSP.Value = I2RLOSS.Value / (OperatingLoadT.Value * OperatingPFT.Value) * 100

                Case "KVAR"
                    I2RLOSSP.Value = 0

                Case "HP"
                    I2RLOSSP.Value = I2RLOSS.Value / (OperatingLoadT.Value * 0.746) * 100

                Case "AMP"
                    I2RLOSSP.Value = I2RLOSS.Value / ((dradaRioACPower(PhaseT.Text, Convert.ToDouble(OperatingVoltageT.Text), FullLoadCurrentTT.Value, OperatingPFT.Value)) / 1000) * 100

                Case Else
                    I2RLOSSP.Value = I2RLOSS.Value / OperatingLoadT.Value * 100

            End Select

            'Maximum Short Circuit Capacity
            kAWithStand.Value = dradaRioSCThroughConductor(SCCurrentT.Value, ImpedanceTT.Value, _
                                                NoOfCablesSelectedLVT, CableLengthT.Value, Convert.ToDouble(OperatingVoltageT.Text))

            ' The SelectionChanged handler is detached while the data source and current cell
            ' change and reattached afterwards, so rebinding does not trigger it.
            RemoveHandler SelectCableDataGridTT.SelectionChanged, AddressOf SelectCableDataGridTT_SelectionChanged
            ' ToTable copies only the filtered rows in sorted order, so grid row indexes match
            ' view indexes and eDRowNoLV selects the chosen cable.
            SelectCableDataGridTT.DataSource = eDDataTableView.ToTable("Cable Data LV")

            ' These columns are only hidden from view; they remain in the bound table.
            SelectCableDataGridTT.Columns("PID").Visible = False
            SelectCableDataGridTT.Columns("ID").Visible = False
            SelectCableDataGridTT.Columns("VNO").Visible = False
            SelectCableDataGridTT.Columns("VDATE").Visible = False
            SelectCableDataGridTT.Columns("Remarks").Visible = False

            SelectCableDataGridTT.CurrentCell = SelectCableDataGridTT.Rows(eDRowNoLV).Cells(5)
            SelectCableDataGridTT.FirstDisplayedScrollingRowIndex = eDRowNoLV

            SelectCableDataGridTT.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            AddHandler SelectCableDataGridTT.SelectionChanged, AddressOf SelectCableDataGridTT_SelectionChanged

            ' With SwitchgearCB unchecked a device rating is picked; eDDataTableView is reassigned
            ' to the device view, so from here on the field no longer refers to the cable view.
            If SwitchgearCB.Checked = ButtonCheckState.Unchecked Then
                ProtectiveSwitchgearRatingTT.Value = 0

                eDDataTableView = New System.Data.DataView(dradaRioDeviceLibraryDataSet.Tables(SwitchGearT.Text))

                ' The filter keeps ratings above the full-load current divided by SwitchGearDFT,
                ' and the loop also requires a rating above the full-load current itself. With 100
                ' A and a factor of 0.8 the floor is 125 A, so from 125, 160 and 200 A the pick is
                ' 160 A. With a factor of 1.25 the filter floor is 80 A, but the loop still skips
                ' anything up to 100 A.
                eDDataTableView.RowFilter = "[Device Name] ='" & SwitchGearT.Text & "' And [Current Rating (Amp)] > " & (FullLoadCurrentTT.Value / SwitchGearDFT.Value).ToString(System.Globalization.CultureInfo.InvariantCulture)

                eDDataTableView.Sort = "[Current Rating (Amp)]"

                For eDRecordNo = 0 To eDDataTableView.Count - 1

                    If eDDataTableView(eDRecordNo).Item("Current Rating (Amp)") > FullLoadCurrentTT.Value Then
                        ProtectiveSwitchgearRatingTT.Value = eDDataTableView(eDRecordNo).Item("Current Rating (Amp)")
                        ' Exit Try leaves the block on the first, and so smallest, match, skipping
                        ' the Not Available watermark below.
                        Exit Try
                    End If

                Next

                ProtectiveSwitchgearRatingTT.WatermarkText = "Not Available"
            Else
                ProtectiveSwitchgearRatingTT.WatermarkText = "Not Applicable"
            End If

        Catch ex As Exception
            ' Any exception raised inside the Try is shown in a dialog, and execution then
            ' continues with the lines after End Try.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Cable Data Error", "", MessageBoxIcon.Information)
        End Try

        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True

        ' The "*" in TextExtra and the Calculated tag are set only when control reaches this
        ' point, either through the normal path or after the Catch.
        Me.TextExtra = "*"

        ResultB.Tag = "Calculated"

        eDTabControl.SelectedIndex = 1

    End Sub

End Class
