' Drives the input side of a protective earthing conductor sizing form. On load it fills the shape
' list from the library earthing table, sets default selections and then calls the dependent
' selection handlers by hand, because changes made in code do not raise SelectionChangeCommitted.
' The operating area, installation method, material and insulation combos share a cascade:
' installation method resets material and shape, and material or insulation picks the initial and
' final temperature limits and corrosion allowances. Any option toggle sets TextExtra to "*" and
' disables the saved tab, and FormClosing reads TextExtra and Tag to decide whether to ask before
' closing.
Imports System.Drawing.Printing
Imports System.Math
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Newtonsoft.Json.Linq
Imports unvell.ReoGrid
Imports eDTreeColumnView.eDTreeView

Partial Public Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDPECS_IS3043F_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Select returns a DataRow array that keeps only rows whose "Is Neutral Current" column
        ' compares equal to the text 'False'.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='False'")

        Me.Text = "dradaRio - Protective Earthing Conductor Sizing (IS 3043:2018) (" & dradaRioProjectName & ")"

        eDL1.Text = "Short Circuit Current"
        eDL2.Text = "Short Circuit Clearing Time"

        ShortCircuitCurrentT.ButtonCustom.Visible = False

        ' When the main form is marked as a tools shortcut, the retrieve and saved tabs are hidden
        ' and a direct project-save button is shown instead; otherwise the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        Me.eDTabControl.SelectedIndex = 0

        ProjectNameT.Text = dradaRioProjectName

        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' The main form's tab display mode decides whether tabs and the result button show icons
        ' with empty text, or their tooltip body text with no image; any other mode leaves them as
        ' designed.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            Me.InputTabT.Text = ""
            Me.RetrieveTabT.Text = ""
            Me.SavedTabT.Text = ""

            Me.ResultB.Text = ""

            Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")

            Me.ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            Me.InputTabT.Text = Me.InputTabT.ToolTipBody
            Me.RetrieveTabT.Text = Me.RetrieveTabT.ToolTipBody
            Me.SavedTabT.Text = Me.SavedTabT.ToolTipBody

            Me.ResultB.Text = Me.ResultB.ToolTipBody

            Me.InputTabT.ImageSmall = Nothing
            Me.RetrieveTabT.ImageSmall = Nothing
            Me.SavedTabT.ImageSmall = Nothing

            Me.ResultB.Image = Nothing
        End If

        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' The saved tab is kept disabled until a result exists; every option toggle below disables
        ' it again.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra hold the close state as strings: TextExtra "*" marks unsaved input,
        ' and Tag carries the close outcome set in FormClosing.
        Me.Tag = ""
        Me.TextExtra = ""

        ' The sort orders the library view by shape and then area, and the filter is cleared,
        ' before the distinct shapes are read into PECShapeT.
        dradaRioLibraryDataSet.Tables("ES Earthing Data").DefaultView.Sort = "Conductor Shape, Cross Section Area (sq mm)"

        dradaRioLibraryTableClearFilter()
        dradaRioGetDistinctTableColumnData(PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")

        ' Setting SelectedIndex in code raises no SelectionChangeCommitted, so the handlers below
        ' are called by hand to apply the defaults. Operating area goes first because it decides
        ' whether installation method and insulation stay editable.
        OperatingAreaT.SelectedIndex = 1
        MethodOfInstallationT.SelectedIndex = 0
        TypeofJointT.SelectedIndex = 0
        PECShapeT.SelectedIndex = 0
        PECMaterialT.SelectedIndex = 0

        OperatingAreaT_SelectionChangeCommitted(sender, e)
        PECMaterialT_SelectionChangeCommitted(sender, e)
        InsulatingMaterialT_SelectionChangeCommitted(sender, e)
        MethodOfinstallationT_SelectionChangeCommitted(sender, e)

        ' This runs after the installation method handler set the shape text to "STRIP", so the
        ' third distinct library shape replaces it. The shape handler is then called again so its
        ' dependent data follows that shape.
        PECShapeT.SelectedIndex = 2
        PECShapeT_SelectionChangeCommitted(sender, e)

        ' Runs only after every default and dependent handler above has been applied.
        eDFormChangedEvents()

        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' The tooltip is enabled when the button reads Unchecked at click time and disabled
        ' otherwise.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' sender.owner is resolved by late binding at run time. The help topic is the form's Name
        ' plus ".htm" inside the support CHM in the default project directory.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Closing here goes through FormClosing, so unsaved input still prompts before the form
        ' closes.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button shows only on the input page. An unlisted page name leaves its
        ' visibility as it was.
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

    Private Sub eDPECS_IS3043F_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If the user confirms, Tag becomes "Close Without Saving". Any other answer cancels the
        ' close and sets Tag to "Wait for Saving".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending "*", a Tag of "Data Modified" becomes "Modified" and any other Tag
            ' becomes "Not Modified", so Tag records the outcome after the form closes.
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub eDAutoCB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDAutoB.Click
        ' Unchecked at click time selects AUTO mode, which disables the manual size combo. MANUAL
        ' mode enables it. The heading shows which mode is active.
        If eDAutoB.Checked = ButtonCheckState.Unchecked Then
            eDAutoB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")

            PECSizeTT.Enabled = False

            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Else
            eDAutoB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")

            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            PECSizeTT.Enabled = True
        End If

        ' Changing any option invalidates the last result, so the saved tab is locked and "*"
        ' makes FormClosing ask before closing.
        SavedTabT.Enabled = False

        Me.TextExtra = "*"
    End Sub

    Private Sub eDPhaseConductor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDPhaseConductorB.Click
        ' Unchecked at click time means the PEC material equals the phase material, and only then
        ' is the phase cross-section input editable.
        If eDPhaseConductorB.Checked = ButtonCheckState.Unchecked Then
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")

            PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material = Phase Material"

            PhaseConductorCossSectionT.Enabled = True
        Else
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")

            PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material ≠ Phase Material"

            PhaseConductorCossSectionT.Enabled = False
        End If

        SavedTabT.Enabled = False

        Me.TextExtra = "*"
    End Sub

    Private Sub eDCorrosionProtection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDCorrosionProtectionB.Click
        ' Unchecked at click time marks the PEC as protected against corrosion, so the corrosion
        ' allowance input is disabled. Unprotected enables it.
        If eDCorrosionProtectionB.Checked = ButtonCheckState.Unchecked Then
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")

            CorrosionConditionG.ValuesPrimary.Heading = "PEC Protected Against Corrosion"

            CorrosionAllowanceT.Enabled = False
        Else
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")

            CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion"

            CorrosionAllowanceT.Enabled = True
        End If

        SavedTabT.Enabled = False

        Me.TextExtra = "*"
    End Sub

    Private Sub OperatingAreaT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingAreaT.SelectionChangeCommitted
        ' Both hazardous areas force a bare conductor with no fire risk and no insulation, lock
        ' both combos and fix the limits at 40 to 200. Setting Text here does not run the
        ' installation method handler.
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = False
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            MethodOfInstallationT.Enabled = True
            ' Outside hazardous areas, insulation stays editable unless the current method is a
            ' bare conductor with no fire risk.
            InsulatingMaterialT.Enabled = (MethodOfInstallationT.SelectedItem.ToString <> "Bare Conductor With No Risk of Fire")
            eDInitialFinalTemperatureLimits()
        End If

        ' Corrosion allowances are refreshed last, after the temperature limits for the new area
        ' are set.
        eDCorrosionAllowancesF()
    End Sub

    Private Sub MethodOfinstallationT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles MethodOfInstallationT.SelectionChangeCommitted
        ' Each method resets insulation, joint type, shape and the material list. The default
        ' material index depends on the list order: index 1 selects "AL" in the three-item lists,
        ' while index 0 selects "STEEL" for a bare conductor touching cables and "AL" in the
        ' two-item list for insulated conductors not in cables.
        Select Case MethodOfInstallationT.SelectedItem.ToString
            Case "Bare Conductor With No Risk of Fire"
                InsulatingMaterialT.Text = "---"
                InsulatingMaterialT.Enabled = False
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True
                PECShapeT.Text = "STRIP"
                PECShapeT.Enabled = True

                PECMaterialT.Items.Clear()

                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")

                PECMaterialT.SelectedIndex = 1

            Case "Bare Conductor Touching other Insulated Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True
                PECShapeT.Text = "STRIP"
                PECShapeT.Enabled = True

                PECMaterialT.Items.Clear()

                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")

                PECMaterialT.SelectedIndex = 0

            Case "Insulated Protective Conductor not Incorporated in Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                TypeofJointT.Enabled = True
                ' Insulated conductors are always cable shaped, so the shape combo is locked for
                ' both insulated methods.
                PECShapeT.Text = "CABLE"
                PECShapeT.Enabled = False

                PECMaterialT.Items.Clear()

                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")

                PECMaterialT.SelectedIndex = 0

            Case "Insulated Protective Conductor as a Core in Multicore Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                PECShapeT.Text = "CABLE"
                PECShapeT.Enabled = False

                TypeofJointT.Enabled = True

                PECMaterialT.Items.Clear()

                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")

                PECMaterialT.SelectedIndex = 1
        End Select

        ' Changing Items and SelectedIndex in code raises no SelectionChangeCommitted, so the
        ' size list of the shape set above and the dependent limits and allowances are
        ' refreshed explicitly.
        PECShapeT_SelectionChangeCommitted(sender, e)
        ' This recomputes the temperature limits and corrosion allowances for the material just
        ' selected.
        PECMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub eDInitialFinalTemperatureLimitSetting(ByVal eDMinTemp As Double, ByVal eDMaxTemp As Double)
        ' The two ranges overlap but keep a 10 degree gap at each end. For example, (40, 200)
        ' gives an initial range of 40 to 190 with value 40, and a final range of 50 to 200 with
        ' value 200.
        InitialTemperatureT.MinValue = eDMinTemp
        InitialTemperatureT.MaxValue = eDMaxTemp - 10

        FinalTemperatureT.MinValue = eDMinTemp + 10
        FinalTemperatureT.MaxValue = eDMaxTemp

        InitialTemperatureT.Value = eDMinTemp
        FinalTemperatureT.Value = eDMaxTemp

        ' The checks compare against the full min-to-max span, not the narrowed control ranges. A
        ' value outside it focuses the control and shows the main form's shared flyout over it,
        ' with the control's watermark in the header.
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
    End Sub

    Private Sub eDInitialFinalTemperatureLimits()
        ' Hazardous areas always use 40 to 200 whatever the method or material. Otherwise, a bare
        ' conductor with no fire risk is limited by material (AL 325, CU 395, STEEL 500), and the
        ' other methods by insulation. For example, a multicore core with XLPE/EPR gives 90 to
        ' 250. A combination not listed leaves the current limits unchanged.
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            If MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "AL" Then
                eDInitialFinalTemperatureLimitSetting(40, 325)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "CU" Then
                eDInitialFinalTemperatureLimitSetting(40, 395)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "STEEL" Then
                eDInitialFinalTemperatureLimitSetting(40, 500)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                eDInitialFinalTemperatureLimitSetting(40, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(40, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(40, 250)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                eDInitialFinalTemperatureLimitSetting(40, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(40, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(40, 250)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                eDInitialFinalTemperatureLimitSetting(70, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(85, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(90, 250)
            End If
        End If
    End Sub

    Private Sub PECMaterialT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PECMaterialT.SelectionChangeCommitted
        eDInitialFinalTemperatureLimits()
        eDCorrosionAllowancesF()
    End Sub

    Private Sub InsulatingMaterialT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsulatingMaterialT.SelectionChangeCommitted
        ' A change of insulation only affects limits and allowances, so it reuses the material
        ' handler.
        PECMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsulatingMaterialT.DropDown, PECMaterialT.DropDown, MethodOfInstallationT.DropDown, OperatingAreaT.DropDown, TypeofJointT.DropDown, PECSizeTT.DropDown
        ' The dradaRioCombo variables are overwritten on every drop-down, so they hold nothing
        ' between calls.
        dradaRioComboBox = CType(sender, ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth

        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font

        ' Scrollbar width is added only when the items exceed MaxDropDownItems, because only then
        ' does the list show a scrollbar.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        ' The width only grows and never drops below the current DropDownWidth. For example, with
        ' width 120, a longest item measuring 180.4 and a 17-pixel scrollbar, the item gives
        ' CInt(180.4) + 17 = 197, which becomes the new width.
        For eDIndex As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString((dradaRioComboBox.Items(eDIndex).ToString), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next eDIndex

        ' The Graphics object from CreateGraphics is disposed on each drop-down so a handle is not
        ' kept per opening.
        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub
End Class
