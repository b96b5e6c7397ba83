' Computes the per-unit impedance, short-circuit MVA and fault current at the output of a cable,
' busbar, overhead conductor or transformer fed from the element selected in eDSLDTree. The input
' is either a library row picked in eDDataGridT or values typed into the form. Both handlers first
' take eDCurrentElement from the tree and use its MVAsc as the upstream fault level, then branch
' on eDString for the element type. Results go into the shared eDClass fields and are then copied
' to the PTR controls for transformers or the PC controls for every other type. BaseMVAT supplies
' the MVA base for every per-unit conversion.
Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Handles both library-select buttons. Each branch reads the selected row's columns by header
    ''' text, so a table whose column names differ from the strings below fails at that Cells
    ''' lookup.
    ''' </summary>
    Private Sub eDLibraryElementSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSelectCalculateLibraryDataB.Click, eDSelectCalculateLibraryDataM.Click

        '----------------------------------Check for Data in Selected Library Type------------------------------------'
        If eDDataGridT.Rows.Count <= 0 Then Exit Sub
        If eDDataGridT.SelectedRows.Count <= 0 Then Exit Sub

        '-----------------------Identify Current dradaRio Element for that Input Line---------------------------------'
        If eDPopUpForm.Text.Contains("Change") Then
            ' When the pop-up form's title contains "Change", the element comes from the parent of
            ' the selected node rather than the node itself. Either Tag must hold the element
            ' object whose name, voltage and MVAsc are read below.
            eDCurrentElement = eDSLDTree.SelectedNode.Parent.Tag
            eDInBus = eDCurrentElement.eDElementName
        Else
            eDCurrentElement = eDSLDTree.SelectedNode.Tag
            eDInBus = eDCurrentElement.eDElementName
        End If

        ' eDString picks the element type. A value matching no case computes nothing, and the
        ' second Select then checks and copies the eDClass fields as they already stood.
        Select Case eDString
            Case "LV Cable"

                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value & " sqmm"
                eDClassRatedVoltage = eDDataGridT.SelectedRows(0).Cells("Voltage Rating (kV)").Value
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                ' PCQtyT must hold integer text in Int16 range, because Convert.ToInt16 throws
                ' otherwise. The count divides the impedance as parallel runs.
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                ' Ohm/km times length, divided by 1000 and by the parallel count, gives ohms;
                ' dividing by the base impedance kV²/BaseMVA gives per-unit. Example: 0.1 ohm/km,
                ' 100 length, 2 runs gives 0.005 ohm. At 0.415 kV on a 100 MVA base the base
                ' impedance is 0.00172225 ohm, so Zpu ≈ 2.903.
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                ' The upstream fault level becomes a source impedance BaseMVA/MVAsc, this element
                ' is added in series, and the total is turned back into MVA. Continuing the
                ' example with 25 MVA upstream: 100/25 = 4, plus 2.903 is 6.903, and 100/6.903 ≈
                ' 14.49 MVA.
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                ' Fault current in kA is MVA/(√3·kV), because the two factors of 1000 cancel. For
                ' 14.49 MVA at 0.415 kV this gives about 20.15 kA.
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            ' Repeats the LV Cable arithmetic and differs only in the column names read for rated
            ' voltage and impedance.
            Case "MV Cable"

                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value & " sqmm"
                eDClassRatedVoltage = eDDataGridT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at XLPE-90°C)").Value
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "Transformer"

                ' eDClassRating holds kVA here without a unit suffix. eDClassRatedVoltage becomes
                ' a "primary / secondary" text.
                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Rated Output (kVA)").Value
                eDClassRatedVoltage = eDDataGridT.SelectedRows(0).Cells("Primary Voltage Rating (kV)").Value & " / " & eDDataGridT.SelectedRows(0).Cells("Secondary Voltage Rating (kV)").Value
                eDClassLength = 0.0#
                ' For transformers eDClassImpOhm carries the percentage impedance from the table,
                ' not ohms.
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Impedance (%)").Value
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                ' The secondary rating becomes the system voltage, so the kA result applies on the
                ' transformer's secondary side.
                eDClassSystemVoltage = eDDataGridT.SelectedRows(0).Cells("Secondary Voltage Rating (kV)").Value
                ' Brings the percent impedance onto the common base as
                ' (Z%/100)·BaseMVA/(kVA/1000). Example: 5% on 1000 kVA at a 100 MVA base gives 5
                ' pu. With 250 MVA upstream, 100/(0.4 + 5) ≈ 18.52 MVA, about 24.7 kA at 0.433 kV.
                eDClassImpPU = BaseMVAT.Value * eDClassImpOhm * 1000.0# / (100 * eDDataGridT.SelectedRows(0).Cells("Rated Output (kVA)").Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

                '-----------Checking for Input-Output Voltage Levels-------------------------'
                If eDDataGridT.SelectedRows(0).Cells("Primary Voltage Rating (kV)").Value > eDCurrentElement.eDElementNominalSystemVoltage Then
                    dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Primary Voltage Level Is Not Matching", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub
                End If

                ' Transformer results are shown here because the second Select skips transformers.
                PTRPIDT.Value = eDClassPID
                PTRSystemVoltageT.Value = eDClassSystemVoltage
                PTRPrimaryVoltageT.Value = eDDataGridT.SelectedRows(0).Cells("Primary Voltage Rating (kV)").Value
                PTRSecondaryVoltageT.Value = eDDataGridT.SelectedRows(0).Cells("Secondary Voltage Rating (kV)").Value
                PTRRatingT.Value = eDClassRating
                PTRImpedanceOhmT.Value = eDClassImpOhm
                PTRImpedancePUT.Value = eDClassImpPU
                PTRMVAscT.Value = eDClassMVAsc
                PTRkAscT.Value = eDClasskAsc

            Case "Busbar"

                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Current Rating (Amp)").Value & " A"
                eDClassRatedVoltage = eDDataGridT.SelectedRows(0).Cells("Voltage Rating (kV)").Value
                ' Micro-ohm per metre × 0.001 is ohm per km, the unit the formula below takes.
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Impedance (microOhm/Mtr)").Value * 0.001
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "Overhead Conductor"

                ' The rating is the conductor's code name. The rated voltage is copied from the
                ' feeding element, so the later check compares two values of that same element.
                ' The impedance is the table's DC resistance at 20 °C.
                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Code Name (Identifier)").Value
                eDClassRatedVoltage = eDCurrentElement.eDElementRatedVoltage
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Nominal DC Resistance at 20° C (Ohm/km)").Value
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "EHV Cable" '----------- EHV-UG-OutSourced ----------'

                ' The conductor size is stored without the " sqmm" suffix that the LV and MV
                ' branches add.
                eDClassRating = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sqmm)").Value
                eDClassRatedVoltage = eDDataGridT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value
                eDClassImpOhm = eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at XLPE-90°C)").Value
                eDClassPID = eDDataGridT.SelectedRows(0).Cells("PID").Value
                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

        End Select

        '--------------------Transferring the Data to GUI------------------------------------'

        Select Case eDString
            ' Transformers were already checked and shown inside the first Select.
            Case "Transformer" 'Do Nothing for Transformers

            Case Else

                '-----------Checking for Voltage Levels-------------------------'
                If eDClassRatedVoltage < eDCurrentElement.eDElementNominalSystemVoltage Then
                    dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Voltage Level Is Not Matching", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub
                End If

                ' Transferring the Data
                PCPIDT.Value = eDClassPID
                PCSystemVoltageT.Value = eDClassSystemVoltage
                PCRatedVoltageT.Text = eDClassRatedVoltage
                PCRatingT.Text = eDClassRating
                PCImpedanceOhmT.Value = eDClassImpOhm
                PCImpedancePUT.Value = eDClassImpPU
                PCMVAscT.Value = eDClassMVAsc
                PCkAscT.Value = eDClasskAsc
                '---------------------------------------------------------------------------------'

        End Select
    End Sub

    ''' <summary>
    ''' Computes the same results from values typed into the form instead of a library row. It
    ''' writes back only the derived per-unit, MVAsc and kAsc values and the PID, and leaves the
    ''' entered inputs as typed.
    ''' </summary>
    Private Sub eDCalculateCustomDataB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDCalculateCustomDataB.Click

        '-----------------------------------Check for Empty Inputs-----------------------------------------------'
        ' A transformer is checked on its own PTR fields, every other type on the PC fields.
        If If(eDString = "Transformer", PTRRatingT.Value <= 0.0# Or PTRQtyT.Text = "" Or PTRSecondaryVoltageT.Value <= 0.0# Or PTRImpedanceOhmT.Value <= 0.0#, PCRatingT.Text = "" Or PCQtyT.Text = "" Or PCLengthT.Value <= 0.0# Or PCImpedanceOhmT.Value <= 0.0#) Then
            ' Zero or negative rating, secondary voltage, length or impedance counts as missing,
            ' as does empty quantity text.
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Incomplete Data!!", MessageBoxIcon.Stop, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Enter All Details", Nothing, MessageBoxIcon.Stop)
            ' Rejected input still sets the PID to -99, the same value every completed custom
            ' calculation stores below.
            eDClassPID = -99.0#
            Exit Sub
        End If

        '-----------------------Identify Current dradaRio Element for that Input Line---------------------------------'
        If eDPopUpForm.Text.Contains("Change") Then
            eDCurrentElement = eDSLDTree.SelectedNode.Parent.Tag
            eDInBus = eDCurrentElement.eDElementName
        Else
            eDCurrentElement = eDSLDTree.SelectedNode.Tag
            eDInBus = eDCurrentElement.eDElementName
        End If

        Select Case eDString

            ' For cable, busbar and conductor types only quantity, impedance and length come from
            ' the PC controls. The formulas match the library handler, with impedance in ohm/km
            ' and length divided by 1000.
            Case "LV Cable"

                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassImpOhm = PCImpedanceOhmT.Value
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "MV Cable"

                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassImpOhm = PCImpedanceOhmT.Value
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "Transformer"

                ' PTRRatingT is read as kVA. It serves both as the stored rating and as the
                ' divisor in the per-unit conversion below.
                eDClassRatedVoltage = PTRPrimaryVoltageT.Value & " / " & PTRSecondaryVoltageT.Value
                eDClassQty = Convert.ToInt16(PTRQtyT.Text)
                eDClassRating = PTRRatingT.Value
                eDClassImpOhm = PTRImpedanceOhmT.Value
                eDClassLength = 0.0#
                ' The secondary voltage again sets where the kA result applies.
                eDClassSystemVoltage = PTRSecondaryVoltageT.Value
                eDClassImpPU = BaseMVAT.Value * eDClassImpOhm * 1000.0# / (100 * eDClassRating)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "Busbar"

                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassImpOhm = PCImpedanceOhmT.Value
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "Overhead Conductor"

                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                eDClassImpOhm = PCImpedanceOhmT.Value
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

            Case "EHV Cable" '----------- EHV-UG-OutSourced ----------'

                eDClassQty = Convert.ToInt16(PCQtyT.Text)
                ' Only EHV Cable copies rating and rated voltage from the text boxes. The other
                ' non-transformer branches leave eDClassRating and eDClassRatedVoltage holding
                ' whatever they held before.
                eDClassRating = PCRatingT.Text
                eDClassRatedVoltage = PCRatedVoltageT.Text
                eDClassImpOhm = PCImpedanceOhmT.Value
                eDClassLength = PCLengthT.Value
                eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                eDClassImpPU = eDClassImpOhm * eDClassLength / (1000.0# * eDClassQty) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                eDClassMVAsc = BaseMVAT.Value / (BaseMVAT.Value / eDCurrentElement.eDElementMVAsc + eDClassImpPU)
                eDClasskAsc = eDClassMVAsc * 1000.0# / (Math.Sqrt(3.0#) * eDClassSystemVoltage * 1000.0#)
                eDOutBus = Nothing

        End Select

        ' Each group gets only its own derived fields, so the PC and PTR controls never overwrite
        ' each other.
        Select Case eDString
            Case "Transformer"

                ' The PID is set to -99 for every custom calculation, replacing any PID a library
                ' selection left.
                eDClassPID = -99.0#
                PTRPIDT.Value = eDClassPID
                PTRImpedancePUT.Value = eDClassImpPU
                PTRMVAscT.Value = eDClassMVAsc
                PTRkAscT.Value = eDClasskAsc

            Case Else

                eDClassPID = -99.0#
                PCPIDT.Value = eDClassPID
                PCImpedancePUT.Value = eDClassImpPU
                PCMVAscT.Value = eDClassMVAsc
                PCkAscT.Value = eDClasskAsc

        End Select
    End Sub
End Class
