' Sizes an equipment foundation from the equipment weight, base rail and foundation sizes, soil
' bearing capacity and minimum depth, converting the inputs to pounds and feet and checking a
' trial foundation against load and depth limits. Saved results are rows of the "Equipment
' Foundation Sizing" table in a shared dataset, listed in a grid. Any edit on the Input tab sets
' TextExtra to "*" and disables the Results and Saved tabs until ResultB recomputes. Saving clears
' that marker and sets Tag to "Data Modified". The closing handler reads both values to ask before
' discarding work and to leave a final state in Tag. The save and open routines use the same
' column names, including their non-breaking spaces.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Ribbon
Imports dradaRio.dradaRioGlobals

Partial Public Class eDEquipmentFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDEquipmentFoundationSizingF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Equipment Foundation Size (" & dradaRioProjectName & ")"
        ' When the main form's AccessibleName is "Tools ShortCut", the Saved and Retrieve tabs are
        ' hidden and eDSaveProject is shown; any other value gives the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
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
        RevisionDateT.Text = CStr(Date.Today)
        RevisionNoT.SelectedIndex = 0
        ' Fills the saved-calculation grid once at load; SaveB_Click refills it after every save.
        eDProjectCalculationRetrieve()
        ' The main form's setting picks the tab labelling: "Icon" gives images with blank text,
        ' "Text" gives the ToolTipBody text with no images, and any other value keeps the designer
        ' settings.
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
        ' These two tabs stay disabled until ResultB_Click finishes a calculation.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' Resets the markers that the closing handler reads, so a freshly opened form counts as
        ' unmodified.
        Me.Tag = ""
        Me.TextExtra = ""
        ' Handlers are attached before the default selections below. For ComboBoxEx controls the
        ' hooked event is SelectionChangeCommitted, which WinForms raises for user choices, so
        ' setting SelectedIndex in code does not run eDFormChanged.
        eDFormChangedEvents()
        EquipmenWeightUnitT.SelectedIndex = 0
        BaseRailUnitT.SelectedIndex = 0
        FoundationUnitT.SelectedIndex = 0
        MinFoudationDepthUnitT.SelectedIndex = 0
        ' The soil list opens on its tenth entry, so it must hold at least ten items.
        NatureofsoilT.SelectedIndex = 9
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are enabled when the button reports Unchecked at click time and disabled
        ' otherwise.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project folder at the topic named after this
        ' form. sender.owner is resolved late-bound at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Closing with Escape still passes through the FormClosing prompt.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is visible only on the Input tab.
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

    Private Sub eDEquipmentFoundationSizingF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A "*" in TextExtra means there is input or a result that has not been saved. Only a Yes
        ' answer lets the form close, and Tag records the outcome. A No cancels the close.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", _
                              "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' "Data Modified" is set by SaveB_Click. On close it becomes "Modified", and it
            ' becomes "Not Modified" when nothing was saved in this session.
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

#Region "Input Tab Events"
    ''' <summary>
    ''' Widens the opened drop-down to fit its longest item. The width is never made smaller than
    ''' the current DropDownWidth. Example: a widest item of 140 px in a list of 12 items with
    ''' MaxDropDownItems 8 and a 17 px scroll bar gives 157.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles EquipmenWeightUnitT.DropDown, BaseRailUnitT.DropDown, NatureofsoilT.DropDown, MinFoudationDepthUnitT.DropDown, FoundationUnitT.DropDown
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Room for a scroll bar is added only when the list has more items than it can show at
        ' once.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For dradaRioCalCounT As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(dradaRioCalCounT).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next
        ' The Graphics is created on each drop-down and disposed after measuring, so the shared
        ' field is not used again.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    ''' <summary>
    ''' Hooks eDFormChanged to the change event of each supported control type under the Input tab.
    ''' Controls of other types are not tracked. Each call adds another set of handlers, so this
    ''' runs once, in Load.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDChildControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf (eDChildControl) Is CheckBox Then
                AddHandler CType(eDChildControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (eDChildControl) Is RadioButton Then
                AddHandler CType(eDChildControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (eDChildControl) Is TextBox Then
                AddHandler CType(eDChildControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf (eDChildControl) Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDChildControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf (eDChildControl) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDChildControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any input change makes the current result stale: the form is marked unsaved, the result tabs
    ''' are locked, and ResultB is shown so the user must recalculate.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' The result tabs are locked first, so a failed validation or a failed check leaves them
        ' disabled.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        If dradaRioInputValidityCheck(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", Me.SoilBearingCapaT, Me.MinFNDDepthT, Me.FoundationWidthT, Me.FoundationWeightT, Me.FoundationTypeT, Me.FoundationLengthT, Me.EquipmentWeightT, Me.EquipmentNameT, Me.BaseRailWidthT, Me.BaseRailLengthT) = False Then
            Exit Sub
        End If
        ' Only "kG" is converted, at 2.2046 lb per kg, so 1000 kG becomes 2204.6 lb. Any other
        ' unit is taken as pounds.
        If EquipmenWeightUnitT.Text = "kG" Then
            EquipmentWeightLBSTT.Value = EquipmentWeightT.Value * 2.2046
        Else
            EquipmentWeightLBSTT.Value = EquipmentWeightT.Value
        End If
        ' "Ft" is used as it is. Any other unit is treated as metres and multiplied by 3.2808.
        If BaseRailUnitT.Text = "Ft" Then
            BaseRailLengthFtTT.Value = BaseRailLengthT.Value
            BaseRailWidthFtTT.Value = BaseRailWidthT.Value
        Else
            BaseRailLengthFtTT.Value = BaseRailLengthT.Value * 3.2808
            BaseRailWidthFtTT.Value = BaseRailWidthT.Value * 3.2808
        End If
        If FoundationUnitT.Text = "Ft" Then
            FoundationLengthFtTT.Value = FoundationLengthT.Value
            FoundationWidthFtTT.Value = FoundationWidthT.Value
        Else
            FoundationLengthFtTT.Value = FoundationLengthT.Value * 3.2808
            FoundationWidthFtTT.Value = FoundationWidthT.Value * 3.2808
        End If
        ' "inch" is divided by 12 to give feet. Any other unit is treated as centimetres at
        ' 0.0328084 ft per cm, so 30 becomes 0.984 ft.
        If MinFoudationDepthUnitT.Text = "inch" Then
            MinFNDDepthRequiredFtTT.Value = MinFNDDepthT.Value * 0.0833333
        Else
            MinFNDDepthRequiredFtTT.Value = MinFNDDepthT.Value * 0.0328084
        End If
        ' Copies the chosen unit labels to the Results tab fields.
        EquipmenWeightUnitTT.Text = EquipmenWeightUnitT.Text
        BaseRailUnitTT.Text = BaseRailUnitT.Text
        FoundationUnitTT.Text = FoundationUnitT.Text
        MinFoudationDepthUnitTT.Text = MinFoudationDepthUnitT.Text
        ' FoundationWeightT works as a weight per cubic foot, and the foundation is sized to weigh
        ' three times the equipment. Example: 2204.6 lb, 150, and a 2 m × 2 m base (6.5616 ft,
        ' area 43.05 ft²) give 6613.8 / (150 × 43.05) = 1.024 ft.
        FoundationDepthTT.Value = (EquipmentWeightLBSTT.Value * 3) / (FoundationWeightT.Value * FoundationLengthFtTT.Value * FoundationWidthFtTT.Value)
        FoundationWeightTT.Value = EquipmentWeightLBSTT.Value * 3
        ' Bearing load is the foundation plus equipment weight over the plan area: (6613.8 +
        ' 2204.6) / 43.05 = 204.8 per ft². SoilBearingCapaT must be in the same units.
        LoadTT.Value = (FoundationWeightTT.Value + EquipmentWeightLBSTT.Value) / (FoundationLengthFtTT.Value * FoundationWidthFtTT.Value)
        ' Both tests are strict. With the example, the design passes when capacity exceeds 204.8
        ' and 1.024 ft exceeds the required depth (0.984 ft for 30 cm).
        If LoadTT.Value < SoilBearingCapaT.Value And FoundationDepthTT.Value > MinFNDDepthRequiredFtTT.Value Then
            DesignPermittedTT.WatermarkText = "YES"
            ' The feet fields are overwritten with metres here, so after a pass they hold metres,
            ' while after a fail they stay in feet. A 2 m side becomes 6.5616 × 0.3048 = 1.99998
            ' m, which the truncation below shows as "1.9".
            FoundationLengthFtTT.Value = FoundationLengthFtTT.Value * 0.3048
            FoundationWidthFtTT.Value = FoundationWidthFtTT.Value * 0.3048
            FoundationDepthTT.Value = FoundationDepthTT.Value * 0.3048
            ' The text is cleared so that the watermark, which carries the dimension string, is
            ' what gets displayed.
            FoundationDimentionTT.Text = ""
            ' Each figure is cut to one decimal place, so 4.90 ft × 0.3048 = 1.4935 m is shown as
            ' "1.4" and 12.192 m as "12.1".
            FoundationDimentionTT.WatermarkText = (Int(FoundationLengthFtTT.Value * 10) / 10).ToString("0.0") & " x " & (Int(FoundationWidthFtTT.Value * 10) / 10).ToString("0.0") & " x " & (Int(FoundationDepthTT.Value * 10) / 10).ToString("0.0") & " Mtr."
        Else
            DesignPermittedTT.WatermarkText = "NO"
            ' Each failure branch shows its message and exits before the tabs are enabled. A depth
            ' exactly equal to the minimum, or a load exactly equal to the capacity, matches
            ' neither branch. That case falls through with "NO" and still unlocks the results.
            If FoundationDepthTT.Value < MinFNDDepthRequiredFtTT.Value Then
                FoundationDimentionTT.Value = 0
                dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Minimum Foundation Depth Is Sufficient", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", _
                                              "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            ElseIf LoadTT.Value > SoilBearingCapaT.Value Then
                FoundationDimentionTT.Value = 0
                dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Increase Foundation Dimension", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", _
                                              "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        End If
        ' A new result counts as unsaved work. The tabs unlock and the second tab is shown.
        Me.TextExtra = "*"
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 1
    End Sub
#End Region

#Region "Save Tab Events"
    ''' <summary>
    ''' Writes both the raw inputs and the derived values into the row. The dimension string and the
    ''' YES/NO verdict are taken from the watermarks rather than from Text. Column names containing
    ''' ChrW(160) must match the table's columns character for character.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        ' The revision date is stored as the control's text, not as a Date.
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text
        eDRow.Item("Equipment" & ChrW(160) & "Name") = EquipmentNameT.Text
        eDRow.Item("Equipment" & ChrW(160) & "Weight") = EquipmentWeightT.Value
        eDRow.Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "Unit") = EquipmenWeightUnitT.Text
        eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length") = BaseRailLengthT.Value
        eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Unit") = BaseRailUnitT.Text
        eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width") = BaseRailWidthT.Value
        eDRow.Item("Nature of Soil") = NatureofsoilT.Text
        eDRow.Item("Soil Bearing Capacity") = SoilBearingCapaT.Value
        eDRow.Item("Foundation Type") = FoundationTypeT.Text
        eDRow.Item("Foundation Length") = FoundationLengthT.Value
        eDRow.Item("Foundation Unit") = FoundationUnitT.Text
        eDRow.Item("Foundation Width") = FoundationWidthT.Value
        eDRow.Item("Min Foundation Depth") = MinFNDDepthT.Value
        eDRow.Item("Min Foundation Depth Unit") = MinFoudationDepthUnitT.Text
        eDRow.Item("Foundation" & ChrW(160) & "Weight") = FoundationWeightT.Value
        eDRow.Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "LBS") = EquipmentWeightLBSTT.Value
        eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length" & ChrW(160) & "(Ft)") = BaseRailLengthFtTT.Value
        eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width" & ChrW(160) & "(Ft)") = BaseRailWidthFtTT.Value
        eDRow.Item("Foundation" & ChrW(160) & "Depth") = FoundationDepthTT.Value
        eDRow.Item("Minimum" & ChrW(160) & "Foundation" & ChrW(160) & "Depth" & ChrW(160) & "Required") = MinFNDDepthRequiredFtTT.Value
        eDRow.Item("Load") = LoadTT.Value
        eDRow.Item("Foundation Dimension") = FoundationDimentionTT.WatermarkText
        eDRow.Item("Design Suggestion") = DesignPermittedTT.WatermarkText
        eDRow.Item("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Loads a saved row back into the controls without recalculating. The version columns are not
    ''' read. For controls hooked by eDFormChangedEvents, these assignments raise their change
    ''' events, and the form is marked unsaved.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")
        EquipmentNameT.Text = eDRow.Item("Equipment" & ChrW(160) & "Name")
        EquipmentWeightT.Value = eDRow.Item("Equipment" & ChrW(160) & "Weight")
        EquipmenWeightUnitT.Text = eDRow.Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "Unit")
        BaseRailLengthT.Value = eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length")
        BaseRailUnitT.Text = eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Unit")
        BaseRailWidthT.Value = eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width")
        NatureofsoilT.Text = eDRow.Item("Nature of Soil")
        SoilBearingCapaT.Value = eDRow.Item("Soil Bearing Capacity")
        FoundationTypeT.Text = eDRow.Item("Foundation Type")
        FoundationLengthT.Value = eDRow.Item("Foundation Length")
        FoundationUnitT.Text = eDRow.Item("Foundation Unit")
        FoundationWidthT.Value = eDRow.Item("Foundation Width")
        MinFNDDepthT.Value = eDRow.Item("Min Foundation Depth")
        MinFoudationDepthUnitT.Text = eDRow.Item("Min Foundation Depth Unit")
        FoundationWeightT.Value = eDRow.Item("Foundation" & ChrW(160) & "Weight")
        EquipmentWeightLBSTT.Value = eDRow.Item("Equipment" & ChrW(160) & "Weight" & ChrW(160) & "LBS")
        BaseRailLengthFtTT.Value = eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Length" & ChrW(160) & "(Ft)")
        BaseRailWidthFtTT.Value = eDRow.Item("Base" & ChrW(160) & "Rail" & ChrW(160) & "Width" & ChrW(160) & "(Ft)")
        FoundationDepthTT.Value = eDRow.Item("Foundation" & ChrW(160) & "Depth")
        MinFNDDepthRequiredFtTT.Value = eDRow.Item("Minimum" & ChrW(160) & "Foundation" & ChrW(160) & "Depth" & ChrW(160) & "Required")
        LoadTT.Value = eDRow.Item("Load")
        FoundationDimentionTT.WatermarkText = eDRow.Item("Foundation Dimension")
        DesignPermittedTT.WatermarkText = eDRow.Item("Design Suggestion")
        ' Only Remarks is checked for DBNull. The other columns are expected to hold values.
        If IsDBNull(eDRow.Item("Remarks")) = True Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If
    End Sub

    Private Sub eDProjectCalculationRetrieve()
        ' The grid is cleared first, so grid row indexes match the rows of eDDataTable in the loop
        ' below.
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing")
            ' ToTable with True keeps only distinct combinations of the four columns. Two rows
            ' with the same ID, project, revision and date therefore appear as one grid line.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
            For eDCalCount As Integer = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' Row headers show a 1-based running number.
                SavedDataGridT.Rows(eDCalCount).HeaderCell.Value = Convert.ToString(eDCalCount + 1)
                SavedDataGridT.Rows(eDCalCount).Height = 20
                SavedDataGridT.Rows(eDCalCount).Cells("ProjectName").Value = eDDataTable.Rows(eDCalCount).Item("Project Name")
                SavedDataGridT.Rows(eDCalCount).Cells("DesignID").Value = eDDataTable.Rows(eDCalCount).Item("Design ID")
                SavedDataGridT.Rows(eDCalCount).Cells("RevisionNo").Value = eDDataTable.Rows(eDCalCount).Item("Revision No")
                SavedDataGridT.Rows(eDCalCount).Cells("RevisionDate").Value = eDDataTable.Rows(eDCalCount).Item("Revision Date")
            Next
        End With
    End Sub

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' Saving requires the project identity fields. The calculated values themselves are not
        ' checked here.
        If dradaRioGlobals.dradaRioInputValidityCheck(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
           ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Design IDs are stored in upper case, and the lookup below uses the upper-cased text.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled for the Select filter expression, so O'NEIL is matched as
        ' 'O''NEIL'.
        If dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioErrorMsgHeader(3),
                                             "Design ID " & " [" & DesignIDT.Text & "] " & " Already Exists !!!" & " Overwrite Design?",
                                             MessageBoxIcon.Question, "NoOk", "Yes", "No",
                                             "NoCancel", "NoClose", "NoRetry", "NoRadioButton",
                                             "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation",
                                             Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Overwriting reuses the matching rows, but only the first of them is written
                ' below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' The new row is wrapped in a one-element array, so both paths can write through index
            ' 0.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' Clears the unsaved marker and leaves "Data Modified" in Tag for the closing handler.
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", _
               MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the grid so the new or overwritten Design ID appears.
        eDProjectCalculationRetrieve()
    End Sub

#End Region

End Class
