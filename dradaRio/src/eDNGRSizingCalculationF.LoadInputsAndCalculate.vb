' Drives a neutral grounding resistor sizing form. On load it sets the title, tab visibility and
' the icon or text tab style, and retrieves stored calculations. It then hooks change events on
' the input controls, so any edit puts "*" in TextExtra and disables the results and saved tabs
' until ResultB runs a new calculation. The calculation validates the inputs and zeroes every
' output. It then fills in full-load current, allowed fault current, resistor value and
' unprotected winding percentage for the HV side, and also for the LV side when the device is
' "Transformer". FormClosing reads TextExtra and sets Tag, and eDSaveProjectParameters copies
' inputs and outputs into a DataRow.
Partial Public Class eDNGRSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDNGRSizingCalculationF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - NGR Sizing (" & dradaRioProjectName & ")"
        ' When the main form's AccessibleName is "Tools ShortCut", the saved and retrieve tabs are
        ' hidden and the eDSaveProject control is shown; any other value gives the reverse layout.
        If eDMainF.AccessibleName = "Tools ShortCut" Then 'Added on 07-OCT-2014
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        ' The stored calculations are retrieved before eDFormChangedEvents attaches the change
        ' handlers, so neither the retrieval nor the field setup above counts as a user edit.
        eDProjectCalculationRetrieve()
        ' The tab style follows the main form's setting: "Icon" clears the captions and loads
        ' images by key, and "Text" copies each control's ToolTipBody into its caption. Any other
        ' value leaves the designer's captions and images as they are.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Results and saved tabs start disabled and are enabled only by a successful
        ' ResultB_Click.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True 'Added on 06-JUN-2014
        Else
            eDSuperTooltip.Enabled = False 'Added on 06-JUN-2014
        End If
        ' Tag and TextExtra are cleared, so a freshly opened form reads as unmodified when
        ' FormClosing checks TextExtra.
        Tag = ""
        TextExtra = ""
        eDFormChangedEvents()
        ' SelectionChangeCommitted is raised only by a user selection, so this assignment runs
        ' neither DeviceT_SelectionChangeCommitted nor the eDFormChanged handler.
        DeviceT.SelectedIndex = 0
        Me.Focus() 'focus on form to set the antialias
    End Sub
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = CheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help file path is built from the default project directory, and the topic page is
        ' named after this form's Name. sender.owner is resolved by late binding at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm") 'Added on 18-Dec-2013
    End Sub
    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Closing with Escape still goes through FormClosing, so unsaved changes still raise the
        ' confirmation prompt.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub
    Private Sub eDTabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only on the input page and hidden on every other page
        ' named here.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub
    Private Sub eDNGRSizingCalculationF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If TextExtra = "*" Then
            ' Answering Yes lets the close go ahead and records it in Tag. Any other answer
            ' cancels the close so the user can save first.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            '----------------------------------------------------------------------------------------------------------
            ' -Due to the fact that .TexExtra cause to run .FromClosing once and also in case of the Screen option 
            '  is ON, then the Tag changes from "Not Modified" to "Data Modified" in the second time of running.
            ' -So the conditional had to be used in order to make a solution for this quirk
            ' Replaced on 18-Dec-2013 and was approved on 25-Dec-2013
            '----------------------------------------------------------------------------------------------------------
            If Tag = "Data Modified" Then
                Tag = "Modified"
            Else
                Tag = "Not Modified"
            End If
        End If
    End Sub
    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeviceT.DropDown
        'Added on 06-JUN-2014, To Widen the DropDown of Combo 
        '(Modified on 10-Sep-2014 to add the controls 'ComboBox=dradaRioComboBox' and the variables to fit a combo with big items)
        dradaRioComboBox = sender 'dradaRioComboBox is a variable in dradaRioGlobals
        ' Starts from the current DropDownWidth, so the list can only widen, never shrink. If the
        ' items outnumber MaxDropDownItems, a scroll bar will appear, so its width is added to
        ' each measured item. For example, an item measuring 180 px with a 17 px scroll bar needs
        ' 197 px, which replaces a current width of 150.
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
                        SystemInformation.VerticalScrollBarWidth, 0)
        For i As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next
        ' The Graphics object made by CreateGraphics is released once all items have been
        ' measured.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub
    Private Sub DeviceT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeviceT.SelectionChangeCommitted
        ' The device test is an exact match on "Transformer", the same test ResultB_Click uses.
        ' Any other device hides every LV input and LV output control.
        If DeviceT.Text = "Transformer" Then
            VoltageLVT.Visible = True
            AllowedFaultCurrentLVT.Visible = True
            LVLabel.Visible = True
            FullLoadCurrentLVTT.Visible = True
            PWndUnProtectLVTT.Visible = True
            AllowedFaultCurrentALVTT.Visible = True
            NGRLVTT.Visible = True
            LVLabelTT.Visible = True
        Else
            VoltageLVT.Visible = False
            AllowedFaultCurrentLVT.Visible = False
            LVLabel.Visible = False
            FullLoadCurrentLVTT.Visible = False
            PWndUnProtectLVTT.Visible = False
            AllowedFaultCurrentALVTT.Visible = False
            NGRLVTT.Visible = False
            LVLabelTT.Visible = False
        End If
    End Sub
#Region "FormChanged"
    Private Sub eDFormChangedEvents()
        ' Walks the controls listed for InputTabT and hooks one change event for each of five
        ' control types; controls of other types do not mark the form as changed. Each call adds
        ' the handlers again, so it is made once, from Load.
        For Each ChildControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf ChildControl Is CheckBox Then
                AddHandler CType(ChildControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ChildControl Is RadioButton Then
                AddHandler CType(ChildControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ChildControl Is TextBox Then
                AddHandler CType(ChildControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ChildControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(ChildControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ChildControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(ChildControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged '-- Added on 01-Dec-2013
            End If
        Next
    End Sub
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Re-showing ResultB and disabling the results and saved tabs means that after any edit,
        ' the stale results cannot be viewed or saved until the calculation runs again.
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub
#End Region
    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' The tabs are disabled before validation, so an early Exit Sub leaves them off.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        ' The LV inputs are checked only for a transformer. For other devices the HV inputs
        ' take their place.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", If(DeviceT.Text = "Transformer", VoltageLVT, VoltageHVT), VoltageHVT, RatingT, If(DeviceT.Text = "Transformer", AllowedFaultCurrentLVT, AllowedFaultCurrentHVT), AllowedFaultCurrentHVT) = False Then
            ' Validation returning False stops the calculation with every output unchanged.
            Exit Sub
        End If
        ' Equal HV and LV voltages pass this check. The LV voltage is compared only for a
        ' transformer.
        If DeviceT.Text = "Transformer" AndAlso VoltageLVT.Value > VoltageHVT.Value Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "HV Rating Should Be More Than LV Rating", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' Outputs are zeroed first, so a non-transformer device leaves the LV full-load, allowed
        ' fault current, NGR and unprotected values at 0, and those zeros are what gets saved.
        FullLoadCurrentHVTT.Value = 0
        FullLoadCurrentLVTT.Value = 0
        NGRHVTT.Value = 0
        NGRLVTT.Value = 0
        PWndUnProtectHVTT.Value = 0
        PWndUnProtectLVTT.Value = 0
        AllowedFaultCurrentAHVTT.Value = 0
        AllowedFaultCurrentALVTT.Value = 0
        If DeviceT.Text = "Transformer" Then
            ' Example: Rating 1000 and VoltageHV 11 give 1000 / (1.732 × 11) ≈ 52.49 for the
            ' full-load current. The LV side uses the same formula with VoltageLV.
            FullLoadCurrentHVTT.Value = RatingT.Value / (Math.Sqrt(3) * VoltageHVT.Value)
            FullLoadCurrentLVTT.Value = RatingT.Value / (Math.Sqrt(3) * VoltageLVT.Value)
            ' The allowed fault entry is a percentage of full-load current. For example, 100 keeps
            ' 52.49 A and 10 gives 5.25 A.
            AllowedFaultCurrentAHVTT.Value = FullLoadCurrentHVTT.Value * AllowedFaultCurrentHVT.Value / 100
            AllowedFaultCurrentALVTT.Value = FullLoadCurrentLVTT.Value * AllowedFaultCurrentLVT.Value / 100
            ' The resistor value is the voltage × 1000 divided by √3 × the allowed fault current.
            ' With 11 and 52.49 A at 100%, that is 11000 / 90.91 ≈ 121.0 ohm; at 10% it is ≈ 1210
            ' ohm.
            NGRHVTT.Value = VoltageHVT.Value * 1000 / (Math.Sqrt(3) * FullLoadCurrentHVTT.Value * (AllowedFaultCurrentHVT.Value / 100))
            NGRLVTT.Value = VoltageLVT.Value * 1000 / (Math.Sqrt(3) * FullLoadCurrentLVTT.Value * (AllowedFaultCurrentLVT.Value / 100))
            ' Unprotected winding percentage is resistor × fault current × 100 / (voltage × 1000).
            ' Continuing the example: 121.0 × 52.49 × 100 / 11000 ≈ 57.7.
            PWndUnProtectHVTT.Value = NGRHVTT.Value * FullLoadCurrentHVTT.Value * (AllowedFaultCurrentHVT.Value / 100) * 100 / (VoltageHVT.Value * 1000)
            PWndUnProtectLVTT.Value = NGRLVTT.Value * FullLoadCurrentLVTT.Value * (AllowedFaultCurrentLVT.Value / 100) * 100 / (VoltageLVT.Value * 1000)
        Else
            ' Non-transformer devices use the same HV formulas and leave the LV outputs at the
            ' zeros set above.
            FullLoadCurrentHVTT.Value = RatingT.Value / (Math.Sqrt(3) * VoltageHVT.Value)
            AllowedFaultCurrentAHVTT.Value = FullLoadCurrentHVTT.Value * AllowedFaultCurrentHVT.Value / 100
            NGRHVTT.Value = VoltageHVT.Value * 1000 / (Math.Sqrt(3) * FullLoadCurrentHVTT.Value * (AllowedFaultCurrentHVT.Value / 100))
            PWndUnProtectHVTT.Value = NGRHVTT.Value * FullLoadCurrentHVTT.Value * (AllowedFaultCurrentHVT.Value / 100) * 100 / (VoltageHVT.Value * 1000)
        End If
        ' The tabs are enabled only after every output is written. The page at index 1 is then
        ' selected.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 1
        '-------------------------------------------------------------------------------------------
        ' -Because the change of text happen exactly after calculation so (other way) it should
        '  be existed on that place (not like other forms where this line exist after calling 
        '  eDFormChangedEvents()) to avoid invoking real time change when using the following 
        '  header -> Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' -Replaced on 25-DEC-2013
        '-------------------------------------------------------------------------------------------
        TextExtra = "*"
    End Sub
    '----------------------------------------------------------------------------
    ' Date: 13-OCT-2014
    'Comment: To save all Project Parameters
    'Result: DataRow of eDRow will be modified
    '----------------------------------------------------------------------------
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' The keys are the column names of the target table, so renaming a column there requires
        ' the same change here. Revision date is stored as the text box's text. The outputs are
        ' whatever the last calculation left, including zeros on the LV side for a non-transformer
        ' device.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text '05-Apr-2014
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Device") = DeviceT.Text
        eDRow("Rating") = RatingT.Value
        eDRow("VoltageHV") = VoltageHVT.Value
        eDRow("VoltageLV") = VoltageLVT.Value
        eDRow("Allowed Fault CurrentHV(IFL)") = AllowedFaultCurrentHVT.Value
        eDRow("Allowed Fault CurrentLV(IFL)") = AllowedFaultCurrentLVT.Value
        eDRow("Allowed Fault CurrentHV(A)") = AllowedFaultCurrentAHVTT.Value
        eDRow("Allowed Fault CurrentLV(A)") = AllowedFaultCurrentALVTT.Value
        eDRow("Full Load Current(A)1") = FullLoadCurrentHVTT.Value
        eDRow("Full Load Current(A)2") = FullLoadCurrentLVTT.Value
        eDRow("Wdg UnProtected(%)1") = PWndUnProtectHVTT.Value
        eDRow("Wdg UnProtected(%)2") = PWndUnProtectLVTT.Value
        eDRow("NGR Value(Ohm)1") = NGRHVTT.Value
        eDRow("NGR Value(Ohm)2") = NGRLVTT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

End Class
