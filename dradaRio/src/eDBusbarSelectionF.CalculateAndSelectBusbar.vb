' Sizes a busbar run from the form's inputs. It computes full-load, starting and derated currents,
' filters the busbar library into two grids, and picks the first row and the fewest parallel runs
' (1 to 5) whose percentage voltage drops stay within the limits. It then picks a protective
' switchgear rating. eDCalculate checks one row at one run count and writes its figures straight
' into the result boxes, so the form shows whatever it last computed. Picking another row in
' eDSelectBusbarDGTT reruns that check through its SelectionChanged handler, which reads the
' currents left by the last ResultB click, so that click must come first.
Imports System.Data.OleDb
Imports eDCrypt
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Steps run in a fixed order: the derated currents must exist before the library filter and
    ''' the drop check use them, and the overall derated current must exist before the switchgear
    ''' pick.
    ''' </summary>
    Private Sub ResultB_Click(sender As System.Object, e As System.EventArgs) Handles ResultB.Click
        ' Both tabs are disabled first, so any early exit below leaves the results pages closed
        ' until a run reaches the end.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        ' *** Input Data Validity Check
        If dradaRioGlobals.dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                                      TripTimeT, StartingVoltageDropLimitT, StartingPFT, SCCurrentT, OperatingPFT, OperatingLoadT, _
                                                      NominalVoltageDropLimitT, MotorEfficiencyT, LoadFactorT, InrushCurrentT, BusbarLengthT, _
                                                      DeratingFactorT, ThdDFT, SwitchGearDFT) = False Then Exit Sub

        ' *** Full Load Current Calculation *** '
        FullLoadCurrentTT.Value = dradaRioGlobals.dradaRioACCurrent(UnitT.Text, OperatingLoadT.Value, PhaseT.Text, OperatingVoltageT.Text, OperatingPFT.Value)

        ' *** Actual Short Circuit Current Calculation *** '
        ActualSCCurrentTT.Value = SCCurrentT.Value * Math.Sqrt(TripTimeT.Value)

        ' The unchecked state runs the efficiency and load factor branch. Starting current is
        ' built from the already rescaled full load current: 100 A
        ' at 90 % efficiency, load factor 1 and inrush 6 gives 111.1 A full load and 666.7 A
        ' starting.
        If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
            ' **** Full Load Current Re-Calculation *** '
            FullLoadCurrentTT.Value = FullLoadCurrentTT.Value * (100 / MotorEfficiencyT.Value) * LoadFactorT.Value
            ' *** Starting Current Calculation *** '
            StartingCurrentTT.Value = FullLoadCurrentTT.Value * InrushCurrentT.Value
        Else
            StartingCurrentTT.WatermarkText = "Not Applicable"
            StartingVoltageDropTT.WatermarkText = "Not Applicable"
        End If


        ' The harmonic factor divides the full-load current, and the derating factor then divides
        ' the overall current again, so the two stack. A 100 A full-load current with ThdDFT 0.9
        ' and DeratingFactorT 0.8 gives 111.1 A harmonic, 125 A temperature and 138.9 A overall.
        ' With harmonics checked, the overall current is 100 / 0.8 = 125 A.
        If HarmonicsCB.Checked = ButtonCheckState.Unchecked Then
            ' *** Harmonic Derated Current Calculation *** '
            HarmonicDeratedCurrentTT.Value = FullLoadCurrentTT.Value / ThdDFT.Value
            OverallDeratedCurrentTT.Value = HarmonicDeratedCurrentTT.Value
        Else
            ' Only the watermark is set here; the box's Value is left as it was.
            HarmonicDeratedCurrentTT.WatermarkText = "Not Applicable"
            OverallDeratedCurrentTT.Value = FullLoadCurrentTT.Value
        End If

            ' *** Temperature Derated Current Calculation *** '
        TempDeratedCurrentTT.Value = FullLoadCurrentTT.Value / DeratingFactorT.Value


            ' *** Overall Derated Current Calculation *** '
        OverallDeratedCurrentTT.Value = OverallDeratedCurrentTT.Value / DeratingFactorT.Value

        ' *** Busbar Selection *** '
        If BusbarConfigurationsG.ValuesPrimary.Description = "[Not Selected]" Then
            ' This grid gets the same filter text as the next one. Volts are turned into kV (415 V
            ' gives 0.415), and numbers are written with the invariant culture so the filter
            ' always sees a dot as the decimal separator. The current rating must be strictly
            ' above the overall derated current.
            eDSelectBusbarDGT.LoadFilter("[Insulation]= '" & InsulationT.Text & "' And [Voltage Rating (kV)] >= " & (OperatingVoltageT.Text / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                          & " And [Phase Conductor Material]='" & PhaseConductorMaterialT.Text & "' And [Phase]='" & PhaseT.Text _
                                          & "' And [Pole Configuration]='" & PoleConfigurationT.Text & "' AND [Current Rating (Amp)] > " & OverallDeratedCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture), Nothing)
            eDSelectBusbarDGTT.LoadFilter("[Insulation]= '" & InsulationT.Text & "' And [Voltage Rating (kV)] >= " & (OperatingVoltageT.Text / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                          & " And [Phase Conductor Material]='" & PhaseConductorMaterialT.Text & "' And [Phase]='" & PhaseT.Text _
                                          & "' And [Pole Configuration]='" & PoleConfigurationT.Text & "' AND [Current Rating (Amp)] > " & OverallDeratedCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture), Nothing)

            ' An empty grid means no library busbar meets the filter, and the routine stops with
            ' the tabs still disabled.
            If eDSelectBusbarDGT.RowCount <= 0 Then
                dradaRioGlobals.dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Busbar Configuration Is Not Available In Library", _
                                              MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                             "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Proper Configuration From Library OR Update Library", _
                                             Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            End If

            ' *** Selection Of Parallel Busbars *** '
        For pp1 = 1 To 5
                ' Run counts form the outer loop, so fewer parallel runs beat row order: any row
                ' passing with one run is taken before any row is tried with two. Within one
                ' count, rows are tried in grid order and the first pass is used.
                For pp = 0 To eDSelectBusbarDGT.Rows.Count - 1
                    If eDCalculate(eDSelectBusbarDGT.Rows(pp), pp1) = True Then
                        ' The handler is detached so this selection does not recompute from one
                        ' run or show its own dialog. The row is made current: a selection alone
                        ' is lost when the results page first shows the grid.
                        RemoveHandler eDSelectBusbarDGTT.SelectionChanged, AddressOf eDSelectBusbarDGTT_SelectionChanged
                        ' The row index from eDSelectBusbarDGT is reused in eDSelectBusbarDGTT,
                        ' which relies on both grids listing the same rows in the same order.
                        eDSelectBusbarDGTT.CurrentCell = eDSelectBusbarDGTT.Rows(eDSelectBusbarDGT.Rows(pp).Index).Cells("Current Rating (Amp)")
                        ' eDSelectedBusbar reads the first selected row of this grid, so it runs
                        ' only after the row has been made current.
                        eDSelectedBusbar()
                        AddHandler eDSelectBusbarDGTT.SelectionChanged, AddressOf eDSelectBusbarDGTT_SelectionChanged

                        ' The drop boxes still hold the passing row's figures, because nothing
                        ' recomputes them between eDCalculate returning True and this jump.
                        GoTo p
                    End If
                Next
            ' This check sits inside the outer loop, so it fires only after every row has failed
            ' at five runs; lower counts just move on.
            If pp1 >= 5 Then
                ' The result boxes are left holding the figures of the last row tried at five
                ' runs.
                dradaRioGlobals.dradaRioTaskDLG(dradaRioErrorMsgHeader(13), "No. Of Parallel Busbars Is More Than 5. Check Input Parameters", _
                                              MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "No. Of Parallel Busbars Shall Not Be More Than 4", _
                                              Nothing, MessageBoxIcon.Asterisk)
                        Exit Sub
                    End If
            Next
        Else
            ' A configuration picked in the library grid is taken as it is, with no drop check in
            ' this branch. When this changes the selection in eDSelectBusbarDGTT, its
            ' SelectionChanged handler fills the details and searches the run count. This branch
            ' needs a selected row in eDSelectBusbarDGT.
            eDSelectBusbarDGTT.Rows(eDSelectBusbarDGT.SelectedRows(0).Index).Selected = True
            eDSelectBusbarDGTT.FirstDisplayedScrollingRowIndex = eDSelectBusbarDGT.SelectedRows(0).Index
        End If
' Reached by the jump after a passing row, or by falling through the Else branch.
p:

        If SwitchgearCB.Checked = ButtonCheckState.Unchecked Then
            ' The switchgear table is looked up by the name in SwitchGearT. The filter and sort
            ' set below stay on that table's DefaultView after this routine ends.
            Dim BusbarSwitchGearDT As DataTable = dradaRioGlobals.dradaRioDeviceLibraryDataSet.Tables(SwitchGearT.Text)
            ' With an overall current of 138.9 A and SwitchGearDFT 0.8, the filter keeps ratings
            ' of at least 173.6 A, and the ascending sort puts the smallest first. From a library
            ' of 160, 200 and 250 A this yields 200 A.
            BusbarSwitchGearDT.DefaultView.RowFilter = "[Current Rating (Amp)] >= " & (OverallDeratedCurrentTT.Value / SwitchGearDFT.Value).ToString(System.Globalization.CultureInfo.InvariantCulture)
            BusbarSwitchGearDT.DefaultView.Sort = "[Current Rating (Amp)]"

            ' With SwitchGearDFT above 1 the filter can keep ratings below the overall current. At
            ' 1.25 the bound is 111.1 A, so a 125 A row is skipped by the check below and 160 A is
            ' taken.
            For iSW = 0 To BusbarSwitchGearDT.DefaultView.Count - 1
                    ' When SwitchGearDFT is at most 1, every kept row also exceeds the overall
                    ' current, so the first row wins. If no row qualifies, the routine stops
                    ' without results.
                    If BusbarSwitchGearDT.DefaultView(iSW).Item("Current Rating (Amp)") > OverallDeratedCurrentTT.Value Then
                    ProtectiveSwitchGearRatingTT.Value = BusbarSwitchGearDT.DefaultView(iSW).Item("Current Rating (Amp)")
                        ' Visual Basic labels ignore case, so this jump reaches aYP and skips the
                        ' error dialog.
                        GoTo ayp
                    End If
                Next
            dradaRioGlobals.dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Suitable Switchgear Rating Is Not Available In Library", _
                                          MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                         "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Switchgear Library", _
                                         Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
aYP:
            ' Only the local reference is cleared; the table stays in the dataset.
            BusbarSwitchGearDT = Nothing
        Else
            ProtectiveSwitchgearRatingTT.WatermarkText = "Not Applicable"
        End If
        ' These lines run only when every step above succeeded. A full run hides ResultB, marks
        ' the form with an asterisk through TextExtra and opens the results page.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        ResultB.Visible = False
        Me.TextExtra = "*"
        eDTabControl.SelectedIndex = 1
    End Sub


    ''' <summary>
    ''' Tests one library row with eDBusbarQty parallel runs and returns True when the percent
    ''' voltage drops are within the limits. On every call, passing or not, it writes the per-metre
    ''' impedances and the drops into the result boxes. It reads FullLoadCurrentTT,
    ''' StartingCurrentTT and the operating inputs as ResultB_Click left them.
    ''' </summary>
    Private Function eDCalculate(ByVal eDRow As DataGridViewRow, eDBusbarQty As Integer) As Boolean
        ' *** Selected Busbar Details *** '
        BusbarResistanceTT.Value = If(IsDBNull(eDRow.Cells("Resistance (microOhm/Mtr)").Value), 0, eDRow.Cells("Resistance (microOhm/Mtr)").Value * 0.000001)
        ' Library impedances are in micro-ohm per metre and are scaled to ohm per metre, so 80
        ' becomes 0.00008. An empty cell counts as zero.
        BusbarReactanceTT.Value = If(IsDBNull(eDRow.Cells("Reactance (microOhm/Mtr)").Value), 0, eDRow.Cells("Reactance (microOhm/Mtr)").Value * 0.000001)
        BusbarImpedanceTT.Value = If(IsDBNull(eDRow.Cells("Impedance (microOhm/Mtr)").Value), 0, eDRow.Cells("Impedance (microOhm/Mtr)").Value * 0.000001)

        ' *** Voltage Drop Calculation *** '
        If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
            NominalVoltageDropTT.Value = dradaRioGlobals.dradaRioACVoltageDrop(OperatingVoltageT.Text, FullLoadCurrentTT.Value, BusbarResistanceTT.Value, OperatingPFT.Value, BusbarReactanceTT.Value, Convert.ToDouble(PhaseT.Text))
            ' The drop per metre scales with BusbarLengthT in metres and splits evenly across
            ' parallel runs, e.g. 0.02 V/m at 50 m with two runs gives 0.5 V.
            NominalVoltageDropTT.Value = NominalVoltageDropTT.Value * BusbarLengthT.Value / eDBusbarQty
            ' The drop becomes a percent of the operating voltage: 0.5 V at 415 V gives about 0.12
            ' %.
            NominalVoltageDropTT.Value = NominalVoltageDropTT.Value / OperatingVoltageT.Text * 100

            ' The starting drop uses the starting current and starting power factor with the same
            ' resistance and reactance. It is scaled by length and run count in the same way as
            ' the nominal drop.
            StartingVoltageDropTT.Value = dradaRioGlobals.dradaRioACVoltageDrop(OperatingVoltageT.Text, StartingCurrentTT.Value, BusbarResistanceTT.Value, StartingPFT.Value, BusbarReactanceTT.Value, Convert.ToDouble(PhaseT.Text))
            StartingVoltageDropTT.Value = StartingVoltageDropTT.Value * BusbarLengthT.Value / eDBusbarQty
            StartingVoltageDropTT.Value = StartingVoltageDropTT.Value / OperatingVoltageT.Text * 100

            ' A row fails if either drop exceeds its limit; a drop exactly equal to its limit
            ' passes.
            If NominalVoltageDropTT.Value > NominalVoltageDropLimitT.Value Or StartingVoltageDropTT.Value > StartingVoltageDropLimitT.Value Then Return False
        Else
            ' With MotorisedCB checked no starting current was computed, so only the nominal drop
            ' decides.
            NominalVoltageDropTT.Value = dradaRioGlobals.dradaRioACVoltageDrop(OperatingVoltageT.Text, FullLoadCurrentTT.Value, BusbarResistanceTT.Value, OperatingPFT.Value, BusbarReactanceTT.Value, Convert.ToDouble(PhaseT.Text))
            NominalVoltageDropTT.Value = NominalVoltageDropTT.Value * BusbarLengthT.Value / eDBusbarQty
            NominalVoltageDropTT.Value = NominalVoltageDropTT.Value / OperatingVoltageT.Text * 100

            StartingVoltageDropTT.WatermarkText = "Not Applicable"
            If NominalVoltageDropTT.Value > NominalVoltageDropLimitT.Value Then Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rechecks the row selected in eDSelectBusbarDGTT. It copies the row's details, then tries one
    ''' to five parallel runs and stops at the first count that passes, leaving that count's drops
    ''' in the result boxes. It is detached during the search loop in ResultB_Click, so it does not
    ''' run there.
    ''' </summary>
    Private Sub eDSelectBusbarDGTT_SelectionChanged(sender As Object, e As EventArgs) Handles eDSelectBusbarDGTT.SelectionChanged
        ' Both calls below read SelectedRows(0), so an empty selection must return here.
        If eDSelectBusbarDGTT.SelectedRows.Count <= 0 Then Exit Sub
        Call eDSelectedBusbar()
        For pp1 = 1 To 5
            If eDCalculate(eDSelectBusbarDGTT.SelectedRows(0), pp1) = True Then
                Exit Sub
            End If
            ' After five failed counts a warning is shown, and the boxes keep the five-run
            ' figures.
            If pp1 >= 5 Then
                dradaRioGlobals.dradaRioTaskDLG(dradaRioErrorMsgHeader(13), "No. Of Parallel Busbars Is More Than 5. Check Input Parameters", _
                                              MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "No. Of Parallel Busbars Shall Not Be More Than 4", _
                                              Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
        Next
    End Sub


    ''' <summary>
    ''' Copies the first selected row of eDSelectBusbarDGTT into the result fields. Text fields go
    ''' to WatermarkText and numeric ones to Value, and a DBNull cell gives Nothing. Callers must
    ''' make sure a row is selected.
    ''' </summary>
    Private Sub eDSelectedBusbar()
        PhaseConductorMaterialTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Material").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Material").Value)
        NeutralConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Neutral Conductor Material").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Neutral Conductor Material").Value)
        IEarthConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Internal Earth Conductor Material").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Internal Earth Conductor Material").Value)
        PoleConfigurationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Pole Configuration").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Pole Configuration").Value)
        EEarthConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Material").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Material").Value)
        IPRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("IP Category").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("IP Category").Value)
        InsulationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Insulation").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Insulation").Value)
        CurrentRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Current Rating (Amp)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Current Rating (Amp)").Value)
        VoltageRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Voltage Rating (kV)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Voltage Rating (kV)").Value)
        NoOfPhaseConductorTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("No Of Phase Conductor").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("No Of Phase Conductor").Value)
        PhaseConductorDimenTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Dimension (mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Dimension (mm)").Value)
        PhaseConductorCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Cross Section Area (sq mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Phase Conductor Cross Section Area (sq mm)").Value)
        NeutralCrossSecAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Neutral Conductor Cross Section Area (sq mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Neutral Conductor Cross Section Area (sq mm)").Value)
        IEartCondCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Internal Earth Conductor Cross Section Area (sq mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Internal Earth Conductor Cross Section Area (sq mm)").Value)
        ShortCktWCTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value)
        WeightTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Weight (kG/Mtr)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Weight (kG/Mtr)").Value)
        OverallHeightTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Height (mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Height (mm)").Value)
        OverallWidthTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Width (mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Width (mm)").Value)
        EEartCondDimTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Dimension (mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Dimension (mm)").Value)
        EEartCondQuaTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Quantity").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Quantity").Value)
        EEartCondCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Cross Section Area (sq mm)").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("External Earth Conductor Cross Section Area (sq mm)").Value)
        SupplierTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGTT.SelectedRows(0).Cells("Supplier").Value), Nothing, eDSelectBusbarDGTT.SelectedRows(0).Cells("Supplier").Value)
    End Sub
End Class
