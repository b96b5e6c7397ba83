' Runs a form that estimates a panel's heat load. On load it sets tab visibility and captions from
' settings on the main window, binds library tables to grids, builds the device selection popup
' and hooks change tracking onto every input control. Any edit puts an asterisk in TextExtra and
' disables the results and saved tabs until the calculation runs again. The calculation takes the
' panel dimensions and temperatures, derives an effective surface area from the panel position and
' a coefficient from the altitude, then works out power per area, inside temperature and required
' airflow. Closing while the asterisk is set asks for confirmation and records the outcome in Tag.
Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.Editors

Partial Public Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Form Load Code"
    Private Sub eDPanelHeatLoadCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Panel Heat Load Calculation (" & dradaRioProjectName & ")"
        ' In shortcut mode only the save button shows; otherwise the retrieve and saved tabs show
        ' and the save button is hidden.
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
        ' Date.Today is assigned to a text property, so it is converted to a string using the
        ' current culture's date format.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        ' "Icon" shows images with empty captions, and "Text" uses each tooltip body as the
        ' caption with no image. Any other value leaves the designer captions and images
        ' unchanged.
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
        ' These two tabs stay disabled until ResultB_Click completes a calculation.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra are cleared before the change handlers are attached, so the form
        ' starts unmodified. The SelectedIndex assignments below do not mark it modified, because
        ' ComboBox raises SelectionChangeCommitted only for user selections.
        MyBase.Tag = ""
        MyBase.TextExtra = ""
        eDFormChangedEvents()
        dradaRioLibraryTableClearFilter()

        PanelPositionT.SelectedIndex = 0
        PanelInstallationLocationT.SelectedIndex = 0
        PanelInstallationAltitudeT.SelectedIndex = 0

        ' The PID, ID, VDate and VNo columns are hidden in each grid, but they stay in the bound
        ' table.
        dradaRioDataGridViewSetup(ExhaustFanGD, dradaRioLibraryDataSet.Tables("Exhaust Fan Data"))
        ExhaustFanGD.Columns("PID").Visible = False
        ExhaustFanGD.Columns("ID").Visible = False
        ExhaustFanGD.Columns("VDate").Visible = False
        ExhaustFanGD.Columns("VNo").Visible = False
        ExhaustFanGD.ContextMenuStrip = eDExhaustFanDataCM
        ' The ItemClicked handler below looks up each menu item's text as a column name in
        ' ExhaustFanGD.
        dradaRioAddColumnName(ExhaustFanGD, eDExhaustFanDataCM, "Exhaust Fan Data")

        dradaRioDataGridViewSetup(DeviceHeatLoadGD, dradaRioLibraryDataSet.Tables("Device Heat Load Data"))
        DeviceHeatLoadGD.Columns("PID").Visible = False
        DeviceHeatLoadGD.Columns("ID").Visible = False
        DeviceHeatLoadGD.Columns("VDate").Visible = False
        DeviceHeatLoadGD.Columns("VNo").Visible = False

        ' The library table is copied and its rows cleared, so the calculation grid starts empty
        ' but keeps the library schema. ToTable(True, ...) then keeps only the listed columns, in
        ' the listed order.
        eDDeviceDataTable = dradaRioLibraryDataSet.Tables("Device Heat Load Data").Copy
        eDDeviceDataTable.Rows.Clear()
        ' Old columns are removed before rebinding so that the projected column set replaces them.
        DevicePowerLossCalculationGD.Columns.Clear()
        eDDeviceDataTable = eDDeviceDataTable.DefaultView.ToTable(True, _
            "PID", "ID", "VDate", "VNo", "Device Type", "Device Rating", "Unit", "Resistance/Power Loss Per Phase", "Unit for Resistance/Power Loss Per Phase", _
            "Power Loss / Phase (Watt)", "Phase", "Quantity", "Unit for Quantity", "Total Heat Dissipated (Watt)", "Database Owner")

        dradaRioDataGridViewSetup(DevicePowerLossCalculationGD, eDDeviceDataTable)
        DevicePowerLossCalculationGD.Columns("PID").Visible = False
        DevicePowerLossCalculationGD.Columns("ID").Visible = False
        DevicePowerLossCalculationGD.Columns("VDate").Visible = False
        DevicePowerLossCalculationGD.Columns("VNo").Visible = False

        DeviceHeatLoadGD.Columns("Resistance/Power Loss Per Phase").DefaultCellStyle.Format = "########0.00"
        DeviceHeatLoadGD.Columns("Power Loss / Phase (Watt)").DefaultCellStyle.Format = "########0.00"
        DeviceHeatLoadGD.Columns("Total Heat Dissipated (Watt)").DefaultCellStyle.Format = "########0.000"

        ' The device panel is hosted inside the popup and fills it, so the popup's select, filter
        ' and columns buttons act alongside it.
        eDPowerLossPopUp.Controls.Add(eDDevicePowerLossFlyPanel)
        eDDevicePowerLossFlyPanel.Dock = DockStyle.Fill
        eDDevicePowerLossFlyPanel.Size = New System.Drawing.Size(780, 350)

        eDPowerLossPopUp.eDMaxB.Visible = False
        eDPowerLossPopUp.Text = "Select Device Data"
        eDPowerLossPopUp.FormBorderStyle = FormBorderStyle.FixedSingle
        eDPowerLossPopUp.eDSelectB.Visible = True
        AddHandler eDPowerLossPopUp.eDSelectB.Click, AddressOf eDSelectB_Click

        eDPowerLossPopUp.eDFilterB.Visible = True
        AddHandler eDPowerLossPopUp.eDFilterB.Click, AddressOf eDFilterB_Click

        eDPowerLossPopUp.eDColumnsB.Visible = True
        AddHandler eDPowerLossPopUp.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        ' The popup's column menu lists DeviceHeatLoadGD columns, and eDItemChecked toggles their
        ' visibility by item text.
        dradaRioAddColumnName(DeviceHeatLoadGD, eDPowerLossPopUp.eDColumnNameCM, "Device Heat Load Data")

        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' The help file sits in the default project folder, and the topic page is named after this
        ' form.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes through Close, so the FormClosing confirmation below still applies.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub

    Private Sub eDItemChecked(Sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' A checked item hides the column whose name equals its text, and an unchecked item shows
        ' it. If the text matches no column name, the lookup returns Nothing and the assignment
        ' throws.
        Dim eDCheckedItemT As ToolStripMenuItem = CType(e.ClickedItem, ToolStripMenuItem)
        If eDCheckedItemT.Checked Then
            DeviceHeatLoadGD.Columns(eDCheckedItemT.Text).Visible = False
        Else
            DeviceHeatLoadGD.Columns(eDCheckedItemT.Text).Visible = True
        End If
    End Sub

    Private Sub eDExhaustFanDataCM_ItemChecked(Sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles eDExhaustFanDataCM.ItemClicked
        Dim eDCheckedItemT As ToolStripMenuItem = CType(e.ClickedItem, ToolStripMenuItem)
        If eDCheckedItemT.Checked Then
            ExhaustFanGD.Columns(eDCheckedItemT.Text).Visible = False
        Else
            ExhaustFanGD.Columns(eDCheckedItemT.Text).Visible = True
        End If
    End Sub

    Private Sub eDDevisePoweCM_ItemChecked(Sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim eDCheckedItemT As ToolStripMenuItem = CType(e.ClickedItem, ToolStripMenuItem)
        If eDCheckedItemT.Checked Then
            DeviceHeatLoadGD.Columns(eDCheckedItemT.Text).Visible = False
        Else
            DeviceHeatLoadGD.Columns(eDCheckedItemT.Text).Visible = True
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is visible only while the input tab is selected.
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

    Private Sub eDPanelHeatLoadCalculationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The asterisk comes from eDFormChanged or a completed calculation. The user confirms with
        ' Yes, and any other answer cancels the close.
        If MyBase.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                ' Closing is cancelled and Tag records that the user is expected to save first.
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved mark, a Tag of "Data Modified" is turned into "Modified" and
            ' anything else into "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Widens the drop-down list so the widest item fits, and never narrows it. Example: width 120,
    ''' widest item 150 px, with more items than MaxDropDownItems so a 17 px scrollbar is added,
    ''' gives 167.
    ''' </summary>
    Private Sub AllComboBox_DropDown(sender As Object, e As EventArgs) Handles _
        PanelPositionT.DropDown, PanelInstallationLocationT.DropDown, PanelInstallationAltitudeT.DropDown
        dradaRioComboBox = CType(sender, ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth                                       ' save current width 
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics                                  ' used to measure each string 
        dradaRioComboFont = dradaRioComboBox.Font                                                ' Grab the font for this combo 
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        ' if no vert scroll, this is 0 

        For eDIndex As Integer = 0 To dradaRioComboBox.Items.Count - 1
            'check every item to see if any are wider than current width 
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(eDIndex).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            ' keep track of widest element 
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The Graphics object from CreateGraphics is released once measuring is done.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
        ' set the new width 
    End Sub

    Private Sub PanelPositionT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PanelPositionT.SelectionChangeCommitted
        ' The previous image is kept so it can be disposed once replaced. If no text matches,
        ' PB.Image is unchanged and nothing is disposed.
        Dim eDOldImage As Image = PB.Image
        ' The match is on exact item text, and each position text picks image index 0 to 6.
        If PanelPositionT.Text = "Accessible On All Sides" Then
            PB.Image = eDImageList.Images(0)
        ElseIf PanelPositionT.Text = "Placed Against A Wall" Then
            PB.Image = eDImageList.Images(1)
        ElseIf PanelPositionT.Text = "End Of A Row Of Enclosures" Then
            PB.Image = eDImageList.Images(2)
        ElseIf PanelPositionT.Text = "End Of A Row Of Enclosures With Back Against The Wall" Then
            PB.Image = eDImageList.Images(3)
        ElseIf PanelPositionT.Text = "Intermediate In A Row Of Enclosures" Then
            PB.Image = eDImageList.Images(4)
        ElseIf PanelPositionT.Text = "Intermediate In A Row Of Enclosures With The Back Against The Wall" Then
            PB.Image = eDImageList.Images(5)
        ElseIf PanelPositionT.Text = "Intermediate In A Row Of Enclosures Back Against The Wall With Top Part Covered" Then
            PB.Image = eDImageList.Images(6)
        End If
        If eDOldImage IsNot Nothing AndAlso eDOldImage IsNot PB.Image Then eDOldImage.Dispose()
    End Sub

    Private Sub eDFormChangedEvents()
        ' Covers the controls that dradaRioPopulateChildControlList returns for the input tab.
        ' Only the five listed control types get a handler.
        For Each eDControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDControl Is CheckBox Then
                AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DoubleInput Then
                AddHandler CType(eDControl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is ComboBoxEx Then
                AddHandler CType(eDControl, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Any input edit shows the calculate button again, marks the form unsaved and disables the
        ' results and saved tabs until the next calculation.
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        MyBase.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub
#End Region

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' At least one device row must be in the calculation grid before anything is computed.
        If DevicePowerLossCalculationGD.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Calculate !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        Try
            SavedTabT.Enabled = False
            ResultsTabT.Enabled = False
            ' If a required field fails validation, the method exits with the results and saved
            ' tabs still disabled.
            If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {TotalPowerDissipatedInsidePanelT, PanelWidthT, PanelHeightT, PanelDepthT, DesiredMaximumtemperatureinsidetheenclosureT, ConstantforPanelMaterialT, AmbienttemperatureT}) = False Then Exit Sub
            ' The effective surface area weights each face by the position's coefficients of 1.8,
            ' 1.4, 1 or 0.7. Example for index 0 with H=2, W=1, D=0.5: 1.8×2×1.5 = 5.4, plus
            ' 1.4×1×0.5 = 0.7, gives 6.1.
            Select Case PanelPositionT.SelectedIndex
                Case 0
                    OpenSurfaceAreaPanelTT.Value = 1.8 * PanelHeightT.Value * (PanelWidthT.Value + PanelDepthT.Value) + 1.4 * PanelWidthT.Value * PanelDepthT.Value
                Case 1
                    OpenSurfaceAreaPanelTT.Value = 1.4 * PanelWidthT.Value * (PanelHeightT.Value + PanelDepthT.Value) + 1.8 * PanelDepthT.Value * PanelHeightT.Value
                Case 2
                    OpenSurfaceAreaPanelTT.Value = 1.4 * PanelDepthT.Value * (PanelHeightT.Value + PanelWidthT.Value) + 1.8 * PanelWidthT.Value * PanelHeightT.Value
                Case 3
                    OpenSurfaceAreaPanelTT.Value = 1.4 * PanelHeightT.Value * (PanelWidthT.Value + PanelDepthT.Value) + 1.4 * PanelWidthT.Value * PanelDepthT.Value
                Case 4
                    OpenSurfaceAreaPanelTT.Value = 1.8 * PanelWidthT.Value * PanelHeightT.Value + 1.4 * PanelWidthT.Value * PanelDepthT.Value + PanelDepthT.Value * PanelHeightT.Value
                Case 5
                    OpenSurfaceAreaPanelTT.Value = 1.4 * PanelWidthT.Value * (PanelHeightT.Value + PanelDepthT.Value) + PanelDepthT.Value * PanelHeightT.Value
                Case 6
                    OpenSurfaceAreaPanelTT.Value = 1.4 * PanelWidthT.Value * PanelHeightT.Value + 0.7 * PanelWidthT.Value * PanelDepthT.Value + PanelDepthT.Value * PanelHeightT.Value
                Case 7
            End Select
            ' Altitude index 0 to 4 maps to 3.1 to 3.5. Any other index keeps the coefficient from
            ' the previous run.
            Select Case PanelInstallationAltitudeT.SelectedIndex
                Case 0
                    AltitudeCoefficientTT.Value = 3.1
                Case 1
                    AltitudeCoefficientTT.Value = 3.2
                Case 2
                    AltitudeCoefficientTT.Value = 3.3
                Case 3
                    AltitudeCoefficientTT.Value = 3.4
                Case 4
                    AltitudeCoefficientTT.Value = 3.5
            End Select
            ' Example: 600 dissipated over an area of 6.1 gives about 98.36.
            PowerLossCoEfficientforWholePanelTT.Value = TotalPowerDissipatedInsidePanelT.Value / OpenSurfaceAreaPanelTT.Value
            ' The result is ambient plus power divided by area times the material constant.
            ' Example: ambient 35, constant 5.5 and area 6.1 give 600 / 33.55 ≈ 17.88, so about
            ' 52.88.
            PanelTemperatureRiseTT.Value = AmbienttemperatureT.Value + (TotalPowerDissipatedInsidePanelT.Value / (OpenSurfaceAreaPanelTT.Value * ConstantforPanelMaterialT.Value))
            ' The surface's own dissipation at the allowed rise is subtracted from the total, the
            ' remainder is divided by that rise, and the result is scaled by the altitude
            ' coefficient. Example: desired 45 and ambient 35 give a rise of 10, and 600 −
            ' 5.5×6.1×10 = 264.5. Then 264.5 / 10 = 26.45, and 26.45 × 3.1 = 81.995. The result is
            ' negative when the surface alone removes more than the dissipated power. When desired
            ' equals ambient, Double division gives infinity or NaN rather than throwing.
            AirflowrateRequiredMtrTT.Value = AltitudeCoefficientTT.Value * (((TotalPowerDissipatedInsidePanelT.Value - ConstantforPanelMaterialT.Value * OpenSurfaceAreaPanelTT.Value * (DesiredMaximumtemperatureinsidetheenclosureT.Value - AmbienttemperatureT.Value)) / (DesiredMaximumtemperatureinsidetheenclosureT.Value - AmbienttemperatureT.Value)))
            ' Example: 81.995 × 0.59 ≈ 48.377.
            AirflowrateRequiredCFMTT.Value = AirflowrateRequiredMtrTT.Value * 0.59
            ' The fan row may stay selected from an earlier run, so no selection change fires:
            ' the handler is called to count the fans for the new airflow.
            ExhaustFanGD_SelectionChanged(ExhaustFanGD, EventArgs.Empty)
            ' Only a successful run enables both tabs. The asterisk stays set so that the result
            ' still counts as unsaved.
            ResultsTabT.Enabled = True
            SavedTabT.Enabled = True
            MyBase.TextExtra = "*"
            eDTabControl.SelectedIndex = 1
        Catch ex As Exception
            ' Any exception is shown in a dialog. Both tabs were disabled at the start of the Try
            ' block, so they stay disabled.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.support.example", MessageBoxIcon.Information)
        End Try
    End Sub

End Class
