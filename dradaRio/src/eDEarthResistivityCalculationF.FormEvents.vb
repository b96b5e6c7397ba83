' Runs the earth resistivity calculation form's lifecycle: on load it sets tab visibility,
' captions and tooltips from settings on eDMainF, fills the project header fields, retrieves
' stored calculations and only then attaches change tracking to the input tab's controls. Any
' tracked edit runs eDFormChanged, which marks the form dirty with TextExtra "*" and disables the
' Results and Saved tabs. On closing, that marker decides whether the user is asked to confirm,
' and Tag records the outcome. Because the handlers are attached last in Load, the values set
' during loading do not mark the form dirty.
Imports System.Data.OleDb

Imports eDCrypt

Imports unvell.ReoGrid
Imports unvell.ReoGrid.Events
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.IO.OpenXML.Schema



Imports System.Runtime.InteropServices

Imports System.Drawing.Printing

Imports System.Drawing
Imports System.Math


Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class eDEarthResistivityCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    Private Sub eDEarthResistivityCalculationF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Earth Resistivity Calculation (" + dradaRioProjectName + ")"
        ' In "Tools ShortCut" mode a direct save button replaces the Saved and Retrieve tabs.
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
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' Runs before eDFormChangedEvents, so values it loads raise no change events yet.
        eDProjectCalculationRetrieve()


        ' "Icon" shows images with empty captions, and "Text" uses each tooltip body as the
        ' caption. Any other value leaves the designer captions and images unchanged.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            GraphTabT.Text = ""
            ResultB.Text = ""


            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            GraphTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Graph.ico")


            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            GraphTabT.Text = GraphTabT.ToolTipBody

            ResultB.Text = ResultB.ToolTipBody


            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            GraphTabT.ImageSmall = Nothing


            ResultB.Image = Nothing

        End If

        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"



        ' Both tabs start disabled, and eDFormChanged disables them again after every tracked
        ' edit.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False

        ' TextExtra "*" is the dirty marker read in FormClosing, so it is cleared here before
        ' tracking begins.
        Me.Tag = ""
        Me.TextExtra = ""

        Call eDFormChangedEvents()

        Me.Focus()
    End Sub
    Private Sub eDSuperToolTipB_Click(sender As System.Object, e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub

    Private Sub eDSupportB_Click(sender As System.Object, e As System.EventArgs) Handles eDSupportB.Click

        ' The help topic is the form's Name plus ".htm" inside the support file in the default
        ' project directory.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Name + ".htm")

    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress


        ' Closing this way still passes through FormClosing, so unsaved edits are still confirmed.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()


    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As System.Object, e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only while the input tab is selected.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then ResultB.Visible = False
        If eDTabControl.SelectedPage.Name = "InputTabT" Then ResultB.Visible = True

        If eDTabControl.SelectedPage.Name = "ResultsTabT" Then ResultB.Visible = False
        If eDTabControl.SelectedPage.Name = "SavedTabT" Then ResultB.Visible = False
        If eDTabControl.SelectedPage.Name = "GraphTabT" Then ResultB.Visible = False



    End Sub


    Private Sub eDEarthResistivityCalculationF_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a dirty form prompts. A Yes answer lets the close proceed, and any other answer
        ' cancels it and leaves the form open.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"

            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"

            End If
        Else
            ' For a form that is not dirty, a Tag of "Data Modified" becomes "Modified" and any
            ' other Tag becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If


    End Sub
    ''' <summary>
    ''' Each control is subscribed through its own change event, and Continue For stops at the first
    ''' matching type. ComboBoxEx uses SelectionChangeCommitted, so only selections the user commits
    ''' count. Controls of other types are not tracked. Calling this twice would attach every
    ''' handler twice.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        For Each Ctrl As System.Windows.Forms.Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf (Ctrl) Is System.Windows.Forms.CheckBox Then AddHandler DirectCast(Ctrl, System.Windows.Forms.CheckBox).CheckedChanged, AddressOf eDFormChanged : Continue For
            If TypeOf (Ctrl) Is System.Windows.Forms.RadioButton Then AddHandler DirectCast(Ctrl, System.Windows.Forms.RadioButton).CheckedChanged, AddressOf eDFormChanged : Continue For

            If TypeOf (Ctrl) Is System.Windows.Forms.TextBox Then AddHandler DirectCast(Ctrl, System.Windows.Forms.TextBox).TextChanged, AddressOf eDFormChanged : Continue For

            If TypeOf (Ctrl) Is DevComponents.Editors.DoubleInput Then AddHandler DirectCast(Ctrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged : Continue For

            If TypeOf (Ctrl) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then AddHandler DirectCast(Ctrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged : Continue For

        Next


    End Sub


    ''' <summary>
    ''' This makes the calculate button visible even if another tab is selected. The Results and
    ''' Saved tabs stay disabled until they are enabled again outside this handler.
    ''' </summary>
    Private Sub eDFormChanged(sender As System.Object, e As System.EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True

        Me.TextExtra = "*"

        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

    End Sub



End Class
