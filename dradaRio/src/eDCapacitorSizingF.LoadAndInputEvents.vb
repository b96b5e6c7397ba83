' Sets up and tracks input on the capacitor sizing form. On load it chooses which tabs show, based
' on how the main form opened it. It also applies icon or text tab captions from the main form's
' setting, fills default header values and the protective-device list, and attaches change
' tracking to the input tab's controls. Any tracked edit sets TextExtra to "*" and disables the
' Results and Saved tabs. FormClosing reads that flag to confirm discarding edits and records the
' outcome in Me.Tag. The other handlers toggle dependent inputs, switch scheme panels and widen
' combo drop-downs to fit their items.
Imports System.ComponentModel
Imports Telerik.WinControls.UI
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports dradaRio.eDGlobals
Imports dradaRio.dradaRio
Imports dradaRio.eDGridViewFilterControl
Imports unvell.ReoGrid

Partial Public Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDCapacitorSizingF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio" & " - " & "Capacitor Sizing" & " (" & dradaRioProjectName & ")" 'Update title bar

        ' When opened as "Tools ShortCut", the Saved and Retrieve tabs are hidden and the
        ' eDSaveProject button is shown instead; any other opening shows both tabs and hides that
        ' button.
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

        'Default values
        ProjectNameT.Text = dradaRioProjectName

        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve() 'Retrieve any saved calcualtion for selected equipment

        ' Captions follow the main form's display mode. "Icon" clears each caption and loads its
        ' image by key, and "Text" uses each control's ToolTipBody as its caption and drops the
        ' images. Any other value leaves the designer captions and images unchanged.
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
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy" 'Date Display Format

        ' Results and Saved start disabled, and eDFormChanged disables them again after every
        ' tracked edit.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' An empty Tag and TextExtra mark the form as unchanged, so FormClosing asks nothing until
        ' eDFormChanged sets TextExtra to "*".
        Me.Tag = "" 'Init to Form Not close
        TextExtra = ""

        dradaRioLibraryTableClearFilter()

        Call eDFormChangedEvents()
        SchemeT.SelectedIndex = 0
        ' Only library rows whose category is Switchgear feed the distinct "Device Name" values
        ' listed in ProtectiveDeviceT.
        dradaRioRecordRow = dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").Select("[Device Category]='Switchgear'")
        dradaRioGetDistinctTableColumnData(ProtectiveDeviceT, dradaRioRecordRow.CopyToDataTable, "Device Name")

        ' Both check buttons start Checked. Their handlers listen to Click, not to a state change,
        ' so setting Checked here does not update their images or the dependent inputs.
        DetunedSeriesFactorCB.Checked = ButtonCheckState.Checked
        HarmonicsCB.Checked = ButtonCheckState.Checked

        ' Attached in Load, so the row-header numbering handler is added once for each time the
        ' form loads.
        AddHandler BankkVARGTTT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo

        Me.Focus() 'Set focus to form 

    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click

        ' An Unchecked reading enables the tooltips, and any other state disables them.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    '----------------- Help -----------------

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help topic is named after the form, so this form opens "eDCapacitorSizingF.htm"
        ' inside the support CHM in the default project folder.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    '----------------- End Help -----------------

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Closing here still passes through FormClosing, so unsaved edits are confirmed first.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(System.Windows.Forms.Keys.Escape) Then
            'Escape key is pressed, so close form
            Me.Close()
        End If
    End Sub

    '---------------- Forms Tabs Navigator ---------------
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        ' ResultB, the calculate button, is shown only while the Input tab is selected; the other
        ' three named tabs hide it.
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
    '------------------ End DetailsTab Navigator ----------------

    Private Sub DetunedSeriesFactorCB_CheckedChanged(sender As Object, e As EventArgs) Handles DetunedSeriesFactorCB.Click

        ' An Unchecked reading sets the tick image and enables all three detuning inputs.
        ' Otherwise the cross image is set, CapacitorVoltageRatingT stays enabled and the
        ' tolerance and detuning factor inputs are disabled.
        If DetunedSeriesFactorCB.Checked = ButtonCheckState.Unchecked Then
            DetunedSeriesFactorCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            CapacitorVoltageRatingT.Enabled = True
            OperatingVoltageToleranceT.Enabled = True
            DetuningFactorT.Enabled = True

        Else
            DetunedSeriesFactorCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            CapacitorVoltageRatingT.Enabled = True
            OperatingVoltageToleranceT.Enabled = False
            DetuningFactorT.Enabled = False

        End If
    End Sub

    Private Sub HarmonicsCB_CheckedChanged(sender As Object, e As EventArgs) Handles HarmonicsCB.Click

        ' Same pattern as the detuning button: only THDCurrentT depends on the harmonics state.
        If HarmonicsCB.Checked = ButtonCheckState.Unchecked Then
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            THDCurrentT.Enabled = True
        Else
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            THDCurrentT.Enabled = False
        End If
    End Sub

    Private Sub eDCapacitorSizingF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim Replies As DialogResult

        ' TextExtra "*" is the unsaved-changes flag set by eDFormChanged.
        If TextExtra = "*" Then
            ' Only a Yes reply lets the close go ahead. Any other reply cancels it and sets Tag to
            ' "Wait for Saving".
            Replies = dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            If Replies = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending edits, a "Data Modified" tag becomes "Modified" and any other tag
            ' becomes "Not Modified", so Tag reports the close outcome.
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the harmonics flyout, whose content is supplied when PrepareContent fires.
    ''' </summary>
    Private Sub HarmonicsLoadDetailsNavigator_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        eDHarmonicsFlyOut.Show()
    End Sub

    Private Sub eDFlyClose_Click(sender As Object, e As EventArgs) Handles eDFlyClose.Click
        eDHarmonicsFlyOut.Close()
    End Sub

    Private Sub eDFlyOut_PrepareContent(sender As Object, e As EventArgs) Handles eDHarmonicsFlyOut.PrepareContent
        ' The content is assigned each time the flyout prepares, so it always shows
        ' eDHarmonicsFlyPanel.
        eDHarmonicsFlyOut.Content = eDHarmonicsFlyPanel
    End Sub

    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtectiveDeviceT.DropDown, SchemeT.DropDown
        'Set Control to current Combo box
        dradaRioComboBox = DirectCast(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        ' The width starts at the current DropDownWidth and only grows, so a list never gets
        ' narrower. For example, with width 120, a MaxDropDownItems of 8, ten items, a longest
        ' item of 140 and a 17-pixel scrollbar, the result is 157. These working values live in
        ' shared module fields, not locals.
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
            SystemInformation.VerticalScrollBarWidth, 0)
        For i As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next
        ' The Graphics created for measuring is disposed before the new width is applied.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    Private Sub SchemeT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchemeT.SelectionChangeCommitted
        ' Index 0 disables the harmonics button without changing its check state; indexes 1 and 2
        ' enable it and force it Checked. Any other index changes nothing.
        Select Case SchemeT.SelectedIndex

            Case 0 'Power Factor Correction: Demand Load
                DemandLoadP.Visible = True
                TariffMeterP.Visible = False
                TrCompensationP.Visible = False
                HarmonicsCB.Enabled = ButtonEnabled.False

            Case 1 'Power Factor Correction: Tariff Meter
                DemandLoadP.Visible = False
                TariffMeterP.Visible = True
                TrCompensationP.Visible = False
                HarmonicsCB.Enabled = ButtonEnabled.True
                HarmonicsCB.Checked = ButtonCheckState.Checked

            Case 2 'Transformer Compensation
                DemandLoadP.Visible = False
                TariffMeterP.Visible = False
                TrCompensationP.Visible = True
                HarmonicsCB.Enabled = ButtonEnabled.True
                HarmonicsCB.Checked = ButtonCheckState.Checked

        End Select
    End Sub

    ''' <summary>
    ''' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx controls under InputTabT are
    ''' tracked, and the first matching type wins. Calling this again would attach eDFormChanged a
    ''' second time.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        'Set the input form value Changed
        For Each ctrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf ctrl Is CheckBox Then
                AddHandler DirectCast(ctrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is RadioButton Then
                AddHandler DirectCast(ctrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is TextBox Then
                AddHandler DirectCast(ctrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is DoubleInput Then
                AddHandler DirectCast(ctrl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is ComboBoxEx Then
                AddHandler DirectCast(ctrl, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        ' Showing ResultB and disabling Results and Saved stop results from before the edit being
        ' viewed or saved as if they were current.
        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub
End Class
