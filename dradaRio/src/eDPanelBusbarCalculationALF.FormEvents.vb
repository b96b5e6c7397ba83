' Event handlers for an aluminium busbar calculation window. On load it sets up the tabs, fills
' combo boxes from library dataset tables filtered to AL rows, and picks default selections.
' eDFormChangedEvents wires the Input tab's controls to eDFormChanged. That handler marks the form
' as edited by setting TextExtra to "*" and disables the Results and Saved tabs. FormClosing reads
' that marker to ask before discarding edits, and it leaves a status string in Tag. Changing the
' unit or the load converts the entered load into AmpereRatingT.
Partial Public Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Disable Warning BC40000
#Enable Warning BC40000
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on eDImageType_SelectionChangeCommitted can
    ''' bind to it; its index picks how PB1 sizes its picture.
    ''' </summary>
    Public WithEvents eDImageType As DevComponents.DotNetBar.Controls.ComboBoxEx

    Private Sub eDPanelBusbarCalculationALF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Panel Busbar Calculation - AL BUSBAR ( " & dradaRioProjectName & " )"
        ' When the main form is marked "Tools ShortCut", the Saved and Retrieve tabs are hidden
        ' and the save button is shown instead; otherwise it is the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        'Input tab forced selected at the tool open
        Me.eDTabControl.SelectedIndex = 0
        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        ' Only "Icon" and "Text" are handled; any other value leaves the tab captions and images
        ' as the designer set them.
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
        ' These tabs start disabled, and eDFormChanged disables them again after every input edit.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If
        ' Clearing Tag and TextExtra means FormClosing sees no unsaved edits until eDFormChanged
        ' sets TextExtra to "*".
        Me.Tag = ""
        'Dimension of Form for changes
        Me.TextExtra = ""
        'Record any changes to Form
        eDFormChangedEvents()
        'Reset Library Filters  
        dradaRioLibraryTableClearFilter()
        'Get AL materials table 
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='AL'")
        dradaRioGetDistinctTableColumnData(Me.AmbientTempT, dradaRioRecordRow.CopyToDataTable(), "Ambient Temperature (°C)")
        dradaRioGetDistinctTableColumnData(Me.FinalTempT, dradaRioRecordRow.CopyToDataTable(), "Bubar Final Temperature (°C)")
        dradaRioGetDistinctTableColumnData(Me.GradeT, dradaRioLibraryDataSet.Tables("Busbar AL Grade DF"), "Grade Of AL")
        ' Both the phase and the neutral size combos are filled from this same set of AL conductor
        ' rows.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors").Select("[Material]='AL'")
        dradaRioGetDistinctTableColumnData(Me.BusbarSizeMMT, dradaRioRecordRow.CopyToDataTable(), "Size (mm x mm)")
        dradaRioGetDistinctTableColumnData(Me.NeutralBusbarMMT, dradaRioRecordRow.CopyToDataTable(), "Size (mm x mm)")
        ' These fixed indexes need the combos to hold enough items, otherwise
        ' ArgumentOutOfRangeException is thrown; for example, index 11 on BusbarSizeMMT needs at
        ' least 12 distinct AL sizes.
        Me.PhaseT.SelectedIndex = 1
        ' The ampere rating starts equal to the load, which matches the AMP case of
        ' UnitT_SelectedIndexChanged.
        Me.AmpereRatingT.Value = Me.LoadT.Value
        Me.UnitT.SelectedIndex = 4
        Me.AmbientTempT.SelectedIndex = 3
        Me.FinalTempT.SelectedIndex = 1
        Me.FaultDurationT.SelectedIndex = 1
        Me.GradeT.SelectedIndex = 2
        Me.BusbarSizeMMT.SelectedIndex = 11
        Me.QuantityT.SelectedIndex = 1
        Me.NeutralBusbarMMT.SelectedIndex = 11
        Me.NeutralBusT.SelectedIndex = 0
        Me.BusbarInterleavingT.SelectedIndex = 1
        Me.InsulatingMaterialT.SelectedIndex = 0
        Me.InstallationT.SelectedIndex = 2
        Me.FrequencyT.SelectedIndex = 0
        'Micellious settings
        Me.Focus()
    End Sub
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' The tooltip component follows the check state of the button, overriding the initial
        ' state taken from the main form at load.
        If Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' sender.owner is resolved late-bound. The help topic is the form's Name plus ".htm"
        ' inside the support CHM file in the default project folder.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub
    ''' <summary>
    ''' Closing through Esc still runs FormClosing, so the unsaved-edit prompt applies.
    ''' </summary>
    Private Sub MyBase_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'KeyPress 27 = Esc
        If e.KeyChar = Chr(27) Then Me.Close()
    End Sub
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only while the Input tab is selected.
        If Me.eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            Me.ResultB.Visible = False
        ElseIf Me.eDTabControl.SelectedPage.Name = "InputTabT" Then
            Me.ResultB.Visible = True
        ElseIf Me.eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            Me.ResultB.Visible = False
        ElseIf Me.eDTabControl.SelectedPage.Name = "SavedTabT" Then
            Me.ResultB.Visible = False
        End If
    End Sub
    Private Sub eDPanelBusbarCalculationALF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' "*" in TextExtra means inputs were edited since load. Tag is left as "Close Without
        ' Saving", "Wait for Saving", "Modified" or "Not Modified" for code that reads it after
        ' closing.
        If Me.TextExtra = "*" Then
            Dim DR = dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            ' Any answer other than Yes cancels the close.
            If DR = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' "Data Modified" is not set by this code. If Tag already holds it, it becomes
            ' "Modified"; any other value becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    '======================
    Private Sub Option_CheckedChanged(sender As Object, e As EventArgs) Handles Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged, Option4.CheckedChanged
        ' The list is cleared on every CheckedChanged, including the one raised by the button
        ' being unchecked. The S.Checked test keeps the unchecked button from refilling it.
        Me.BusbarArrangementT.Items.Clear()
        Dim S = CType(sender, RadioButton)
        If S.Checked And S.Text = "Option 1" Then
            Me.BusbarArrangementT.Items.Add("Option 1")
            Me.BusbarArrangementT.Items.Add("Option 1A")
            Me.BusbarArrangementT.Items.Add("Option 1B")
        ElseIf S.Checked And S.Text = "Option 2" Then
            Me.BusbarArrangementT.Items.Add("Option 2")
            Me.BusbarArrangementT.Items.Add("Option 2A")
            Me.BusbarArrangementT.Items.Add("Option 2B")
        ElseIf S.Checked And S.Text = "Option 3" Then
            Me.BusbarArrangementT.Items.Add("Option 3")
            Me.BusbarArrangementT.Items.Add("Option 3A")
            Me.BusbarArrangementT.Items.Add("Option 3B")
        ElseIf S.Checked And S.Text = "Option 4" Then
            Me.BusbarArrangementT.Items.Add("Option 4")
            Me.BusbarArrangementT.Items.Add("Option 4A")
            Me.BusbarArrangementT.Items.Add("Option 4B")
        End If
    End Sub
    Private Sub BusbarArrangementT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BusbarArrangementT.SelectionChangeCommitted
        ' The image key is the combo text plus ".jpg", so "Option 2A" looks up "Option 2A.jpg". An
        ' unknown key returns Nothing and leaves the picture blank.
        Me.PB1.Image = Me.ImgList.Images(BusbarArrangementT.Text & ".jpg")
        ' Picking an arrangement resets the size mode to centred, whatever eDImageType currently
        ' shows.
        Me.PB1.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub
    Private Sub eDMechanicalInsulatorCloseB_Click(sender As Object, e As EventArgs) Handles eDMechanicalInsulatorCloseB.Click
        Me.eDMechanicalInsulatorFlyOut.Close()
    End Sub
    Private Sub eDCurrentCarryingCapCloseB_Click(sender As Object, e As EventArgs) Handles eDCurrentCarryingCapCloseB.Click
        Me.eDCurrentCarryingCapFlyOut.Close()
    End Sub
    '=====Image Control Button Event
    Private Sub eDImageType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles eDImageType.SelectionChangeCommitted
        Me.PB1.SuspendLayout()
        'Select image Type with ComboBox index
        Select Case Me.eDImageType.SelectedIndex
            Case 0
                Me.PB1.SizeMode = PictureBoxSizeMode.CenterImage
            Case 1
                Me.PB1.SizeMode = PictureBoxSizeMode.StretchImage
            Case 2
                Me.PB1.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        Me.PB1.ResumeLayout()
        Me.PB1.Refresh()
    End Sub
    Private Sub UnitT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitT.SelectionChangeCommitted
        ' PhaseT.Text is converted to a number for the square root, so it must hold numeric text.
        ' Example for KW with phase 3, 415 V, PF 0.8 and a load of 100: 100000 / (1.732 × 415 ×
        ' 0.8) ≈ 100000 / 575.0 ≈ 173.9 A.
        Select Case Me.UnitT.Text
            Case "KW"
                Me.AmpereRatingT.Value = (LoadT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVA"
                ' PF appears on both sides here, so it cancels, and the result is load × 1000 /
                ' (√phase × V).
                Me.AmpereRatingT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                Me.AmpereRatingT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "HP"
                ' 0.746 converts horsepower to kW before the same current formula is applied.
                Me.AmpereRatingT.Value = (LoadT.Value * 0.746 * 1000) / (Math.Sqrt(PhaseT.Text) * VoltageT.Value * PFT.Value)
            Case "AMP"
                Me.AmpereRatingT.Value = LoadT.Value
        End Select
    End Sub
    ''' <summary>
    ''' Only load edits and unit picks recompute the rating in this code; changing voltage or PF
    ''' does not.
    ''' </summary>
    Private Sub LoadT_ValueChanged(sender As Object, e As EventArgs) Handles LoadT.ValueChanged
        'This will upDate AMP AmpereRating when Load value changed
        UnitT_SelectedIndexChanged(sender, e)
    End Sub
    ' Sub to Resize Dropped List
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles PhaseT.DropDown, FrequencyT.DropDown, FaultDurationT.DropDown, FinalTempT.DropDown, AmbientTempT.DropDown, QuantityT.DropDown, InstallationT.DropDown, InsulatingMaterialT.DropDown, GradeT.DropDown, BusbarInterleavingT.DropDown, UnitT.DropDown, BusbarSizeMMT.DropDown
        ' The drop-down is widened to the widest item text, plus a scrollbar width when the item
        ' count exceeds MaxDropDownItems. It starts from the current DropDownWidth, so it never
        ' shrinks. NeutralBusbarMMT is not in the list of handled combos.
        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For f As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(f).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The Graphics object is created on each drop-down and released here, before the width is
        ' applied.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub
    ''' <summary>
    ''' Only the control types tested below get change tracking. Calling this more than once would
    ''' attach duplicate handlers; in this code it is called only once, from Load.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        'Add linkage to any change in Calculation Form
        For Each ctrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is RadioButton Then
                AddHandler CType(ctrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is TextBox Then
                AddHandler CType(ctrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(ctrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(ctrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Any tracked input edit shows the calculate button and marks the form as unsaved. It also
    ''' locks the Results and Saved tabs, since they would not match the new inputs.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If Me.ResultB.Visible = False Then Me.ResultB.Visible = True
        Me.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
    End Sub
End Class
