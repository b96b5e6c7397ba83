' Sets up and runs the input side of a busbar selection form. On load it sets tab visibility and
' captions from settings on eDMainF, and fills the input combo boxes with distinct values from the
' library tables. It then picks default selections and binds one copy of the busbar data table to
' two grids, one of them hosted in a pop-up form. Selection handlers look up derating factors and
' turn dependent inputs on or off. Input controls wired by eDFormChangedEvents set TextExtra to
' "*" and disable the result tabs, and FormClosing reads that marker and Tag to decide whether to
' confirm and which state to report.
Imports <xmlns:ns="eDCalcTrunkElement.xsd">
Imports eDCrypt.eDCryptograph
Imports eDControlTreeView.eDControlTreeView
Imports DevComponents.DotNetBar.Controls
Imports eDPropertyGrid.eDPropertyGrid
Imports ComponentFactory.Krypton.Navigator
Imports System.Xml.Schema
Imports System.Xml.XPath


Partial Public Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub MyBase_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Busbar Selection" & " (" & dradaRioProjectName & ")"

        ' In "Tools ShortCut" mode the Saved and Retrieve tabs are hidden and a save-project
        ' button is shown instead; in any other mode it is the other way round.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            Me.SavedTabT.Visible = False
            Me.eDSaveProject.Visible = True
            Me.RetrieveTabT.Visible = False
        Else
            Me.SavedTabT.Visible = True
            Me.eDSaveProject.Visible = False
            Me.RetrieveTabT.Visible = True
        End If
        Me.eDTabControl.SelectedIndex = 0
        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' "Icon" blanks the captions and shows images, "Text" shows the tooltip bodies as captions
        ' with no images, and any other value leaves the designer captions and images as they are.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then

            Me.InputTabT.Text = ""
            Me.RetrieveTabT.Text = ""
            Me.ResultsTabT.Text = ""
            Me.SavedTabT.Text = ""
            Me.ResultB.Text = ""

            Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            Me.ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            Me.ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then

            Me.InputTabT.Text = Me.InputTabT.ToolTipBody
            Me.RetrieveTabT.Text = Me.RetrieveTabT.ToolTipBody
            Me.ResultsTabT.Text = Me.ResultsTabT.ToolTipBody
            Me.SavedTabT.Text = Me.SavedTabT.ToolTipBody
            Me.ResultB.Text = Me.ResultB.ToolTipBody

            Me.InputTabT.ImageSmall = Nothing
            Me.RetrieveTabT.ImageSmall = Nothing
            Me.ResultsTabT.ImageSmall = Nothing
            Me.SavedTabT.ImageSmall = Nothing
            Me.ResultB.Image = Nothing

        End If

        Me.SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Both tabs start disabled, and eDFormChanged disables them again whenever an input is
        ' edited.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra are reset before the change handlers are wired, so a freshly opened
        ' form closes as "Not Modified" unless something sets them later.
        Me.Tag = ""
        Me.TextExtra = ""

        ' Wired only after the values above are assigned, so those assignments do not mark the
        ' form as changed.
        eDFormChangedEvents()

        dradaRioLibraryTableClearFilter()

        dradaRioGetDistinctTableColumnData(Me.PhaseT, dradaRioLibraryDataSet.Tables("Busbar Data"), "Phase")
        dradaRioGetDistinctTableColumnData(Me.PoleConfigurationT, dradaRioLibraryDataSet.Tables("Busbar Data"), "Pole Configuration")
        dradaRioGetDistinctTableColumnData(Me.InsulationT, dradaRioLibraryDataSet.Tables("Busbar Data"), "Insulation")
        dradaRioGetDistinctTableColumnData(Me.PhaseConductorMaterialT, dradaRioLibraryDataSet.Tables("Busbar Data"), "Phase Conductor Material")

        dradaRioGetDistinctTableColumnData(Me.THDT, dradaRioLibraryDataSet.Tables("Busbar Harmonics DF"), "THD")

        ' Ambient and final temperature choices come only from the 'AL' rows. CopyToDataTable
        ' needs at least one matching row, because it throws on an empty sequence.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='AL'")
        dradaRioGetDistinctTableColumnData(Me.AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (°C)")
        dradaRioGetDistinctTableColumnData(Me.FinalTempT, dradaRioRecordRow.CopyToDataTable, "Bubar Final Temperature (°C)")


        ' Only voltages in the 'LV' category are offered.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Voltage Levels").Select("[Category (User Defined)]='LV'")
        dradaRioGetDistinctTableColumnData(Me.OperatingVoltageT, dradaRioRecordRow.CopyToDataTable, "VOLTAGE")


        ' Switchgear choices are the device names in the 'Switchgear' category of the device
        ' library.
        dradaRioRecordRow = dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").Select("[Device Category]='Switchgear'")
        dradaRioGetDistinctTableColumnData(Me.SwitchGearT, dradaRioRecordRow.CopyToDataTable, "Device Name")

        Me.PoleConfigurationT.SelectedIndex = 0
        Me.InsulationT.SelectedIndex = 0
        Me.PhaseConductorMaterialT.SelectedIndex = 0
        ' Index 1 selects the second distinct phase. Setting SelectedIndex in code does not raise
        ' SelectionChangeCommitted, so the handler is called directly to rebuild the pole
        ' configurations for that phase.
        Me.PhaseT.SelectedIndex = 1
        PhaseT_SelectionChangeCommitted(Me.PhaseT, EventArgs.Empty)

        ' These defaults are also set in code, so the derating-factor lookups in the
        ' SelectionChangeCommitted handlers do not run for them here.
        Me.OperatingVoltageT.SelectedIndex = 0
        Me.THDT.SelectedIndex = 0
        Me.SwitchGearT.SelectedIndex = 0
        Me.AmbientTempT.SelectedIndex = 0
        Me.StarterT.SelectedIndex = 0
        Me.UnitT.SelectedIndex = 0
        Me.FinalTempT.SelectedIndex = 0

        ' A copy is used, so the grids work on their own table rather than the library table, and
        ' both grids share this one copy.
        eDDataTable = dradaRioLibraryDataSet.Tables("Busbar Data").Copy

        dradaRioDataGridViewSetup(Me.eDSelectBusbarDGT, Me.eDDataTable)

        ' The SelectionChanged handler is detached while the grid is bound, so selection changes
        ' raised during binding do not run it; it is attached again afterwards.
        RemoveHandler Me.eDSelectBusbarDGTT.SelectionChanged, AddressOf eDSelectBusbarDGTT_SelectionChanged
        dradaRioDataGridViewSetup(Me.eDSelectBusbarDGTT, Me.eDDataTable)
        AddHandler Me.eDSelectBusbarDGTT.SelectionChanged, AddressOf eDSelectBusbarDGTT_SelectionChanged

        Me.eDSelectBusbarDGT.ColumnHeadersHeight = 50

        ' Adding the grid to the pop-up form's controls makes the pop-up its parent, and it is
        ' docked to fill it.
        Me.eDPopUpForm.Controls.Add(Me.eDSelectBusbarDGT)

        Me.eDSelectBusbarDGT.Dock = DockStyle.Fill
        ' &= appends to whatever title the pop-up form already has.
        Me.eDPopUpForm.Text &= "Select Busbar Configurations"
        Me.eDPopUpForm.Width = 1160

        Me.eDPopUpForm.eDMaxB.Visible = False
        Me.eDPopUpForm.eDFilterB.Visible = True
        Me.eDPopUpForm.eDSelectB.Visible = True
        Me.eDPopUpForm.eDColumnsB.Visible = True

        AddHandler Me.eDPopUpForm.eDFilterB.Click, AddressOf eDClearFilterB_Click

        AddHandler Me.eDPopUpForm.eDSelectB.Click, AddressOf eDSelectB_Click

        AddHandler Me.eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked

        ' Each grid gets a column-name menu: the pop-up grid uses the pop-up's column menu, and
        ' the second grid uses the form's context menu.
        dradaRioAddColumnName(Me.eDSelectBusbarDGT, Me.eDPopUpForm.eDColumnNameCM, "Busbar Data")
        dradaRioAddColumnName(Me.eDSelectBusbarDGTT, Me.eDGridContextMenu, "Busbar Data")

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As System.EventArgs) Handles eDSupportB.Click

        ' Opens one fixed topic of the support help file in the project directory.
        Help.ShowHelp((sender.owner), dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, "eDPanelBusbarCalculationCUF.htm")

    End Sub
    Private Sub eDBusbarSelectionF_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Escape closes the form, which goes through the FormClosing check for unsaved changes.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()

    End Sub

    Private Sub eDItemChecked(ByVal Sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        ' Only eDSelectBusbarDGT is affected, and the item text is used as the column name. A
        ' checked item hides that column and an unchecked one shows it.
        Dim item As ToolStripMenuItem = DirectCast(e.ClickedItem, ToolStripMenuItem)

        If item.Checked = True Then
            eDSelectBusbarDGT.Columns.Item(item.Text).Visible = False
        Else
            eDSelectBusbarDGT.Columns.Item(item.Text).Visible = True
        End If

    End Sub
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As System.EventArgs) Handles eDTabControl.SelectedPageChanged

        ' The calculate button is shown only on the input tab. A page with any other name leaves
        ' its visibility unchanged.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            Me.ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            Me.ResultB.Visible = False
        End If

    End Sub
    Private Sub eDBusbarSelectionF_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' "*" means inputs were edited. Answering Yes lets the form close with Tag "Close Without
        ' Saving"; any other answer cancels the close and sets Tag "Wait for Saving".
        If TextExtra = "*" Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox") = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending edits, "Data Modified" is reported as "Modified" and any other Tag
            ' as "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If


        End If

    End Sub
    Private Sub PhaseT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PhaseT.SelectionChangeCommitted

        ' Cleared first, so the list holds only the configurations of the chosen phase. Every
        ' phase in PhaseT comes from this same table, so the filter always matches at least one
        ' row and CopyToDataTable has rows to copy.
        PoleConfigurationT.Items.Clear()

        ' For example, a selected phase of 3 gives the filter [Phase]='3'.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data").Select("[Phase]='" & Me.PhaseT.SelectedItem.ToString & "'")
        dradaRioGetDistinctTableColumnData(Me.PoleConfigurationT, dradaRioRecordRow.CopyToDataTable, "Pole Configuration")

        Me.PoleConfigurationT.SelectedIndex = 0

    End Sub
    Private Sub AmbientTempT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles AmbientTempT.SelectionChangeCommitted, FinalTempT.SelectionChangeCommitted

        ' Both temperatures must be selected before a lookup is made.
        If Me.AmbientTempT.SelectedItem = Nothing Or Me.FinalTempT.SelectedItem = Nothing Then
            Exit Sub
        Else
            ' The temperatures go into the filter unquoted, so they are compared as numbers, and
            ' the material is quoted text. The material comes from the current conductor choice,
            ' although the temperature lists were built from 'AL' rows only.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (°C)] =" & Me.AmbientTempT.SelectedItem & "And [Bubar Final Temperature (°C)]=" & Me.FinalTempT.SelectedItem & "And [Conductor Material]='" & Me.PhaseConductorMaterialT.Text & "'")

            ' Only the first matching row is used. With no match, DeratingFactorT keeps its
            ' previous value.
            If dradaRioRecordRow.Count > 0 Then
                Me.DeratingFactorT.Value = dradaRioRecordRow(0).Item("Derating Factor")
            End If
        End If


    End Sub
    Private Sub THDT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles THDT.SelectionChangeCommitted

        ' THD is matched as quoted text. The first matching row supplies ThdDFT, and with no match
        ' the old value stays.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Harmonics DF").Select("[THD]='" & Me.THDT.SelectedItem.ToString & "'")

        If dradaRioRecordRow.Count > 0 Then
            Me.ThdDFT.Value = dradaRioRecordRow(0).Item("Derating Factor")
        End If

    End Sub
    Private Sub AllComboBox_DropDown(sender As Object, e As System.EventArgs) Handles StarterT.DropDown, PhaseT.DropDown, UnitT.DropDown, AmbientTempT.DropDown, PoleConfigurationT.DropDown, SwitchGearT.DropDown

        ' The shared module-level combo fields are used as scratch space and are overwritten on
        ' each drop-down.
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Room for a scrollbar is added only when there are more items than the drop-down shows at
        ' once.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        For f As Int32 = 0 To dradaRioComboBox.Items.Count - 1

            ' The width only grows, never shrinks. For example, with a current width of 120, a
            ' longest item measuring 150 and 12 items against a MaxDropDownItems of 8, the new
            ' width is 150 plus the scrollbar width.
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(f).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth

            If dradaRioComboWdth < dradaRioComboNewWidth Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If

        Next
        ' The Graphics object from CreateGraphics is disposed once measuring is done.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub
    ''' <summary>
    ''' Motor inputs are usable only while the motorised option is on (Unchecked, as the calculation reads it).
    ''' </summary>
    Private Sub MotorisedCB_Click(sender As Object, e As EventArgs) Handles MotorisedCB.Click

        If MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            Me.MotorEfficiencyT.Enabled = True
            Me.StarterT.Enabled = True
            Me.StartingPFT.Enabled = True
            Me.StartingVoltageDropLimitT.Enabled = True
            Me.LoadFactorT.Enabled = True
            Me.InrushCurrentT.Enabled = True
        Else
            ' All six motor inputs are disabled together, and their values are left as they are.
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            Me.MotorEfficiencyT.Enabled = False
            Me.StarterT.Enabled = False
            Me.StartingPFT.Enabled = False
            Me.StartingVoltageDropLimitT.Enabled = False
            Me.LoadFactorT.Enabled = False
            Me.InrushCurrentT.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Switchgear inputs are usable only while the switchgear option is on (Unchecked).
    ''' </summary>
    Private Sub SwitchgearCB_Click(sender As Object, e As EventArgs) Handles SwitchgearCB.Click

        If SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            Me.SwitchGearT.Enabled = True
            Me.SwitchGearDFT.Enabled = True
        Else
            ' Both switchgear inputs are disabled together, and their values are kept.
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            Me.SwitchGearDFT.Enabled = False
            Me.SwitchGearT.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' THD is selectable only while harmonics are on (Unchecked). ThdDFT is not toggled here.
    ''' </summary>
    Private Sub HarmonicsCB_Click(sender As Object, e As EventArgs) Handles HarmonicsCB.Click

        If HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            Me.THDT.Enabled = True
        Else
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            Me.THDT.Enabled = False
        End If

    End Sub
    Private Sub eDFormChangedEvents()

        ' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx children of the input
        ' tab are watched, so edits to any other control type do not mark the form as changed.
        ' Calling this again would add each handler a second time.
        For Each eDControl As Control In dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf (eDControl) Is CheckBox Then
                AddHandler DirectCast(eDControl, CheckBox).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDControl) Is RadioButton Then
                AddHandler DirectCast(eDControl, RadioButton).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDControl) Is TextBox Then
                AddHandler DirectCast(eDControl, TextBox).TextChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDControl) Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDControl) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ' SelectionChangeCommitted fires only on a user pick, so selections set in code do
                ' not count as changes.
                AddHandler DirectCast(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf Me.eDFormChanged
            End If
        Next

    End Sub
    Private Sub eDFormChanged(sender As Object, e As System.EventArgs)

        ' The calculate button is shown again even when another tab is open, so a changed input
        ' can be recalculated.
        If Me.ResultB.Visible = False Then
            Me.ResultB.Visible = True
        End If

        ' Marks unsaved edits for FormClosing and disables the result and saved tabs, so the
        ' results shown can no longer be reached after an input changes.
        Me.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

    End Sub

End Class
