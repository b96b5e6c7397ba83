' Drives a transformer tapping calculator form. On load it sets up the tabs and the project
' fields, then attaches change handlers to the input controls. Any user edit sets TextExtra to "*"
' as the unsaved flag, shows ResultB and disables the Saved tab. ResultB_Click validates the
' inputs and fills TrVGD with one row per tap position, then enables the Saved tab. On closing,
' TextExtra and Tag decide whether the user is asked and which Tag value the form is left with.
' eDSaveProjectParameters copies the shared inputs plus one TrVGD row, picked by index, into a
' DataRow.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls

Partial Public Class eDTransformerTappingsF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDTransformerTappingsF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Transformer Tappings Calculator (" + dradaRioGlobals.dradaRioProjectName + ")"
        ' If the main form's AccessibleName is "Tools ShortCut", the Saved and Retrieve tabs are
        ' hidden and the save-project control is shown; any other value does the opposite.
        If My.Forms.eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = My.Forms.eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        ' Tab captions become icons or text depending on the main form's setting; any value other
        ' than "Icon" or "Text" leaves the designer captions in place.
        If My.Forms.eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf My.Forms.eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The Saved tab stays disabled until ResultB_Click has filled the grid.
        SavedTabT.Enabled = False
        If My.Forms.eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        Me.Tag = ""
        Me.TextExtra = ""
        ' Handlers are attached after the fields above are filled, so filling them does not set
        ' the unsaved flag. ComboBoxEx controls hook SelectionChangeCommitted, which fires only on
        ' a user pick, so the SelectedIndex assignments below do not set it either.
        eDFormChangedEvents()
        TappingOnT.SelectedIndex = 0
        TRPrimaryVoltageUnitT.SelectedIndex = 0
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file at the topic named after the form, for example
        ' "eDTransformerTappingsF.htm".
        Help.ShowHelp(sender.owner, dradaRioGlobals.dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(27) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' ResultB is shown only while the Input tab is selected.
        If eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    Private Sub TRPrimaryVoltageUnitT_SelectionChangeCommittedChanged(sender As Object, e As EventArgs) Handles TRPrimaryVoltageUnitT.SelectionChangeCommitted
        ' L1 shows the same unit as the one picked for the primary voltage.
        L1.Text = TRPrimaryVoltageUnitT.Text
    End Sub


    Private Sub eDTransformerTappingsF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' "*" in TextExtra means unsaved changes or an unsaved result; it is set by eDFormChanged
        ' and ResultB_Click.
        If Me.TextExtra = "*" Then
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                ' Cancelling keeps the form open, and the Tag tells the caller that saving is
                ' pending.
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With nothing unsaved, a Tag of "Data Modified" is turned into "Modified", and any
            ' other Tag becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub eDFormChangedEvents()
        ' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx controls found under the
        ' Input tab get a handler. DoubleInput is hooked through its NumericInputBase ValueChanged
        ' event, and ComboBoxEx through the ComboBox event.
        Dim eDAllControls As List(Of Control) = dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
        For Each eDAllControl As Control In eDAllControls
            If TypeOf eDAllControl Is CheckBox Then
                AddHandler CType(eDAllControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDAllControl Is RadioButton Then
                AddHandler CType(eDAllControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDAllControl Is TextBox Then
                AddHandler CType(eDAllControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDAllControl Is DoubleInput Then
                AddHandler CType(eDAllControl, NumericInputBase).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDAllControl Is ComboBoxEx Then
                AddHandler CType(eDAllControl, ComboBox).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        ' Any edit makes the grid out of date, so the Saved tab is disabled until the result is
        ' calculated again.
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultB.Click
        SavedTabT.Enabled = False
        ' If any of these seven inputs fails the check, the method exits before the grid is
        ' cleared.
        If dradaRioGlobals.dradaRioInputValidityCheck(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                                    TRSecondaryVoltageT, TRPrimaryVoltageT, TRkVARatingT, TapStepRangeT, TapStartT, TapEndT, NoOfTappingsT) = False Then
            Exit Sub
        End If
        TrVGD.Rows.Clear()
        ' The count works out to (start − end) / step + 1 and overwrites any count the user typed.
        ' For example, start 5, end −10 and step 2.5 give 2 + 1 + 4 = 7 taps: 5, 2.5, 0, −2.5, −5,
        ' −7.5 and −10.
        NoOfTappingsT.Value = (TapStartT.Value / TapStepRangeT.Value) + 1 + (-1 * (TapEndT.Value / TapStepRangeT.Value))
        ' PreviousTapPosition begins at the start tap and drops by one step after each row.
        PreviousTapPosition = TapStartT.Value
        ' The unit only changes the headers and whether the voltage is multiplied by 1000 in the
        ' current formula.
        If TRPrimaryVoltageUnitT.Text = "kV" Then
            L1.Text = "kV"
            TrVGD.Columns(2).HeaderText = "Primary Voltage (kV)"
            TrVGD.Columns(3).HeaderText = "Secondary Voltage (kV)"
        Else
            L1.Text = "Volts"
            TrVGD.Columns(2).HeaderText = "Primary Voltage (Volts)"
            TrVGD.Columns(3).HeaderText = "Secondary Voltage (Volts)"
        End If

        If TappingOnT.Text = "Primary Side" Then
            TrVGD.Columns(4).HeaderText = "Primary Current (Amp)"

            ' The loop counter is a Double, so each row index is eDi − 1.
            For eDi As Double = 1 To NoOfTappingsT.Value
                TrVGD.Rows.Add()
                TrVGD.Rows(eDi - 1).Cells("SrNoGT").Value = eDi
                TrVGD.Rows(eDi - 1).Cells("TappingsGT").Value = PreviousTapPosition
                ' The tap percentage scales the primary voltage; for example, 11 kV at a +5 tap
                ' gives 11 + 0.55 = 11.55.
                TrVGD.Rows(eDi - 1).Cells("PrimaryVoltageGT").Value = TRPrimaryVoltageT.Value + (TRPrimaryVoltageT.Value * (PreviousTapPosition / 100))
                TrVGD.Rows(eDi - 1).Cells("SecondaryVoltageGT").Value = TRSecondaryVoltageT.Value
                If TRPrimaryVoltageUnitT.Text = "kV" Then
                    ' This is the three-phase current, kVA × 1000 / (1.732 × volts). For example,
                    ' 1000 kVA at 11.55 kV gives 1,000,000 / (1.732 × 11,550), which is about
                    ' 49.99 A.
                    TrVGD.Rows(eDi - 1).Cells("PrimaryCurrentGT").Value = TRkVARatingT.Value * 1000 / (1.732 * TrVGD.Rows(eDi - 1).Cells("PrimaryVoltageGT").Value * 1000)
                Else
                    TrVGD.Rows(eDi - 1).Cells("PrimaryCurrentGT").Value = TRkVARatingT.Value * 1000 / (1.732 * TrVGD.Rows(eDi - 1).Cells("PrimaryVoltageGT").Value)
                End If
                PreviousTapPosition -= TapStepRangeT.Value
            Next
        Else
            ' In this branch the secondary voltage changes with the tap. The current still goes
            ' into the PrimaryCurrentGT column, whose header is relabelled here.
            TrVGD.Columns(4).HeaderText = "Secondary Current (Amp)"

            For eDi As Double = 1 To NoOfTappingsT.Value
                TrVGD.Rows.Add()
                TrVGD.Rows(eDi - 1).Cells("SrNoGT").Value = eDi
                TrVGD.Rows(eDi - 1).Cells("TappingsGT").Value = PreviousTapPosition
                TrVGD.Rows(eDi - 1).Cells("PrimaryVoltageGT").Value = TRPrimaryVoltageT.Value
                TrVGD.Rows(eDi - 1).Cells("SecondaryVoltageGT").Value = TRSecondaryVoltageT.Value + (TRSecondaryVoltageT.Value * (PreviousTapPosition / 100))
                If TRPrimaryVoltageUnitT.Text = "kV" Then
                    ' The kV setting picked for the primary voltage also applies the ×1000 to the
                    ' secondary voltage here.
                    TrVGD.Rows(eDi - 1).Cells("PrimaryCurrentGT").Value = TRkVARatingT.Value * 1000 / (1.732 * TrVGD.Rows(eDi - 1).Cells("SecondaryVoltageGT").Value * 1000)
                Else
                    TrVGD.Rows(eDi - 1).Cells("PrimaryCurrentGT").Value = TRkVARatingT.Value * 1000 / (1.732 * TrVGD.Rows(eDi - 1).Cells("SecondaryVoltageGT").Value)
                End If
                PreviousTapPosition -= TapStepRangeT.Value
            Next
        End If
        ' A new result counts as unsaved, and it is now allowed to be saved.
        Me.TextExtra = "*"
        SavedTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' The keys must match the target table's column names exactly as written, including "Secondory
    ''' voltage". Revision Date is stored as the text in the box, and eDi must be a valid row index
    ''' in TrVGD.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow, ByVal eDi As Integer)
        eDRow("VNo") = dradaRioGlobals.dradaRioVersionNo
        eDRow("VDate") = dradaRioGlobals.dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Transformer Rating") = TRkVARatingT.Value
        eDRow("Primary voltage") = TRPrimaryVoltageT.Value
        eDRow("Primary voltage Unit") = TRPrimaryVoltageUnitT.Text
        eDRow("Tapping Start Range") = TapStartT.Value
        eDRow("Tapping Step Range") = TapStepRangeT.Value
        eDRow("No Of Tappings") = NoOfTappingsT.Value
        eDRow("Secondory voltage") = TRSecondaryVoltageT.Value
        eDRow("Tapping End Range") = TapEndT.Value
        eDRow("Tapping on") = TappingOnT.Text
        ' Only these grid fields change from row to row; the fields above are the same for every
        ' row of one calculation.
        eDRow("Grid Sr No") = TrVGD.Rows(eDi).Cells("SrNoGT").Value
        eDRow("Grid Tappings") = TrVGD.Rows(eDi).Cells("TappingsGT").Value
        eDRow("Grid Primary Voltage") = TrVGD.Rows(eDi).Cells("PrimaryVoltageGT").Value
        eDRow("Grid Secondary Voltage") = TrVGD.Rows(eDi).Cells("SecondaryVoltageGT").Value
        eDRow("Grid Primary Current") = TrVGD.Rows(eDi).Cells("PrimaryCurrentGT").Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

End Class
