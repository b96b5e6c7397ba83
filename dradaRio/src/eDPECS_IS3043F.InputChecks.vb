' Handles the input side of a Krypton form for protective earth conductor data: it refreshes the
' size list when a conductor shape is picked, switches the corrosion controls on or off, marks the
' form as changed, and checks the entered temperatures before a calculation. Picking a shape fills
' PECSizeTT from the "ES Earthing Data" table and then reruns the corrosion gate, which also reads
' the operating area and the installation method. Once subscribed, the input controls under
' InputTabT all report changes to one handler, which shows ResultB, sets the caption marker to "*"
' and disables SavedTabT. The validity function reads the same controls and returns False, with a
' dialog, at the first rule that fails.
Partial Public Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Local Data Collection Function and Subroutines "
    ''' <summary>
    ''' Runs when the user commits a shape choice. It rebuilds the size list for that shape, then
    ''' recomputes the corrosion control state, because the shape is one of that method's three
    ''' inputs.
    ''' </summary>
    Private Sub PECShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECShapeT.SelectionChangeCommitted
        ' Clearing first means the list ends up holding only sizes that match the newly chosen
        ' shape.
        PECSizeTT.Items.Clear()
        ' Single quotes in the shape text are doubled so they stay literal inside the DataTable
        ' filter string. For example, O'X becomes [Conductor Shape]='O''X'. The matching rows are
        ' kept in dradaRioRecordRow, not in a local variable.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & Me.PECShapeT.Text.ToString.Replace("'", "''") & "'")
        ' CopyToDataTable throws InvalidOperationException when the Select returned no rows, so a
        ' shape with no matching table rows raises here. Index 0 is set only when the helper
        ' returns True.
        If dradaRioGetDistinctTableColumnData(PECSizeTT, dradaRioRecordRow.CopyToDataTable, "Conductor Size") Then
            ' The default is the first entry in the list that the distinct-value helper produced.
            PECSizeTT.SelectedIndex = 0
        End If

        ' This runs after the size refresh. The gate reads PECShapeT.SelectedItem, which by now
        ' holds the committed shape.
        eDCorrosionAllowancesF()
    End Sub
#End Region

    ''' <summary>
    ''' Enables the corrosion protection button and turns the group header blue only when all three
    ''' conditions hold: a burial operating area, one of the two bare-conductor methods, and a
    ''' STRIP, WIRE or ROD shape. For example, "Hazardous (Burial)" with "Bare Conductor With No
    ''' Risk of Fire" and "ROD" enables the controls. Changing the method to an insulated one
    ''' disables the button, greys the header and disables the allowance input.
    ''' </summary>
    Private Sub eDCorrosionAllowancesF()
        ' SelectedItem.ToString throws a NullReferenceException if nothing is selected. The same
        ' applies to the method and shape combos below. Each comparison is an exact text match,
        ' and Or evaluates both sides.
        If Me.OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or Me.OperatingAreaT.SelectedItem.ToString = "Non - Hazardous (Burial)" Then
            If Me.MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" Or Me.MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" Then
                If Me.PECShapeT.SelectedItem.ToString = "STRIP" Or Me.PECShapeT.SelectedItem.ToString = "WIRE" Or Me.PECShapeT.SelectedItem.ToString = "ROD" Then
                    Me.eDCorrosionProtectionB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
                    Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
                    ' The allowance input is turned on only while the group heading reads "PEC Not
                    ' Protected Against Corrosion". With any other heading, this path leaves
                    ' CorrosionAllowanceT's Enabled state unchanged.
                    If Me.CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion" Then
                        Me.CorrosionAllowanceT.Enabled = True
                    End If
                Else
                    ' The area and method qualify, but the shape is not STRIP, WIRE or ROD.
                    Me.eDCorrosionProtectionB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
                    Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Gray
                    Me.CorrosionAllowanceT.Enabled = False
                End If
            Else
                ' The area is a burial area, but the method is not one of the two bare-conductor
                ' texts.
                Me.eDCorrosionProtectionB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
                Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Gray
                Me.CorrosionAllowanceT.Enabled = False
            End If
        Else
            ' Covers every non-burial area, including "Hazardous (Non Burial)". All three failing
            ' branches leave the controls in the same disabled, grey state.
            Me.eDCorrosionProtectionB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Gray
            Me.CorrosionAllowanceT.Enabled = False
        End If

    End Sub

#Region " Form Change Functions and Subroutine "
    ''' <summary>
    ''' Subscribes every input control under InputTabT to eDFormChanged. Combo boxes use
    ''' SelectionChangeCommitted, which WinForms raises only for user changes. Setting SelectedIndex
    ''' in code, as the shape handler does for the size list, therefore does not mark the form
    ''' changed. Each call adds another subscription, but eDFormChanged gives the same result
    ''' however many times it runs.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' Type tests run in order and the first match wins. A control of any type not listed here,
        ' such as a plain WinForms ComboBox, gets no handler and never marks the form as changed.
        For Each eDCtrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDCtrl Is CheckBox Then
                ' Unlike the combo event, CheckedChanged also fires when code sets Checked, so
                ' loading values into a check box marks the form as changed.
                AddHandler DirectCast(eDCtrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is RadioButton Then
                ' When one radio button in a group is selected, the old and the new buttons both
                ' raise CheckedChanged, so the handler runs twice. The result is the same either
                ' way.
                AddHandler DirectCast(eDCtrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is TextBox Then
                ' TextChanged fires on every keystroke and on every Text assignment from code.
                AddHandler DirectCast(eDCtrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is DevComponents.Editors.DoubleInput Then
                ' Numeric inputs, including the current, time and temperature fields that the
                ' validity check reads, report through ValueChanged.
                AddHandler DirectCast(eDCtrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(eDCtrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Both parameters are unused, so this one handler fits every event type subscribed above. It
    ''' only shows ResultB, sets the caption marker and disables SavedTabT. Nothing here clears
    ''' those changes.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        ' Setting Visible only when it is False gives the same end state as setting it on every
        ' call.
        If Me.ResultB.Visible = False Then
            Me.ResultB.Visible = True
        End If
        ' TextExtra is Krypton's extra caption text, so "*" appears next to the form title.
        Me.TextExtra = "*"
        ' SavedTabT stays disabled until other code enables it again.
        Me.SavedTabT.Enabled = False
    End Sub
#End Region

#Region " Input Data Validity Checkup Subroutines "
    ''' <summary>
    ''' Returns False when the null check fails, when a needed corrosion allowance is zero, or when
    ''' a temperature limit for the chosen installation method and material or insulation is
    ''' exceeded. Checks stop at the first failing limit, so at most one limit message is shown per
    ''' call. Initial temperature is checked before final.
    ''' </summary>
    Private Function eDInputValidityCheckF() As Boolean

        ' Only the short-circuit current, clearing time and the two temperatures go to the null
        ' check. The corrosion allowance is checked separately below. If this check fails, no
        ' dialog is raised from this method.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", Me.ShortCircuitCurrentT, Me.ShortCircuitClearingTimeT, Me.InitialTemperatureT, Me.FinalTemperatureT) Then
            Return False
        Else
            ' The allowance is required only when the protection button is checked. Checked is
            ' read even when eDCorrosionAllowancesF has disabled the button. For example, a
            ' checked button with an allowance of 0 shows the dialog and returns False. And
            ' evaluates both operands.
            If Me.eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked And Me.CorrosionAllowanceT.Value <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter Corrosion Allowance", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                Return False
            End If
            ' Both hazardous areas use one fixed window of 40 to 200, whatever the method,
            ' material or insulation. In this branch, final is tested before initial, so when both
            ' are out of range only the final message appears.
            If Me.OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or Me.OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
                ' The limit is inclusive: 200 passes and 200.5 fails.
                If Me.FinalTemperatureT.Value > 200 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 200 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                    Return False
                End If
                ' The limit is inclusive: 40 passes and 39.9 fails.
                If Me.InitialTemperatureT.Value < 40 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                    Return False
                End If
            Else
                ' Non-hazardous areas take a limit pair keyed by installation method. For the
                ' bare, no-fire method the key is PECMaterialT; for the other methods it is
                ' InsulatingMaterialT. These tests read .Text, not SelectedItem. The method texts
                ' differ, so at most one of the following blocks can match per call.
                If Me.MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And Me.PECMaterialT.Text = "AL" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    ' For aluminium the final limit is 325, so 330 fails after an initial of 40 or
                    ' more has passed.
                    If Me.FinalTemperatureT.Value > 325 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 325 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' Copper allows a final temperature of up to 395.
                If Me.MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And Me.PECMaterialT.Text = "CU" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 395 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 395 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' Steel has the highest final limit in this method, at 500. The initial minimum is
                ' still 40.
                If Me.MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire" And Me.PECMaterialT.Text = "STEEL" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 500 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 500 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' For bare conductors touching insulated cables, the limit follows the insulation
                ' text, not the conductor material. PVC caps the final temperature at 160.
                If Me.MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And Me.InsulatingMaterialT.Text = "PVC" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 160 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' Butyl Rubber raises the final limit to 220. The initial minimum stays at 40.
                If Me.MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And Me.InsulatingMaterialT.Text = "Butyl Rubber" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 220 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' XLPE/EPR allows a final temperature of up to 250, the highest for this method.
                If Me.MethodOfInstallationT.Text = "Bare Conductor Touching other Insulated Cables" And Me.InsulatingMaterialT.Text = "XLPE/EPR" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 250 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' Insulated conductors not in cables use the same three final limits, 160, 220 and
                ' 250, keyed by insulation.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And Me.InsulatingMaterialT.Text = "PVC" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 160 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' The Butyl Rubber final limit of 220 matches the bare-touching case.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And Me.InsulatingMaterialT.Text = "Butyl Rubber" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 220 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' The XLPE/EPR final limit of 250 matches the bare-touching case.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor not Incorporated in Cables" And Me.InsulatingMaterialT.Text = "XLPE/EPR" Then
                    If Me.InitialTemperatureT.Value < 40 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 40 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 250 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If

                ' For a core in a multicore cable, the initial minimum rises with the insulation:
                ' 70, 85 and 90. For example, PVC with an initial of 60 fails on the 70 message
                ' before the final temperature is checked.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And Me.InsulatingMaterialT.Text = "PVC" Then
                    If Me.InitialTemperatureT.Value < 70 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 70 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 160 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 160 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' Butyl Rubber needs an initial of at least 85. The final limit stays at 220.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And Me.InsulatingMaterialT.Text = "Butyl Rubber" Then
                    If Me.InitialTemperatureT.Value < 85 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 85 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 220 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 220 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
                ' XLPE/EPR needs an initial of at least 90. The final limit stays at 250.
                If Me.MethodOfInstallationT.Text = "Insulated Protective Conductor as a Core in Multicore Cables" And Me.InsulatingMaterialT.Text = "XLPE/EPR" Then
                    If Me.InitialTemperatureT.Value < 90 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Initial Temperature Must Be More Than 90 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If

                    If Me.FinalTemperatureT.Value > 250 Then
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Final Temperature Must Be Less Than 250 Deg Cen", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
            End If
            ' Reached when no rule fails. This includes any method, material or insulation text
            ' that matches none of the blocks above, such as an empty insulation field, which gets
            ' no temperature limit at all.
            Return True

        End If
    End Function
#End Region

End Class
