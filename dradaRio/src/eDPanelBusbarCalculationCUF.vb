' Drives a window that sizes copper busbars for a panel: on load it sets captions and tab looks
' from the main form, fills temperature and busbar-size lists from the shared library data set,
' picks default inputs, and wires change tracking on the input tab. A load in kW, kVA, kVAR, HP or
' A is turned into an ampere rating whenever the unit or load changes. Arrangement radio buttons
' fill a list whose pick selects a picture, and another combo sets how that picture is scaled. Any
' edit on the input tab sets TextExtra to "*", and FormClosing reads it to ask before discarding
' work and to report an outcome through Tag.
Imports DevComponents.DotNetBar

Partial Public Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on its SelectionChangeCommitted handler below can
    ''' bind to it.
    ''' </summary>
    Public WithEvents eDImageType As DevComponents.DotNetBar.Controls.ComboBoxEx

    Private Sub eDPanelBusbarCalculationCUF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Panel Busbar Calculation - CU BUSBAR (" & dradaRioProjectName & ")"

        ' When opened as a tools shortcut, the saved and retrieve tabs are hidden and the
        ' save-project button is shown instead; otherwise the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False : eDSaveProject.Visible = True : RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True : eDSaveProject.Visible = False : RetrieveTabT.Visible = True
        End If

        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName : DesignByT.Text = eDMainF.eDSBUser.Text 'ProjectInfo
        RevisionDateT.Text = Date.Today() : RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()

        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = "" : RetrieveTabT.Text = "" : ResultsTabT.Text = "" : SavedTabT.Text = "" : ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico") : RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico") : SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody : RetrieveTabT.Text = RetrieveTabT.ToolTipBody : ResultsTabT.Text = ResultsTabT.ToolTipBody : SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing : RetrieveTabT.ImageSmall = Nothing : ResultsTabT.ImageSmall = Nothing : SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing

        End If

        ' Revision dates in the saved grid are shown day first, for example 05/03/2024.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Results and saved tabs start disabled; eDFormChanged disables them again after every
        ' input edit.
        ResultsTabT.Enabled = False : SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
        ' Tag and the "*" marker are cleared before the change handlers are wired, so FormClosing
        ' starts from a clean state; wiring happens once here, as repeat calls would stack
        ' handlers.
        Me.Tag = "" : Me.TextExtra = "" : eDFormChangedEvents()

        dradaRioGlobals.dradaRioLibraryTableClearFilter()

        ' Only CU rows of the temperature table feed the ambient and final temperature lists;
        ' CopyToDataTable throws if the filter matches no rows.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='CU'")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (°C)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(FinalTempT, dradaRioRecordRow.CopyToDataTable, "Bubar Final Temperature (°C)")

        ' Rows are filtered by the material box's watermark text, and the same rows fill both the
        ' phase and the neutral busbar size lists.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Material]='" & MaterialT.WatermarkText & "'")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(BusbarSizeMMT, dradaRioRecordRow.CopyToDataTable, "Size (mm x mm)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(NeutralBusbarMMT, dradaRioRecordRow.CopyToDataTable, "Size (mm x mm)")

        ' The default indices assume the lists already hold enough items; an index past the end
        ' throws. Setting SelectedIndex in code does not raise SelectionChangeCommitted, so these
        ' picks do not mark the form as edited through the combo handlers.
        PhaseT.SelectedIndex = 1 : AmpereRatingT.Value = LoadT.Value : UnitT.SelectedIndex = 4 : AmbientTempT.SelectedIndex = 3

        FinalTempT.SelectedIndex = 1 : FaultDurationT.SelectedIndex = 1 : BusbarSizeMMT.SelectedIndex = 11 : QuantityT.SelectedIndex = 1
        NeutralBusbarMMT.SelectedIndex = 11 : NeutralBusT.SelectedIndex = 0 : BusbarInterleavingT.SelectedIndex = 1
        InsulatingMaterialT.SelectedIndex = 0 : InstallationT.SelectedIndex = 2 : FrequencyT.SelectedIndex = 0
        Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are turned on exactly when the button reads Unchecked inside this click
        ' handler.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project folder at the topic named after this
        ' form, for example the form name plus ".htm".
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, (Me.Name & ".htm"))
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the window, which still goes through the unsaved-changes prompt in
        ' FormClosing.
        If e.KeyChar = ChrW(Keys.Escape) Then Me.Close()
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only while the input page is selected.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then ResultB.Visible = False
        If eDTabControl.SelectedPage.Name = "InputTabT" Then ResultB.Visible = True
        If eDTabControl.SelectedPage.Name = "ResultsTabT" Then ResultB.Visible = False
        If eDTabControl.SelectedPage.Name = "SavedTabT" Then ResultB.Visible = False
    End Sub

    Private Sub eDPanelBusbarCalculationCUF_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            ' Yes lets the close go on and tags it as discarded; any other answer cancels the
            ' close and tags the form as waiting to be saved, since both statements after Else
            ' belong to it.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then Me.Tag = "Close Without Saving" Else e.Cancel = True : Me.Tag = "Wait for Saving"
        Else
            ' With no pending edits, a "Data Modified" tag becomes "Modified" and anything else
            ' becomes "Not Modified", for whoever reads Tag after closing.
            If Me.Tag = "Data Modified" Then Me.Tag = "Modified" Else Me.Tag = "Not Modified"
        End If
    End Sub

    Private Sub Option_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option4.CheckedChanged, Option3.CheckedChanged, Option2.CheckedChanged, Option1.CheckedChanged
        ' Clearing first means every event rebuilds the list: an event from a button that was just
        ' unchecked leaves it empty, and only a checked button whose text matches exactly adds its
        ' three entries.
        BusbarArrangementT.Items.Clear()
        Dim X As System.Windows.Forms.RadioButton = sender
        If X.Checked = True And X.Text = "Option 1" Then
            BusbarArrangementT.Items.Add("Option 1") : BusbarArrangementT.Items.Add("Option 1A") : BusbarArrangementT.Items.Add("Option 1B")
        ElseIf X.Checked = True And X.Text = "Option 2" Then
            BusbarArrangementT.Items.Add("Option 2") : BusbarArrangementT.Items.Add("Option 2A") : BusbarArrangementT.Items.Add("Option 2B")
        ElseIf X.Checked = True And X.Text = "Option 3" Then
            BusbarArrangementT.Items.Add("Option 3") : BusbarArrangementT.Items.Add("Option 3A") : BusbarArrangementT.Items.Add("Option 3B")
        ElseIf X.Checked = True And X.Text = "Option 4" Then
            BusbarArrangementT.Items.Add("Option 4") : BusbarArrangementT.Items.Add("Option 4A") : BusbarArrangementT.Items.Add("Option 4B")

        End If
    End Sub

    Private Sub BusbarArrangementT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusbarArrangementT.SelectionChangeCommitted
        ' The image key is the chosen entry plus ".jpg", so "Option 2A" looks up "Option 2A.jpg";
        ' a missing key leaves the box empty. Scaling is reset to centered, whatever eDImageType
        ' last chose.
        PB1.Image = ImgList.Images(BusbarArrangementT.Text & ".jpg")
        PB1.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub

    Private Sub eDMechanicalInsulatorCloseB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDMechanicalInsulatorCloseB.Click
        eDMechanicalInsulatorFlyOut.Close()
    End Sub

    Private Sub eDCurrentCarryingCapCloseB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDCurrentCarryingCapCloseB.Click
        eDCurrentCarryingCapFlyOut.Close()
    End Sub

    Private Sub eDImageType_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDImageType.SelectionChangeCommitted
        PB1.SuspendLayout()
        ' Index 0 centers, 1 stretches and 2 zooms; any other index leaves the current mode.
        Select Case eDImageType.SelectedIndex
            Case 0
                PB1.SizeMode = PictureBoxSizeMode.CenterImage
            Case 1
                PB1.SizeMode = PictureBoxSizeMode.StretchImage
            Case 2
                PB1.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        PB1.ResumeLayout() : PB1.Refresh()
    End Sub

    Private Sub UnitT_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitT.SelectionChangeCommitted
        ' Line current is load in watts over the square root of the phase text times voltage times
        ' power factor. For example 10 kW with phase text "3", 415 V and 0.8 gives 10000 / (1.732
        ' × 415 × 0.8) ≈ 17.39 A. HP is first turned into kW at 0.746 kW per HP, and AMP copies
        ' the load unchanged.
        Select Case UnitT.Text
            Case "KW"
                AmpereRatingT.Value = (LoadT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVA"
                AmpereRatingT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                AmpereRatingT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "HP"
                AmpereRatingT.Value = (LoadT.Value * 0.746 * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "AMP"
                AmpereRatingT.Value = LoadT.Value
        End Select
    End Sub

    Private Sub LoadT_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadT.ValueChanged
        ' Reuses the unit handler so the ampere rating follows every load change; voltage and
        ' power factor edits are not hooked here.
        UnitT_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrequencyT.DropDown, PhaseT.DropDown, UnitT.DropDown, FaultDurationT.DropDown, AmbientTempT.DropDown, FinalTempT.DropDown, QuantityT.DropDown, BusbarInterleavingT.DropDown, InsulatingMaterialT.DropDown, InstallationT.DropDown, NeutralBusbarMMT.DropDown, BusbarSizeMMT.DropDown
        dradaRioGlobals.dradaRioComboBox = sender
        ' Widens the drop-down to fit its longest item but never narrows it below its current
        ' width. For example a 100 px drop-down with 20 items, 8 visible, a 140 px item and a 17
        ' px scroll bar ends at 157 px.
        dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboBox.DropDownWidth
        dradaRioGlobals.dradaRioComboGraphics = dradaRioGlobals.dradaRioComboBox.CreateGraphics()
        dradaRioGlobals.dradaRioComboFont = dradaRioGlobals.dradaRioComboBox.Font
        ' Scroll bar width is added only when there are more items than fit in the list without
        ' scrolling.
        dradaRioGlobals.dradaRioComboVScrollWidth = If(dradaRioGlobals.dradaRioComboBox.Items.Count > dradaRioGlobals.dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        For i As Int32 = 0 To dradaRioGlobals.dradaRioComboBox.Items.Count - 1
            dradaRioGlobals.dradaRioComboNewWidth = CInt(dradaRioGlobals.dradaRioComboGraphics.MeasureString(dradaRioGlobals.dradaRioComboBox.Items(i).ToString, dradaRioGlobals.dradaRioComboFont).Width) + dradaRioGlobals.dradaRioComboVScrollWidth

            If dradaRioGlobals.dradaRioComboWdth < dradaRioGlobals.dradaRioComboNewWidth Then dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboNewWidth
        Next
        ' The measuring Graphics is disposed before the width is applied; the combo, widths and
        ' font live in shared globals, so nothing here is kept per control.
        dradaRioGlobals.dradaRioComboGraphics.Dispose()
        dradaRioGlobals.dradaRioComboBox.DropDownWidth = dradaRioGlobals.dradaRioComboWdth
    End Sub

#Region "eDFormChanged"

    ''' <summary>
    ''' Each call adds another handler to every control. Calling it more than once would raise
    ''' eDFormChanged repeatedly per edit.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' Only controls that the global helper returns for the input tab are watched, and only
        ' check boxes, radio buttons, text boxes, double inputs and ComboBoxEx combos get a
        ' handler.
        For Each myControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf myControl Is CheckBox Then
                AddHandler DirectCast(myControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf myControl Is RadioButton Then
                AddHandler DirectCast(myControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf myControl Is TextBox Then
                AddHandler DirectCast(myControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf myControl Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(myControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf myControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(myControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged

            End If
        Next
    End Sub


    Private Sub eDFormChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any watched edit brings the calculate button back and sets the "*" marker that
        ' FormClosing checks, while turning results and saved tabs off so earlier output cannot be
        ' viewed against changed inputs.
        If Not ResultB.Visible Then ResultB.Visible = True
        Me.TextExtra = "*" : ResultsTabT.Enabled = False : SavedTabT.Enabled = False

    End Sub

#End Region


End Class
