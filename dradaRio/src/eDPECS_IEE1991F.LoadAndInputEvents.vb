' Drives the input side of a protective earthing conductor sizing form. On load it sets which tabs
' show, their captions or icons and the tooltips, and fills the input combo boxes from tables in
' dradaRioLibraryDataSet. Selection handlers then look up the initial temperature, final
' temperature and k factor, and list the conductor sizes for the chosen shape. Me.TextExtra = "*"
' marks unsaved input: eDFormChanged and eDAutoCB_Click set it, and FormClosing reads it to decide
' whether to ask before closing and what to store in Me.Tag.
Imports System.Data.SqlClient

Imports System.Math
Imports System.Drawing.Drawing2D
Imports Crainiate.Diagramming

Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar

Imports unvell.ReoGrid
Imports eDDateTime

Partial Public Class eDPECS_IEE1991F
    Inherits KryptonForm

    ''' <summary>
    ''' The order matters: the combo boxes are filled and given their first selections before
    ''' eDFormChangedEvents attaches the change handlers. Values set during load therefore do not
    ''' mark the form as unsaved.
    ''' </summary>
    Private Sub eDPECS_IEE1991F_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Protective Earthing Conductor Sizing (IEE 1991) (" + dradaRioProjectName + ")"
        ' When opened from the tools shortcut, the Saved and Retrieve tabs are hidden and only the
        ' save-project button is offered. Otherwise it is the other way round.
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

        '***Project FOLDER SELECTION**
        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0

        '-Retrieve Calculation Selection-
        eDProjectCalculationRetrieve()

        '###Startup Tooltip Properties###
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' In "Icon" mode the captions are cleared so only the images show. In "Text" mode each
            ' caption is taken from its ToolTipBody. Any other setting leaves the designer
            ' captions and images as they are.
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

        '-------SAVED PANEL CONTENTS---------
        Me.SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The Saved tab starts disabled, and every input change in this class disables it again.
        Me.SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra are cleared so that FormClosing sees a clean form until some input
        ' changes.
        Me.Tag = ""
        Me.TextExtra = ""

        '*************LOAD COMMON FUNCTION**************
        dradaRioLibraryTableClearFilter()

        ' Each combo is filled with the distinct values of one column. The first three columns
        ' come from the conductor temperature table, and the shape column comes from the earthing
        ' data table.
        dradaRioGetDistinctTableColumnData(Me.MethodOfInstallationT, dradaRioLibraryDataSet.Tables("ES IEE Conductor Temperature"), "Method Of Installation")
        dradaRioGetDistinctTableColumnData(Me.OperatingCondT, dradaRioLibraryDataSet.Tables("ES IEE Conductor Temperature"), "Operating Condition")
        dradaRioGetDistinctTableColumnData(Me.PECMaterialT, dradaRioLibraryDataSet.Tables("ES IEE Conductor Temperature"), "Earthing Conductor Material")
        dradaRioGetDistinctTableColumnData(Me.PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")

        'insert initail index
        Me.MethodOfInstallationT.SelectedIndex = 0
        Me.OperatingCondT.SelectedIndex = 0
        Me.PECMaterialT.SelectedIndex = 0
        Me.PECShapeT.SelectedIndex = 0
        ' Called directly because setting SelectedIndex from code does not raise
        ' SelectionChangeCommitted. This fills the temperature and k fields for the first
        ' combination of installation method, condition and material.
        Typeofearthconductor_SelectionChangeCommitted(sender, e)

        ' The third distinct shape is the starting choice. The size list is then rebuilt for that
        ' shape by calling the handler directly.
        Me.PECShapeT.SelectedIndex = 2
        PECShapeT_SelectionChangeCommitted(sender, e)

        eDFormChangedEvents()

        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As System.Object, e As System.EventArgs) Handles eDSuperToolTipB.Click
        If Me.eDSuperToolTipB.Checked = CheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As System.Object, e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project directory, at the topic named after
        ' this form (Me.Name + ".htm"). The owner is read late-bound from sender.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes through Me.Close, so the unsaved-changes check in FormClosing still runs.
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    Private Sub edtabcontrol_selectedtabchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button shows only on the input tab and is hidden on the Retrieve, Results
        ' and Saved tabs. eDFormChanged can show it again after an input change.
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

    Private Sub eDPECS_IEE1991F_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With unsaved input, answering Yes lets the form close and records "Close Without Saving"
        ' in Tag. Any other answer cancels the close and records "Wait for Saving".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved input, a Tag of "Data Modified" is reported as "Modified", and any
            ' other Tag is reported as "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub eDAutoCB_Click(sender As System.Object, e As System.EventArgs) Handles eDAutoCB.Click
        ' Unchecked means automatic selection: the manual size combo is disabled and the group
        ' heading reads AUTO. Checked enables the combo and shows MANUAL.
        If Me.eDAutoCB.Checked = ButtonCheckState.Unchecked Then
            Me.eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            Me.PECSizeTT.Enabled = False
            Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Else
            Me.eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            Me.PECSizeTT.Enabled = True
        End If
        ' Switching between auto and manual counts as an unsaved change, the same as an edit made
        ' through eDFormChanged.
        Me.TextExtra = "*"
        Me.SavedTabT.Enabled = False
    End Sub

    Private Sub Allcombo_Dropdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingCondT.DropDown, PECMaterialT.DropDown, MethodOfInstallationT.DropDown

        'autosize width of the dropdownbox to the widest item
        dradaRioComboBox = sender
        ' Starting from the current DropDownWidth means the drop-down can only widen, never shrink
        ' below its set width.
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' A scrollbar appears once the items exceed MaxDropDownItems, so its width is added to
        ' every measured item. For example, a 150-pixel item widens the list to 150 plus the
        ' scrollbar width.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For I As Int32 = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CType(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(I).ToString(), dradaRioComboFont).Width, Int32) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The Graphics object from CreateGraphics is disposed once measuring ends.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

#Region "Project Specific Function"

    Private Sub PECShapeT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PECShapeT.SelectionChangeCommitted
        Me.PECSizeTT.Items.Clear()
        ' Single quotes in the shape name are doubled so that the DataTable.Select filter string
        ' stays valid.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECShapeT.SelectedItem.ToString.Replace("'", "''") & "'")
        ' The first size is selected only when the fill function returns True.
        If dradaRioGetDistinctTableColumnData(Me.PECSizeTT, dradaRioRecordRow.CopyToDataTable(), "Conductor Size") Then
            Me.PECSizeTT.SelectedIndex = 0
        End If
    End Sub

    Private Sub Typeofearthconductor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingCondT.SelectionChangeCommitted, PECMaterialT.SelectionChangeCommitted, MethodOfInstallationT.SelectionChangeCommitted
        '"ES IEE Conductor Temperature" table rows from "Method Of Installation","Operating Condition","Earthing Conductor Material"
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES IEE Conductor Temperature").Select("[Method Of Installation]='" & Me.MethodOfInstallationT.SelectedItem.ToString.Replace("'", "''") & _
                                                                                               "' AND [Operating Condition]='" & Me.OperatingCondT.SelectedItem.ToString.Replace("'", "''") & _
                                                                                               "' AND [Earthing Conductor Material]='" & Me.PECMaterialT.SelectedItem.ToString.Replace("'", "''") & "'")
        ' Only the first matching row is used. If nothing matches, the three fields keep their
        ' previous values.
        If dradaRioRecordRow.Count > 0 Then
            Me.InitialTemperatureTT.Value = dradaRioRecordRow(0)("Initial Temperature (°C)")
            Me.FinalTemperatureTT.Value = dradaRioRecordRow(0)("Final Temp (°C)")
            Me.KFactorTT.Value = dradaRioRecordRow(0)("k")
        End If
    End Sub

    Private Sub eDFormChangedEvents()
        ' Walks every child control of the input tab and attaches eDFormChanged to the change
        ' event for its type. Check boxes, radio buttons and text boxes use their usual change
        ' events, DoubleInput uses ValueChanged and ComboBoxEx uses SelectionChangeCommitted.
        ' Controls of other types do not mark the form as changed.
        For Each ctl As Control In dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf ctl Is System.Windows.Forms.CheckBox Then
                AddHandler CType(ctl, System.Windows.Forms.CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is System.Windows.Forms.RadioButton Then
                AddHandler CType(ctl, System.Windows.Forms.RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is System.Windows.Forms.TextBox Then
                AddHandler CType(ctl, System.Windows.Forms.TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(ctl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(ctl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' This is the single handler for all input changes. It shows the calculate button, marks the
    ''' form unsaved for FormClosing, and disables the Saved tab.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        'When some input is changed the Calculation Indicator is visible
        If Me.ResultB.Visible = False Then
            Me.ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        Me.SavedTabT.Enabled = False
    End Sub
#End Region

End Class
