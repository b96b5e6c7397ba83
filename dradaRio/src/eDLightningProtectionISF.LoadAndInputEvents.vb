' Handles the startup, input and closing events of a lightning-protection calculation form. On
' Shown it asks whether to go on with a discontinued standard and closes if the user declines. On
' Load it sets the title, tab visibility and icon or text tab styling, resets the inputs and fills
' the place list from the library table "No Of ThunderStorm Days". Choosing a place looks up its
' annual thunderstorm days, sets the range and default of the lightning flashes field, and shows a
' flyout with those values. TextExtra "*" marks unsaved work for the close prompt, and FormClosing
' turns Tag into "Modified", "Not Modified", "Close Without Saving" or "Wait for Saving".
Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDLightningProtectionISF_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' If the answer is No, TextExtra is cleared before Close so that FormClosing sees no
        ' unsaved work and closes without asking to save.
        If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(9), "IS:2309 Is Discontinued By BIS. Still Want To Calculate?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.No Then
            TextExtra = ""
            Close()
        End If
    End Sub

    Private Sub eDLightningProtectionISF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "dradaRio - Lightning IS 2309 : 1989 (Reaffirmed 2005) (" & dradaRioGlobals.dradaRioProjectName & ")"
        ' When the main form's AccessibleName marks a tools-shortcut launch, the saved and
        ' retrieve tabs are hidden and the direct save control is shown; otherwise it is the
        ' reverse.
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
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = DateTime.Today
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        ' Tab labelling follows the main form's display mode. "Icon" blanks the captions and uses
        ' images from the main image list, and "Text" uses each control's ToolTipBody as its
        ' caption and drops the images. Any other value leaves the designer settings in place.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")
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
        ' The results and saved tabs start disabled, and none of the handlers here enables them.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' Tag and TextExtra are reset before eDFormChangedEvents so that the form starts out
        ' unmodified, because FormClosing reads both of them.
        Tag = ""
        TextExtra = ""
        eDFormChangedEvents()
        ' Library table filters are cleared first, so the distinct place names are drawn from
        ' every row of the thunderstorm-days table.
        dradaRioGlobals.dradaRioLibraryTableClearFilter()
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(PlaceCloseToT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days"), "Name Of Place")
        AcceptableRiskT.Value = 0.00001
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted. Thunderstorm days
        ' and the flash range therefore stay unset until the user commits a place choice.
        PlaceCloseToT.SelectedIndex = 0
        LPSShapeT.SelectedIndex = 0
        HorizontalMeshDiamentionT.SelectedIndex = 1
        ' For the same reason, index 0 here does not run
        ' AirTerminationNetworkT_SelectionChangeCommitted, so the mounting height, cone and mesh
        ' controls keep their designer enabled state until the user changes the selection.
        AirTerminationNetworkT.SelectedIndex = 0
        ConeofProtectionT.SelectedIndex = 1
        GeneralArrangementT.SelectedIndex = 0
        Focus()
    End Sub

    ''' <summary>
    ''' Tooltips are switched for this form only, overriding the main form setting that was copied
    ''' in on Load.
    ''' </summary>
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Provide Context Sensitive Help
        ' CHM Files Show 
        Help.ShowHelp(sender.owner, dradaRioGlobals.dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape goes through Close, so the unsaved-change prompt in FormClosing still applies.
        If e.KeyChar = ChrW(Keys.Escape) Then Close() ' Escape Key
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button ResultB is shown only on the input tab. A page with any other name
        ' leaves its visibility unchanged.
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

    Private Sub PlaceCloseToT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PlaceCloseToT.SelectionChangeCommitted
        ' Scans every row without stopping early. If several rows match the place name, the last
        ' one wins, and if none match, the previous thunderstorm-days value stays.
        For intCount = 0 To dradaRioGlobals.dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows.Count - 1
            If dradaRioGlobals.dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows(intCount).Item("Name Of Place") = PlaceCloseToT.Text Then
                ThunderStormDaysperAnnumT.Value = dradaRioGlobals.dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows(intCount).Item("Annual Thunder-Storm Days") ' Typecasting String To Double
            End If
        Next
        ' Bands of thunderstorm days set the minimum, maximum and default flash density. For
        ' example, 25 days falls in the band above 20 up to 30, giving min 0.6, max 5 and value
        ' 1.9. A value above 100 matches no band and leaves the previous range and value.
        If ThunderStormDaysperAnnumT.Value <= 5 Then
            LightningFlashesT.MinValue = 0.1
            LightningFlashesT.MaxValue = 0.5
            LightningFlashesT.Value = 0.2
        ElseIf ThunderStormDaysperAnnumT.Value > 5 And ThunderStormDaysperAnnumT.Value <= 10 Then
            LightningFlashesT.MinValue = 0.15
            LightningFlashesT.MaxValue = 1
            LightningFlashesT.Value = 0.5
        ElseIf ThunderStormDaysperAnnumT.Value > 10 And ThunderStormDaysperAnnumT.Value <= 20 Then
            LightningFlashesT.MinValue = 0.3
            LightningFlashesT.MaxValue = 3
            LightningFlashesT.Value = 1.1
        ElseIf ThunderStormDaysperAnnumT.Value > 20 And ThunderStormDaysperAnnumT.Value <= 30 Then
            LightningFlashesT.MinValue = 0.6
            LightningFlashesT.MaxValue = 5
            LightningFlashesT.Value = 1.9
        ElseIf ThunderStormDaysperAnnumT.Value > 30 And ThunderStormDaysperAnnumT.Value <= 40 Then
            LightningFlashesT.MinValue = 0.8
            LightningFlashesT.MaxValue = 8
            LightningFlashesT.Value = 2.8
        ElseIf ThunderStormDaysperAnnumT.Value > 40 And ThunderStormDaysperAnnumT.Value <= 50 Then
            LightningFlashesT.MinValue = 1.2
            LightningFlashesT.MaxValue = 10
            LightningFlashesT.Value = 3.7
        ElseIf ThunderStormDaysperAnnumT.Value > 50 And ThunderStormDaysperAnnumT.Value <= 60 Then
            LightningFlashesT.MinValue = 1.8
            LightningFlashesT.MaxValue = 12
            LightningFlashesT.Value = 4.7
        ElseIf ThunderStormDaysperAnnumT.Value > 60 And ThunderStormDaysperAnnumT.Value <= 80 Then
            LightningFlashesT.MinValue = 3
            LightningFlashesT.MaxValue = 17
            LightningFlashesT.Value = 6.9
        ElseIf ThunderStormDaysperAnnumT.Value > 80 And ThunderStormDaysperAnnumT.Value <= 100 Then
            LightningFlashesT.MinValue = 4
            LightningFlashesT.MaxValue = 20
            LightningFlashesT.Value = 9.2
        End If
        ' After the range is set, focus moves to the flash field and the main form's flyout opens
        ' on it, listing the new min, max and mean values.
        LightningFlashesT.Focus()
        eDMainF.eDFlyOut.TargetControl = LightningFlashesT
        eDMainF.eDFlyTextHeader.Text = dradaRioGlobals.dradaRioErrorMsgHeader(10) & ": " & LightningFlashesT.WatermarkText
        eDMainF.eDFlyTextBody.Text = "Min Value: " & LightningFlashesT.MinValue & vbLf _
                    & "Max Value: " & LightningFlashesT.MaxValue & vbLf _
                    & "Mean Value: " & LightningFlashesT.Value
        eDMainF.eDFlyOut.Show(LightningFlashesT)
    End Sub

    Private Sub RBSelection_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton1.CheckedChanged, _
        RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, _
        RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, _
        RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, _
        RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, _
        RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, _
        RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, RadioButton19.CheckedChanged, _
        RadioButton20.CheckedChanged, RadioButton21.CheckedChanged, RadioButton22.CheckedChanged, _
        RadioButton23.CheckedChanged, RadioButton24.CheckedChanged, RadioButton25.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being checked.
        ' Within a group, the weighting calculation therefore runs twice per user selection.
        WeightingFactorCalculation()
    End Sub

    Private Sub eDLightningProtectionISF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With unsaved work, Yes lets the close proceed with Tag "Close Without Saving", while No
        ' cancels it and sets "Wait for Saving". Without unsaved work, a Tag of "Data Modified"
        ' becomes "Modified" and anything else becomes "Not Modified".
        If TextExtra = "*" Then
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            If Tag = "Data Modified" Then
                Tag = "Modified"
            Else
                Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub AllCombo_DropDown(sender As Object, e As System.EventArgs) Handles _
        ConeofProtectionT.DropDown, GeneralArrangementT.DropDown, PlaceCloseToT.DropDown, _
        AirTerminationNetworkT.DropDown, HorizontalMeshDiamentionT.DropDown, LPSShapeT.DropDown, _
        LPSSizeT.DropDown
        ' The working state lives in shared global fields, so each drop-down reuses and overwrites
        ' them. For example, with DropDownWidth 120 and 10 items against MaxDropDownItems 8, the
        ' scrollbar width (say 17) is added to each measured text. An item measuring 150 then
        ' widens the list to 167. The width only grows, and the next opening starts from the
        ' widened value.
        dradaRioGlobals.dradaRioComboBox = sender
        'Find Out The Width Of The Drop Object ComboBox 
        dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboBox.DropDownWidth
        'We Need To Declare Graphics Object So As To Do Processing To Be Done 
        dradaRioGlobals.dradaRioComboGraphics = dradaRioGlobals.dradaRioComboBox.CreateGraphics
        'We Need To Hold Current Font Value
        dradaRioGlobals.dradaRioComboFont = dradaRioGlobals.dradaRioComboBox.Font
        'Add Vertical ScrollBar Width If It Will Be Needed
        dradaRioGlobals.dradaRioComboVScrollWidth = IIf(dradaRioGlobals.dradaRioComboBox.Items.Count > dradaRioGlobals.dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        'Check If Any Item Width is Greater Then Width Of Control And Set New Width
        For intCount = 0 To dradaRioGlobals.dradaRioComboBox.Items.Count - 1
            dradaRioGlobals.dradaRioComboNewWidth = CInt(dradaRioGlobals.dradaRioComboGraphics.MeasureString(dradaRioGlobals.dradaRioComboBox.Items(intCount).ToString(), dradaRioGlobals.dradaRioComboFont).Width) + dradaRioGlobals.dradaRioComboVScrollWidth
            If dradaRioGlobals.dradaRioComboWdth < dradaRioGlobals.dradaRioComboNewWidth Then
                dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboNewWidth
            End If
        Next
        dradaRioGlobals.dradaRioComboBox.DropDownWidth = dradaRioGlobals.dradaRioComboWdth
        ' The Graphics object from CreateGraphics is released once measuring is done.
        dradaRioGlobals.dradaRioComboGraphics.Dispose()
    End Sub

    Private Sub AirTerminationNetworkT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AirTerminationNetworkT.SelectionChangeCommitted
        ' Index 0 enables mounting height and cone of protection and disables the mesh dimension;
        ' any other index does the reverse.
        If AirTerminationNetworkT.SelectedIndex = 0 Then
            MountingHeightT.Enabled = True
            ConeofProtectionT.Enabled = True
            HorizontalMeshDiamentionT.Enabled = False
        Else
            MountingHeightT.Enabled = False
            ConeofProtectionT.Enabled = False
            HorizontalMeshDiamentionT.Enabled = True
        End If
    End Sub

End Class
