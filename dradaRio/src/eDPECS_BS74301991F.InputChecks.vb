' Holds the input-side logic of a form that takes short-circuit current, initial and final
' temperature and conductor choices for a protective conductor. Drop-down lists are widened to fit
' their longest item, and the size list is rebuilt from the "ES Earthing Data" table whenever a
' conductor shape is committed. eDFormChangedEvents must run once the input controls exist; after
' that, any edit goes through eDFormChanged, which shows ResultB, sets TextExtra to "*" and
' disables SavedTabT. eDInputValidityCheckF returns False at the first failed rule, after showing
' a dialog. Its temperature limits depend on the operating area, the installation method and
' either the conductor or the insulating material.
Partial Public Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Before a listed combo opens, finds the widest item text in pixels and grows DropDownWidth to
    ''' fit it. The loop starts from the current width, so the list only ever widens. For example,
    ''' with a current width of 120 and a widest item that measures 180.4, the width becomes 180,
    ''' plus the scroll bar width when one is shown.
    ''' </summary>
    Private Sub AllCombo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortCircuitClearingTimeT.DropDown, InsulatingMaterialT.DropDown, PECMaterialT.DropDown, MethodOfInstallationT.DropDown, OperatingAreaT.DropDown, TypeofJointT.DropDown, PECSizeTT.DropDown
        ' DirectCast fails unless the sender is a ComboBoxEx, so only ComboBoxEx controls belong
        ' in the Handles list.
        dradaRioComboBox = DirectCast(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        ' The Graphics object is only used to measure strings in the combo's own font and is
        ' released after the loop.
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Scroll bar space is reserved only when the list will scroll. With 12 items and
        ' MaxDropDownItems of 8, every measured width gets
        ' SystemInformation.VerticalScrollBarWidth added.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For n As Integer = 0 To dradaRioComboBox.Items.Count - 1
            ' MeasureString returns a Single; CInt rounds it to the nearest whole pixel. With no
            ' items the loop body never runs and the width stays as it was.
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(n).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next
        ' Released before the width is assigned; the measurements are already held in
        ' dradaRioComboWdth.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub

    ''' <summary>
    ''' Rebuilds the conductor size list so that it offers only sizes recorded for the committed
    ''' shape.
    ''' </summary>
    Private Sub PECShapeT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PECShapeT.SelectionChangeCommitted
        ' Cleared first so that sizes from the previously chosen shape do not remain mixed in with
        ' the new ones.
        PECSizeTT.Items.Clear()
        ' The filter is built from the selected text. For example, a shape of Round gives
        ' [Conductor Shape]='Round', and only rows with that exact shape are returned.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]=" & "'" & PECShapeT.SelectedItem.ToString & "'")
        ' CopyToDataTable throws InvalidOperationException on an empty row array, so each shape
        ' offered needs at least one matching row. The first size is selected only when the helper
        ' returns True; otherwise the list is left with no selection.
        If dradaRioGetDistinctTableColumnData(PECSizeTT, dradaRioRecordRow.CopyToDataTable, "Conductor Size") = True Then
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so this
            ' default choice does not by itself trigger eDFormChanged.
            PECSizeTT.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Hooks every input control on the input tab to eDFormChanged, so any user edit marks the form
    ''' as changed. Controls outside InputTabT are not watched. Calling this again attaches the
    ''' handler a second time, but the handler only sets values, so the result is the same.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' TypeOf also matches derived types, so a control that inherits from one of these classes
        ' gets that branch's event. A control matching none of the branches gets no handler and
        ' its edits are not tracked.
        For Each control As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf control Is CheckBox Then
                AddHandler DirectCast(control, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf control Is RadioButton Then
                AddHandler DirectCast(control, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf control Is TextBox Then
                ' TextChanged also fires when code sets Text, so filling a text box in code marks
                ' the form as changed just as typing does.
                AddHandler DirectCast(control, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf control Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(control, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf control Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ' Combos are watched through SelectionChangeCommitted, which fires on user picks
                ' but not on SelectedIndex changes made in code.
                AddHandler DirectCast(control, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Flags unsaved input by setting three values together. Nothing in this handler clears them,
    ''' so the marks stay after the first edit.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        ' The test only skips a redundant assignment; the result is the same whether ResultB was
        ' already visible or not.
        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns True only when every rule passes. Each failing rule shows one dialog and returns at
    ''' once, so the user sees only the first problem. The order is fixed: the null check, then the
    ''' Hazardous limits, then limits keyed by installation method and material. A combination not
    ''' named below gets no temperature check at all.
    ''' </summary>
    Private Function eDInputValidityCheckF() As Boolean
        'Null Validation Check
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed",
                                     ShortCircuitCurrentT, InitialTemperatureT, FinalTemperatureT,
                                     CorrosionAllowanceT) = False Then
            ' Stopping here means the range checks below never run while any of the four required
            ' inputs is empty.
            Return False
        End If

        ' The comparison is an exact, case-sensitive text match. In the Hazardous branch, the 40
        ' to 200 limits apply whatever the installation method or material.
        If OperatingAreaT.Text = "Hazardous" Then
            ' The test is strict, so a final temperature of exactly 200 is accepted.
            If FinalTemperatureT.Value > 200 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 200 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' The test is strict, so an initial temperature of exactly 40 is accepted.
            If InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
        Else
            ' For bare conductors with no fire risk, the limits are keyed by PECMaterialT: AL 40
            ' to 325, CU 40 to 395, STEEL 40 to 500. Within each pair the initial check runs
            ' first, so when both temperatures are out of range the initial message is shown.
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "AL" And FinalTemperatureT.Value > 325 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 325 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' For example, CU with an initial temperature of 45 and a final of 400 passes here and
            ' then fails at the 395 check.
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "CU" And FinalTemperatureT.Value > 395 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 395 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' A bare conductor whose material is not AL, CU or STEEL matches none of these rules
            ' and skips temperature checks.
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And PECMaterialT.Text = "STEEL" And FinalTemperatureT.Value > 500 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 500 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' For bare conductors touching insulated cables, the limits are keyed by
            ' InsulatingMaterialT and PECMaterialT is ignored: PVC 40 to 160, Butyl Rubber 40 to
            ' 220, XLPE/EPR 40 to 250.
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' The Butyl Rubber pair has the same 40 minimum as PVC; only the final limit differs,
            ' at 220.
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' The XLPE/EPR pair has the highest final limit in this method, 250.
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' The insulated protective conductor not incorporated in cables uses the same three
            ' insulation limits as the touching-cables method above.
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' A final temperature of exactly 250 passes, because only values above 250 fail.
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 40 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' For a core in a multicore cable, the minimum initial temperature rises with the
            ' insulation: PVC 70, Butyl Rubber 85, XLPE/EPR 90. The final limits stay at 160, 220
            ' and 250.
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" And InitialTemperatureT.Value < 70 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 70 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "PVC" And FinalTemperatureT.Value > 160 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' For example, Butyl Rubber with an initial temperature of 80 fails here with the 85
            ' message, before the final temperature is looked at.
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And InitialTemperatureT.Value < 85 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 85 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "Butyl Rubber" And FinalTemperatureT.Value > 220 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' XLPE/EPR has the highest minimum of all rules, 90. An initial temperature of 89
            ' fails, while 90 passes.
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And InitialTemperatureT.Value < 90 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 90 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            If MethodOfInstallationT.Text = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.Text = "XLPE/EPR" And FinalTemperatureT.Value > 250 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
        End If
        ' Also reached when the method or insulating text matches none of the listed strings, for
        ' example an empty selection, since no rule applies in that case.
        Return True
    End Function
End Class
