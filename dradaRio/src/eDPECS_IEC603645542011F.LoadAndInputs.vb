' Handles the setup and input side of a form that sizes a protective earthing conductor. The Load
' handler shows or hides the save and retrieve tabs depending on how the main form opened it,
' fills defaults, and loads conductor shapes and sizes from the library table's "ES Earthing
' Data". Choices cascade from operating area to installation method to material or insulation, and
' each path ends in eDInitialFinalTemperatureLimits, which sets the permitted range of the initial
' and final temperature inputs. User edits set TextExtra to "*" and disable the saved tab.
' FormClosing reads TextExtra and Tag to ask before discarding work, then records the outcome in
' Tag.
Imports ComponentFactory.Krypton.Ribbon
Partial Public Class eDPECS_IEC603645542011F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Order matters here: defaults and combo contents are set first, and change tracking is
    ''' attached last. Because of that, resetting the numeric inputs during load does not mark the
    ''' form as changed.
    ''' </summary>
    Private Sub eDPECS_IEC603645542011F_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = "Protective Earthing Conductor Sizing (IEC 603645:2011)  ReAffirmed:2006 (" & dradaRioProjectName & ")"

        'Set Save, Open and Save & Close Visibility
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True

            'Retrieve Tab Visibility False
            RetrieveTabT.Visible = False

        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False

            'Retrieve Tab Visibility if True
            RetrieveTabT.Visible = True

        End If

        eDTabControl.SelectedIndex = 0

        'Default Values
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text

        ' The Date is converted implicitly to text, so the shown format follows the current
        ' culture's short date.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        'Project Calculation Retrieve
        eDProjectCalculationRetrieve()

        'Text or Icon Begin
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            ' In text mode each caption reuses that control's own ToolTipBody string.
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If

        'Text or Icon End
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The saved tab starts disabled. eDFormChanged and eDAutoCB_Click also disable it, and
        ' nothing in this part enables it.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            '------------------SuperTooltip-------------------
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag is cleared so FormClosing starts from a known value. FormClosing turns "Data
        ' Modified" into "Modified" and any other value into "Not Modified".
        Me.Tag = ""

        ' TextExtra is the unsaved-changes marker. An empty value means no pending edits, and "*"
        ' means FormClosing must ask before closing.
        TextExtra = ""
        dradaRioLibraryTableClearFilter()

        'Set the combobox item From The List
        dradaRioGetDistinctTableColumnData(PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")

        ' Each input combo starts on its first item, and the computed numeric outputs below are
        ' zeroed.
        OperatingAreaT.SelectedIndex = 0
        MethodOfInstallationT.SelectedIndex = 0
        PECMaterialT.SelectedIndex = 0
        InsulatingMaterialT.SelectedIndex = 0
        TypeofJointT.SelectedIndex = 0
        ShortCircuitClearingTimeT.SelectedIndex = 0
        PECShapeT.SelectedIndex = 0
        KFactorTT.Value = 0
        CurrentDensityTT.Value = 0
        PECAreaReqdTT.Value = 0
        PECAreaTT.Value = 0

        ' This selects the third distinct shape, so the table needs at least three shapes. The
        ' handler is called directly because setting SelectedIndex in code does not raise
        ' SelectionChangeCommitted, and without the call the size list would stay empty.
        PECShapeT.SelectedIndex = 2
        PECShapeT_SelectionChangeCommitted(sender, e)

        ' This must run only once. AddHandler adds another subscription on each call, so a second
        ' call would run eDFormChanged twice per edit.
        eDFormChangedEvents()

        Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click

        ' This toggles tooltips for this form only. It overrides the main form's tooltip setting
        ' that Load copied.
        If eDSuperToolTipB.Checked = CheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub
    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click

        ' The help topic is looked up by this form's Name plus ".htm" inside the support .chm in
        ' the default project folder.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Name & ".htm")

    End Sub
    ''' <summary>
    ''' Character 27 is Escape. Closing this way still goes through FormClosing, so unsaved edits
    ''' still prompt.
    ''' </summary>
    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        'Check if the Key Pressed is the Escape Key 
        If e.KeyChar = Chr(27) Then Me.Close()

    End Sub
    Private Sub eDProtectedDeviceFlyOutCloseB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDProtectedDeviceFlyOutCloseB.Click

        eDISFlyout.Close()

    End Sub
    ''' <summary>
    ''' ResultB is shown only on the input tab. A page name not listed here leaves its visibility
    ''' unchanged.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged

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
    ''' <summary>
    ''' With TextExtra "*", only a Yes answer lets the form close, and the Tag becomes "Close
    ''' Without Saving". Any other answer cancels the close and sets "Wait for Saving". Without
    ''' pending edits, Tag only reports "Modified" or "Not Modified".
    ''' </summary>
    Private Sub eDPECS_IEC603645542011F_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' In AUTO mode the size combo is disabled. Either mode counts as an edit, so the form is
    ''' marked unsaved.
    ''' </summary>
    Private Sub eDAutoCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDAutoCB.Click

        If eDAutoCB.Checked = CheckState.Checked Then
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Right.ico")
            PECSizeTT.Enabled = False
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"

        Else
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Wrong.ico")
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            PECSizeTT.Enabled = True
        End If

        TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub
    ''' <summary>
    ''' The Hazardous branch clears the method list and does not refill it. It only writes the text
    ''' "Bare Conductor With No Risk of Fire" and disables the combo, so in that case no method item
    ''' can be selected. The other branch restores all four methods.
    ''' </summary>
    Private Sub operatingAreaT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingAreaT.SelectionChangeCommitted

        MethodOfInstallationT.Items.Clear()

        If OperatingAreaT.Text = "Hazardous" Then
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = False
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False

            ' The hazardous limits are set directly because the installation method is fixed to a
            ' bare conductor here. The non-hazardous branch recalculates the limits for the chosen
            ' method and material.
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            ' These four strings must match the Case labels in
            ' MethodOfinstallationT_SelectionChangeCommitted and the method tests in
            ' eDInitialFinalTemperatureLimits exactly.
            MethodOfInstallationT.Items.Add("Bare Conductor With No Risk of Fire")
            MethodOfInstallationT.Items.Add("Bare Conductor Touching other Insulated Cables")
            MethodOfInstallationT.Items.Add("Insulated Protective Conductor not Incorporated in Cables")
            MethodOfInstallationT.Items.Add("Protective Conductor as a Core in Multicore Cables")
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = True
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            eDInitialFinalTemperatureLimits()
        End If

    End Sub
    ''' <summary>
    ''' Each method fixes a default insulation and joint type, and "---" marks a field that does not
    ''' apply. The material handler then recomputes the temperature limits for the new combination.
    ''' </summary>
    Private Sub MethodOfinstallationT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles MethodOfInstallationT.SelectionChangeCommitted

        Select Case MethodOfInstallationT.SelectedItem.ToString.ToString
            Case "Bare Conductor With No Risk of Fire"
                InsulatingMaterialT.Text = "---"
                InsulatingMaterialT.Enabled = False
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True

            Case "Bare Conductor Touching other Insulated Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True

            Case "Insulated Protective Conductor not Incorporated in Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                TypeofJointT.Enabled = False

            Case "Protective Conductor as a Core in Multicore Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                TypeofJointT.Enabled = False

        End Select

        EarthingMaterialT_SelectionChangeCommitted(sender, e)

    End Sub
    ''' <summary>
    ''' Before narrowing the ranges, this flags any current temperature that falls outside the new
    ''' limits. It then sets initial to [min, max − 10] and final to [min + 10, max] and resets both
    ''' to the extremes. For example, (40, 325) gives initial 40–315 with value 40 and final 50–325
    ''' with value 325, so the two always stay at least 10 degrees apart.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimitSetting(ByVal eDMinTemp As Double, ByVal eDMaxTemp As Double)

        If InitialTemperatureT.Value < eDMinTemp Or InitialTemperatureT.Value > eDMaxTemp Then

            InitialTemperatureT.Focus()
            eDMainF.eDFlyOut.TargetControl = InitialTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & InitialTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(InitialTemperatureT)
        End If

        If FinalTemperatureT.Value < eDMinTemp Or FinalTemperatureT.Value > eDMaxTemp Then

            FinalTemperatureT.Focus()

            eDMainF.eDFlyOut.TargetControl = FinalTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & FinalTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(FinalTemperatureT)
        End If

        ' MinValue and MaxValue are set before Value, so each reset value already lies inside its
        ' new range.
        InitialTemperatureT.MinValue = eDMinTemp
        InitialTemperatureT.MaxValue = eDMaxTemp - 10
        InitialTemperatureT.Value = eDMinTemp

        FinalTemperatureT.MinValue = eDMinTemp + 10
        FinalTemperatureT.MaxValue = eDMaxTemp
        FinalTemperatureT.Value = eDMaxTemp
    End Sub
    ''' <summary>
    ''' Hazardous is tested first, so a hazardous area never reads the method combo, which that
    ''' branch leaves without a selected item. A combination not listed below leaves the current
    ''' limits untouched.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimits()
        'Initial And Final Temperature Limits
        If OperatingAreaT.SelectedItem.ToString.ToString = "Hazardous" Then
            eDInitialFinalTemperatureLimitSetting(40, 200)

        ElseIf MethodOfInstallationT.SelectedItem.ToString.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "AL" Then

            eDInitialFinalTemperatureLimitSetting(40, 325)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "CU" Then
            eDInitialFinalTemperatureLimitSetting(40, 395)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "STEEL" Then
            eDInitialFinalTemperatureLimitSetting(40, 500)


            'Type_A
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then

            eDInitialFinalTemperatureLimitSetting(40, 160)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then

            eDInitialFinalTemperatureLimitSetting(40, 220)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then

            eDInitialFinalTemperatureLimitSetting(40, 250)

            'Type_B
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then

            eDInitialFinalTemperatureLimitSetting(40, 160)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then

            eDInitialFinalTemperatureLimitSetting(40, 220)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then

            eDInitialFinalTemperatureLimitSetting(40, 250)

            'Type_C
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then

            ' A protective conductor that is a core of a multicore cable starts from a higher
            ' initial temperature: 70 for PVC, 85 for Butyl Rubber and 90 for XLPE/EPR. The other
            ' methods start from 40.
            eDInitialFinalTemperatureLimitSetting(70, 160)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then

            eDInitialFinalTemperatureLimitSetting(85, 220)

        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then

            eDInitialFinalTemperatureLimitSetting(90, 250)

        End If

    End Sub
    ''' <summary>
    ''' Material and insulation changes both end here, so the limits always follow the current
    ''' combination.
    ''' </summary>
    Private Sub EarthingMaterialT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PECMaterialT.SelectionChangeCommitted
        eDInitialFinalTemperatureLimits()
    End Sub
    Private Sub InsulatingMaterialT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsulatingMaterialT.SelectionChangeCommitted
        EarthingMaterialT_SelectionChangeCommitted(sender, e)
    End Sub
    ''' <summary>
    ''' Widens the drop-down to fit the longest item text, adding the scroll bar width when there
    ''' are more items than MaxDropDownItems. The width never shrinks below the current
    ''' DropDownWidth. For example, with a width of 120 and a longest item measuring 180 pixels
    ''' across 10 items with MaxDropDownItems 8, the width becomes 180 plus the scroll bar width.
    ''' The work uses the shared dradaRioCombo globals.
    ''' </summary>
    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                        Handles OperatingAreaT.DropDown, _
                                                                MethodOfInstallationT.DropDown, _
                                                                    PECMaterialT.DropDown, _
                                                                    InsulatingMaterialT.DropDown, _
                                                                    TypeofJointT.DropDown, _
                                                                    ShortCircuitClearingTimeT.DropDown, _
                                                                    PECSizeTT.DropDown

        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
                             SystemInformation.VerticalScrollBarWidth, 0)

        For eDCount As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items.Item(eDCount).ToString, _
                                               dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth

            End If
        Next
        ' The Graphics object from CreateGraphics is disposed once measuring is finished.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub
    ''' <summary>
    ''' Rebuilds the size list for the chosen shape. Single quotes are doubled so the shape text
    ''' stays a valid string literal in the DataTable.Select filter.
    ''' </summary>
    Private Sub PECShapeT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PECShapeT.SelectionChangeCommitted

        PECSizeTT.Items.Clear()

        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECShapeT.Text.Replace("'", "''") & "'")

        ' CopyToDataTable throws when no rows match. The shape list is built from this same table
        ' column, so a listed shape always has rows.
        If dradaRioGetDistinctTableColumnData(PECSizeTT, dradaRioRecordRow.CopyToDataTable(), "Conductor Size") = True Then

            PECSizeTT.SelectedIndex = 0
        End If


    End Sub
    ''' <summary>
    ''' Walks every child control of the input tab and hooks its change event to eDFormChanged.
    ''' Check boxes, radio buttons, text boxes, DoubleInput editors and ComboBoxEx are covered, and
    ''' other control types are not tracked.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        For Each eDControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)

            If TypeOf eDControl Is CheckBox Then
                AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged

            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged

            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged

            ElseIf TypeOf eDControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged

            ElseIf TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged

            End If

        Next
    End Sub
    ''' <summary>
    ''' Any tracked edit shows ResultB again, marks the form unsaved with "*" and disables the saved
    ''' tab, so FormClosing will ask before discarding.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If


        Me.TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub
End Class
