' Handles the calculate button of a cable-sizing form. It checks the inputs, then derives the
' full-load, starting, harmonic, derated and short-circuit currents. It narrows the "Cable Data
' MV" library table through one shared DataView (eDDataTableView) and searches it from the
' smallest conductor size upward. Separate searches give a size and cable count for short circuit,
' current rating, nominal voltage drop and, for motors, starting voltage drop; a final search
' finds the smallest size and count that meet all active criteria at once. The chosen row index
' (eDRowNo) positions the result grid, after which losses, short-circuit withstand and an optional
' switchgear rating are computed. Every failed check shows a dialog and leaves through Exit Sub
' with the result tabs still disabled.
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Toolkit
Imports System.Xml.XPath
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.Metro.ColorTables
Imports unvell.ReoGrid

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "CONTROL EVENTS"
   ''' <summary>
   ''' The stages below must keep their order, because each reads values that earlier stages wrote
   ''' into form fields and controls, such as FullLoadCurrentTT, OverAllDeratedCurrentTT and
   ''' eDDataTableView.
   ''' </summary>
   Private Sub ResultB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResultB.Click

      ' The tabs are disabled and Tag is cleared first, so every early Exit Sub leaves the form in
      ' the not-calculated state; only the last lines re-enable the tabs and set Tag to
      ' "Calculated".
      ResultsTabT.Enabled = False : SavedTabT.Enabled = False : ResultB.Tag = "" 'Disable All Other Enteries			

      'Null Value Check
      If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", TripTimeT, StartingVoltageDropLimitT, StartingPFT, SelectedDFT, SCCurrentT, OperatingPFT, OperatingLoadT, NominalVoltageDropLimitT, MotorEfficiencyT, LoadFactorT, InrushAmpT, CableLengthT, ThirdHarmonicPT, SwitchGearDFT, MaxNoCablesPermittedT) Then Exit Sub

      '---------------------------- Input Parameters Validity Check---------------------
      'Phase and Core Configuration check
      If PhaseT.Text = "1" Then
         ' When PhaseT is "1", the 3C and 4C cores are refused; when it is "3", only 2C is
         ' refused. Any other PhaseT text skips both checks.
         If CoreT.Text = "3C" Or CoreT.Text = "4C" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Cable Core Configuration Is Not Suitable For Single Phase System", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            Exit Sub
         End If
      ElseIf PhaseT.Text = "3" Then
         If CoreT.Text = "2C" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Cable Core Configuration Is Not Suitable For Three Phase System", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            Exit Sub
         End If
      End If

      'Calculate Full Load Current/ Line Current

      FullLoadCurrentTT.Value = dradaRioACCurrent(UnitT.Text, OperatingLoadT.Value, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(OperatingVoltageT.Text), OperatingPFT.Value)
      ' The motor adjustment divides by the efficiency as a percentage and scales by the load
      ' factor: 100 A at 90 % efficiency and load factor 0.8 gives 100 × 100/90 × 0.8 = 88.89 A.
      ' The starting current is derived from this adjusted value, so the two lines must stay in
      ' this order; with an inrush factor of 6 it becomes 533.3 A.
      If MotorisedCB.Checked = ButtonCheckState.Checked Then
         FullLoadCurrentTT.Value = FullLoadCurrentTT.Value * (100 / MotorEfficiencyT.Value) * LoadFactorT.Value
         StartingCurrentTT.Value = FullLoadCurrentTT.Value * InrushAmpT.Value
      Else
         ' Only the watermark changes on this path; StartingCurrentTT.Value is not reset here.
         StartingCurrentTT.WatermarkText = "Not Applicable"
      End If

      'Calculate: Harmonic Load Current for Neutral Cable (Consider 3rd harmonics only)
      If HarmonicsCB.Checked = ButtonCheckState.Checked Then
         ' The third-harmonic neutral current is three times the per-phase harmonic share: 200 A
         ' at 40 % gives 200 × 0.4 × 3 = 240 A. The 33 to 45 % branch below then replaces the
         ' phase current with 240 / 0.86 = 279.07 A.
         HarmonicsCurrentTT.Value = FullLoadCurrentTT.Value * (ThirdHarmonicPT.Value / 100) * 3
         ' From 0 to 15 % the current is unchanged. Above 15 % only 1C cores are accepted: up to
         ' 33 % the phase current is divided by 0.86 (200 A becomes 232.56 A); above 33 % the
         ' neutral current is used instead, divided by 0.86 up to 45 % and by 1 above 45 %.
         ' At 0 % or below no branch matches and no message is shown.
         If ThirdHarmonicPT.Value > 0 And ThirdHarmonicPT.Value <= 15 Then
            FullLoadCurrentTT.Value = FullLoadCurrentTT.Value
         ElseIf ThirdHarmonicPT.Value > 15 And ThirdHarmonicPT.Value <= 33 Then
            If CoreT.Text = "1C" Then
               FullLoadCurrentTT.Value = FullLoadCurrentTT.Value / 0.86
            Else
               ' Refusing a non-1C core exits before the derated current or any library search is
               ' computed.
               dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
               Exit Sub
            End If
         ElseIf ThirdHarmonicPT.Value > 33 And ThirdHarmonicPT.Value <= 45 Then
            If CoreT.Text = "1C" Then
               FullLoadCurrentTT.Value = HarmonicsCurrentTT.Value / 0.86
            Else
               dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
               Exit Sub
            End If
         ElseIf ThirdHarmonicPT.Value > 45 Then
            If CoreT.Text = "1C" Then
               FullLoadCurrentTT.Value = HarmonicsCurrentTT.Value / 1
            Else
               dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Core To Match : Neutral Conductor = Phase Conductor", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Select Proper Busbar", Nothing, MessageBoxIcon.Information)
               Exit Sub
            End If
         End If
      Else
         HarmonicsCurrentTT.WatermarkText = "Not Applicable"
      End If
      'OverAll Full Load Current

      OverAllDeratedCurrentTT.Value = FullLoadCurrentTT.Value / SelectedDFT.Value

      ' The short-circuit current is scaled by the square root of the trip time: 25 kA with 0.25 s
      ' gives 25 × 0.5 = 12.5 kA, the minimum withstand a library row must offer in the filters
      ' below.
      ActualSCCurrentTT.Value = SCCurrentT.Value * Math.Sqrt(TripTimeT.Value)


      'Filtering for Material Group
      eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data MV"))
      ' Each RowFilter assignment replaces the previous one, so these checks test one attribute at
      ' a time against the whole table and give a specific message for each. Passing them all does
      ' not guarantee that one row matches every attribute; that is tested only by the combined
      ' filter further down.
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
      ' Numbers are written with the invariant culture so the filter expression always uses a dot
      ' as the decimal separator, whatever the regional settings.
      eDDataTableView.RowFilter = "[Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
      If eDDataTableView.Count <= 0 Then
         dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Calculated Cable Short Circuit Withstand Capacity (kA) For Given Pramaters Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
         Exit Sub
      End If
      ' The value "ALL" turns off the supplier test, both here and in the combined filter.
      If SupplierT.Text <> "ALL" Then
         eDDataTableView.RowFilter = "[Supplier] ='" & SupplierT.Text & "'"
         If eDDataTableView.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Brand Data Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
         End If
      End If
      ' The operating voltage is entered in volts and the library rating is in kV, so 11000
      ' becomes "11". The comparison is an exact equality, so the library value must equal that
      ' quotient.
      If SystemT.Text = "Earthed" Then
         eDDataTableView.RowFilter = "[Voltage Rating-Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture)
         If eDDataTableView.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Voltage Rating (kV) Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
         End If
         If SupplierT.Text = "ALL" Then
            ' The combined filter repeats every attribute test at once and adds the minimum and
            ' maximum conductor size bounds, which are not checked on their own above.
            eDDataTableView.RowFilter = "[Phase Conductor Material] ='" & PhaseConductorT.Text & "' And [Insulation Type] = '" & InsulationTypeT.Text & "' And [Cores] = '" & CoreT.Text & "' And [Armour] = '" & ArmourT.Text & "' And [Armour Type] = '" & ArmourTypeT.Text & "' And [Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & " And [Voltage Rating-Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture) & " And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
         Else
            eDDataTableView.RowFilter = "[Phase Conductor Material] ='" & PhaseConductorT.Text & "' And [Insulation Type] = '" & InsulationTypeT.Text & "' And [Cores] = '" & CoreT.Text & "' And [Armour] = '" & ArmourT.Text & "' And [Armour Type] = '" & ArmourTypeT.Text & "' And [Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & " And [Voltage Rating-Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture) & " And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Supplier] ='" & SupplierT.Text & "'"
         End If
      ElseIf SystemT.Text = "UnEarthed" Then
         eDDataTableView.RowFilter = "[Voltage Rating-Un Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture)
         If eDDataTableView.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Selected Cable Voltage Rating (kV) Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
         End If
         If SupplierT.Text = "ALL" Then
            eDDataTableView.RowFilter = "[Phase Conductor Material] ='" & PhaseConductorT.Text & "' And [Insulation Type] = '" & InsulationTypeT.Text & "'And [Cores] = '" & CoreT.Text & "' And [Armour] = '" & ArmourT.Text & "' And [Armour Type] = '" & ArmourTypeT.Text & "' And [Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Voltage Rating-Un Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
         Else
            eDDataTableView.RowFilter = "[Phase Conductor Material] ='" & PhaseConductorT.Text & "' And [Insulation Type] = '" & InsulationTypeT.Text & "'And [Cores] = '" & CoreT.Text & "' And [Armour] = '" & ArmourT.Text & "' And [Armour Type] = '" & ArmourTypeT.Text & "' And [Short Circuit Withstand Capacity (kA)] >=" & ActualSCCurrentTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Voltage Rating-Un Earthed (kV)] =" & Convert.ToString(CDbl(OperatingVoltageT.Text) / 1000, System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] <=" & Convert.ToDouble(MaximumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Phase Conductor Size (sq mm)] >=" & Convert.ToDouble(MinimumCableSizeT.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Supplier] ='" & SupplierT.Text & "'"
         End If
      End If
      ' The ascending sort by conductor size makes index 0 the smallest candidate. Every search
      ' loop below walks from smallest to largest, so its first match is the smallest size that
      ' works.
      eDDataTableView.Sort = "[Phase Conductor Size (sq mm)]"

      NoOfCablesSCRT = MinNoCablesPermittedT.Value
      ' An empty view here means no single row meets all the combined criteria. The short-circuit
      ' result is then zeroed and the handler stops.
      If eDDataTableView.Count <= 0 Then
         NoOfCablesSCRT = 0 : CableSizeSCRT = "0"
         dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Cable Size Is Not Available in Library For Selected CONFIGURATION", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
         Exit Sub
      Else
         ' The smallest surviving row already meets the withstand filter, so it is the
         ' short-circuit size without further search.
         CableSizeSCRT = eDDataTableView(0)("Phase Conductor Size (sq mm)")
         NoOfCablesSCRTT.WatermarkText = "1 No. X " & CableSizeSCRT & " mm²"
      End If

      ' The search keeps the count of parallel cables as low as it can and then takes the smallest
      ' size. For a given count n every row is tried, and a row passes when its rating for the
      ' installation method times n reaches the derated current. With a derated current of 500 A
      ' and ratings of 200, 300 and 400 A, n = 1 fails on every row; n = 2 fails at 400 A and
      ' passes at 600 A, giving 2 of the second size. Rows with a null rating are skipped.
      NoOfCablesLoadT = MinNoCablesPermittedT.Value
      For eDRecordNo = 0 To eDDataTableView.Count - 1
         If InstalationMethodT.Text = "Ground" Then
            If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)")) Then
               If (eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)") * NoOfCablesLoadT) >= OverAllDeratedCurrentTT.Value Then
                  ' Exit For keeps eDRecordNo on the passing row, which is read after the loop.
                  NoOfCablesLoadT = NoOfCablesLoadT : Exit For
               End If
            End If
         ElseIf InstalationMethodT.Text = "Duct" Then
            If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)")) Then
               If (eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)") * NoOfCablesLoadT) >= OverAllDeratedCurrentTT.Value Then
                  NoOfCablesLoadT = NoOfCablesLoadT : Exit For
               End If
            End If
         ElseIf InstalationMethodT.Text = "Air" Then
            If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)")) Then
               If (eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)") * NoOfCablesLoadT) >= OverAllDeratedCurrentTT.Value Then
                  NoOfCablesLoadT = NoOfCablesLoadT : Exit For
               End If
            End If
         End If
         ' Reaching the last row without a pass means the current count is too small, so the count
         ' rises by one and the scan restarts.
         If eDRecordNo = eDDataTableView.Count - 1 Then
            NoOfCablesLoadT = NoOfCablesLoadT + 1
            If NoOfCablesLoadT > MaxNoCablesPermittedT.Value Then
               dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "No of Cables Obtained Are More Than Given Limits", System.Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Max. No. Of Cable Option Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
               Exit Sub
            Else
               ' Setting the loop variable to -1 restarts the scan, because the For statement then
               ' increments it to 0. The end bound was evaluated once, and the view's row count
               ' does not change inside the loop.
               eDRecordNo = -1
            End If
         End If
      Next
      ' The loop can only end through Exit For or Exit Sub, so eDRecordNo here always points at a
      ' passing row.
      CableSizeLoadT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
      NoOfCablesLoadTT.WatermarkText = NoOfCablesLoadT & " No. X " & CableSizeLoadT & " mm²"

      NoOfCablesVDT = MinNoCablesPermittedT.Value
      For eDRecordNo = 0 To eDDataTableView.Count - 1
         ' Resistance and reactance are stored per km and divided by 1000 before they are passed
         ' to the drop function. The result is multiplied by the cable length, divided by the
         ' number of parallel cables and taken as a percentage of the operating voltage. If the
         ' function returned 0.5 for a length of 1000, 2 cables and 11000 V, the drop would be 0.5
         ' × 1000 / 2 × 100 / 11000 = 2.27 %.
         ResistanceTT.Value = eDDataTableView(eDRecordNo)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
         ReactanceTT.Value = eDDataTableView(eDRecordNo)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
         ' The drop uses the adjusted full-load current, not the derated current. The limit test
         ' below is strict, so a drop equal to the limit fails.
         NominalVoltageDropTT.Value = (dradaRioACVoltageDrop(CDbl(OperatingVoltageT.Text), FullLoadCurrentTT.Value, ResistanceTT.Value / 1000, OperatingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * CableLengthT.Value / NoOfCablesVDT * 100) / CDbl(OperatingVoltageT.Text)
         If NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
            NoOfCablesVDT = NoOfCablesVDT : Exit For
         End If
         ' This uses the same count-then-restart scheme as the current-rating search; a count
         ' above MaxNoCablesPermittedT ends the calculation.
         If eDRecordNo = eDDataTableView.Count - 1 Then
            NoOfCablesVDT = NoOfCablesVDT + 1
            If NoOfCablesVDT > MaxNoCablesPermittedT.Value Then
               dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Nominal Voltage Drop Calculations: Change Max. No. Of Cable Option Input Parameters and Recheck", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Max. No. Of Cable Option Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
               Exit Sub
            Else
               eDRecordNo = -1
            End If
         End If
      Next
      CableSizeVDT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
      NoOfCablesVDTT.WatermarkText = NoOfCablesVDT & " No. X " & CableSizeVDT & " mm²"

      ' The starting drop is checked only for motor loads, using the starting current and the
      ' starting power factor in place of the running values.
      If MotorisedCB.Checked = ButtonCheckState.Checked Then
         NoOfCablesSVDT = MinNoCablesPermittedT.Value
         For eDRecordNo = 0 To eDDataTableView.Count - 1
            ResistanceTT.Value = eDDataTableView(eDRecordNo)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
            ReactanceTT.Value = eDDataTableView(eDRecordNo)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
            StartingVoltageDropTT.Value = (dradaRioACVoltageDrop(CDbl(OperatingVoltageT.Text), StartingCurrentTT.Value, ResistanceTT.Value / 1000, StartingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * CableLengthT.Value / NoOfCablesSVDT * 100) / CDbl(OperatingVoltageT.Text)
            If StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
               NoOfCablesSVDT = NoOfCablesSVDT : Exit For
            End If
            ' Same restart rule as above, with its own limit message.
            If eDRecordNo = eDDataTableView.Count - 1 Then
               NoOfCablesSVDT = NoOfCablesSVDT + 1
               If NoOfCablesSVDT > MaxNoCablesPermittedT.Value Then
                  dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Starting Voltage Drop Calculations: Change Max. No. Of Cable Option Input Parameters and Recheck", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change Max. No. Of Cable Option Input Parameters and Recheck", Nothing, MessageBoxIcon.Information)
                  Exit Sub
               Else
                  eDRecordNo = -1
               End If
            End If
         Next
         CableSizeSVDT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
         NoOfCablesSVDTT.WatermarkText = NoOfCablesSVDT & " No. X " & CableSizeSVDT & " mm²"
      Else
         ' For loads that are not motors, the starting result is marked not applicable and its
         ' size is set to 0.
         CableSizeSVDT = 0
         NoOfCablesSVDTT.WatermarkText = "Not Applicable"
         StartingCurrentTT.WatermarkText = "Not Applicable" : StartingVoltageDropTT.WatermarkText = "Not Applicable"
      End If

      ' The final search requires all active criteria on the same row with the same count: current
      ' rating and nominal drop for every load, plus starting drop for motor loads. Its result
      ' need not equal any of the separate results above, since those may each be met by a
      ' different row or count.
      NoOfCablesSelectedMVT = MinNoCablesPermittedT.Value
      For eDRecordNo = 0 To eDDataTableView.Count - 1
         ResistanceTT.Value = eDDataTableView(eDRecordNo)("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)")
         ReactanceTT.Value = eDDataTableView(eDRecordNo)("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)")
         NominalVoltageDropTT.Value = (dradaRioACVoltageDrop(CDbl(OperatingVoltageT.Text), FullLoadCurrentTT.Value, ResistanceTT.Value / 1000, OperatingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesSelectedMVT * 100 / CDbl(OperatingVoltageT.Text)))
         If MotorisedCB.Checked <> ButtonCheckState.Checked Then
            If InstalationMethodT.Text = "Ground" Then
               ' AndAlso guards the rating arithmetic so a null rating is never multiplied; the
               ' remaining conditions use And and are all evaluated.
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                  Exit For
               End If
            ElseIf InstalationMethodT.Text = "Duct" Then
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                  Exit For
               End If
            ElseIf InstalationMethodT.Text = "Air" Then
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value Then
                  Exit For
               End If
            End If
         Else
            ' The starting drop is recomputed for every candidate, because both the row's
            ' impedance and the count change it.
            StartingVoltageDropTT.Value = (dradaRioACVoltageDrop(CDbl(OperatingVoltageT.Text), StartingCurrentTT.Value, ResistanceTT.Value / 1000, StartingPFT.Value, ReactanceTT.Value / 1000, Convert.ToDouble(PhaseT.Text)) * (CableLengthT.Value / NoOfCablesSelectedMVT * 100 / CDbl(OperatingVoltageT.Text)))
            If InstalationMethodT.Text = "Ground" Then
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Ground (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                  Exit For
               End If
            ElseIf InstalationMethodT.Text = "Duct" Then
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Duct (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                  Exit For
               End If
            ElseIf InstalationMethodT.Text = "Air" Then
               If Not IsDBNull(eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)")) AndAlso ((eDDataTableView(eDRecordNo)("Current Rating In Air (Amp)") * NoOfCablesSelectedMVT) >= OverAllDeratedCurrentTT.Value) And NominalVoltageDropTT.Value < NominalVoltageDropLimitT.Value And StartingVoltageDropTT.Value < StartingVoltageDropLimitT.Value Then
                  Exit For
               End If
            End If
         End If
         If eDRecordNo = eDDataTableView.Count - 1 Then
            NoOfCablesSelectedMVT = NoOfCablesSelectedMVT + 1 : eDRecordNo = -1
         End If
      Next
      ' eDRecordNo is the row that passed, so the size, the description and eDRowNo all come from
      ' that same row.
      CableSizeSelectedT = eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)")
      NoOfCablesSelectedTT.WatermarkText = NoOfCablesSelectedMVT & " No. X " & CableSizeSelectedT & " mm²"


      ResultantParametersG.ValuesPrimary.Description = NoOfCablesSelectedMVT & " Nos. x " & eDDataTableView(eDRecordNo)("Cores") & " x " & eDDataTableView(eDRecordNo)("Phase Conductor Size (sq mm)") & " mm² " & eDDataTableView(eDRecordNo)("Phase Conductor Material") & "(" & eDDataTableView(eDRecordNo)("Insulation Type") & ")" & "(" & SystemT.Text & ")" & "(" & eDDataTableView(eDRecordNo)("Voltage Rating-Earthed (kV)") & "kV" & ") (" & eDDataTableView(eDRecordNo)("Armour") & ")"
      ' eDRowNo stores the chosen row's position in the sorted view. The grid built from this view
      ' below keeps that order, so the same index selects the chosen cable and scrolls to it.
      eDRowNo = eDRecordNo

      ' ImpedanceTT, which the withstand step below reads, is not assigned in this
      ' method.
      eDCableDataGridUpdate()


      'Caculating I2R LOSS
      If PhaseT.Text = "1" Then
         ' There are 2 loaded conductors for single phase and 3 for three phase. (I/n)² times the
         ' resistance of n runs equals I²·R/n. Example: three phase, 200 A, 2 cables, length 500,
         ' resistance 0.1 gives 3 × 100² × 0.1 / 1000 = 3.
         I2RLOSS.Value = ((2 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedMVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedMVT)) * (((CableLengthT.Value * ResistanceTT.Value / 1000) * NoOfCablesSelectedMVT)) / 1000))
      Else
         ' In this method, ResistanceTT was last written by the final selection loop for the
         ' chosen row, so the loss uses that cable's resistance.
         I2RLOSS.Value = ((3 * ((FullLoadCurrentTT.Value / NoOfCablesSelectedMVT) * (FullLoadCurrentTT.Value / NoOfCablesSelectedMVT)) * (((CableLengthT.Value * ResistanceTT.Value / 1000) * NoOfCablesSelectedMVT)) / 1000))
      End If
      ' The loss percentage is taken against the load's real power in kW. KW is used as entered,
      ' KVA is multiplied by the power factor, HP by 0.746, and AMP goes through dradaRioACPower
      ' and is divided by 1000. A loss of 3 on 150 kW gives 2 %. KVAR yields 0, and any other unit
      ' text is treated like KW.
      Select Case UnitT.Text
         Case "KW"
            I2RLOSSP.Value = (I2RLOSS.Value / OperatingLoadT.Value) * 100
         Case "KVA"
            I2RLOSSP.Value = (I2RLOSS.Value / (OperatingLoadT.Value * OperatingPFT.Value)) * 100
         Case "KVAR"
            I2RLOSSP.Value = 0.00
         Case "HP"
            I2RLOSSP.Value = (I2RLOSS.Value / (OperatingLoadT.Value * 0.746)) * 100
         Case "AMP"
            I2RLOSSP.Value = (I2RLOSS.Value / ((dradaRioACPower(PhaseT.Text, Convert.ToDouble(OperatingVoltageT.Text), FullLoadCurrentTT.Value, OperatingPFT.Value) / 1000))) * 100
         Case Else
            I2RLOSSP.Value = (I2RLOSS.Value / OperatingLoadT.Value) * 100
      End Select

      'Calculating Sc Withstand Capacity
      kAWithStand.Value = dradaRioSCThroughConductor(SCCurrentT.Value, ImpedanceTT.Value, NoOfCablesSelectedMVT, CableLengthT.Value, Convert.ToDouble(OperatingVoltageT.Text))


      ' The handler is detached while the grid is rebound and its current cell is moved, so these
      ' changes made by the code do not raise SelectionChanged. It is attached again once the grid
      ' is positioned.
      RemoveHandler SelectCableDataGridTT.SelectionChanged, AddressOf SelectCableDataGridTT_SelectionChanged
      ' ToTable copies only the filtered rows, in sorted order, into a new table, so the grid
      ' lists just the candidates.
      SelectCableDataGridTT.DataSource = eDDataTableView.ToTable("Cable Data MV")
      ' The library table must contain these column names, because each lookup by name is used
      ' directly to hide that column.
      SelectCableDataGridTT.Columns("PID").Visible = False : SelectCableDataGridTT.Columns("ID").Visible = False : SelectCableDataGridTT.Columns("VNO").Visible = False : SelectCableDataGridTT.Columns("VDATE").Visible = False : SelectCableDataGridTT.Columns("Remarks").Visible = False
      SelectCableDataGridTT.CurrentCell = SelectCableDataGridTT.Rows(eDRowNo).Cells(5)
      SelectCableDataGridTT.FirstDisplayedScrollingRowIndex = eDRowNo
      SelectCableDataGridTT.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
      AddHandler SelectCableDataGridTT.SelectionChanged, AddressOf SelectCableDataGridTT_SelectionChanged

      ' The switchgear table is chosen by the same text that is used as the device name.
      ' Candidates must be rated above the full-load current divided by the switchgear derating
      ' factor; they are sorted ascending, and the first rated above the full-load current is
      ' taken. For 200 A with a factor of 0.8, ratings above 250 A are kept and the smallest of
      ' them is picked.
      If SwitchgearCB.Checked = ButtonCheckState.Checked Then
         ' The rating is reset to 0 so a previous run's rating does not remain when no device
         ' qualifies.
         ProtectiveSwitchgearRatingTT.Value = 0
         eDDataTableView = New DataView(dradaRioDeviceLibraryDataSet.Tables(SwitchGearT.Text))
         eDDataTableView.RowFilter = "[Device Name] ='" & SwitchGearT.Text & "' And [Current Rating (Amp)] > " & (FullLoadCurrentTT.Value / SwitchGearDFT.Value).ToString(System.Globalization.CultureInfo.InvariantCulture)
         eDDataTableView.Sort = "[Current Rating (Amp)]"
         For eDRecordNo = 0 To eDDataTableView.Count - 1
            If eDDataTableView(eDRecordNo)("Current Rating (Amp)") > FullLoadCurrentTT.Value Then
               ProtectiveSwitchgearRatingTT.Value = eDDataTableView(eDRecordNo)("Current Rating (Amp)")
               Exit For
            End If
         Next
         ' When no row passes, the For loop ends with eDRecordNo equal to Count. This includes an
         ' empty view, where 0 To -1 runs no iteration and leaves eDRecordNo at 0.
         If eDRecordNo = eDDataTableView.Count Then
            ProtectiveSwitchgearRatingTT.WatermarkText = "Not Available"
         End If
      Else
         ProtectiveSwitchgearRatingTT.WatermarkText = "Not Applicable"
      End If

      ' Re-enabling the tabs and setting Tag to "Calculated" mark a completed run. eDTabControl
      ' then switches to its second tab, at index 1.
      ResultsTabT.Enabled = True : SavedTabT.Enabled = True : TextExtra = "*" : ResultB.Tag = "Calculated"
      eDTabControl.SelectedIndex = 1
   End Sub

#End Region

End Class
