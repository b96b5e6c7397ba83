' Sets up the battery sizing backup form when it loads, and handles its toolbar buttons, keys and
' tab switching. Load reads settings from the main form eDMainF: how the form was opened, the tab
' caption style and the tooltip switch. It fills the project fields before calling
' eDProjectCalculationRetrieve. The Results and Saved tabs start disabled, and ResultB is shown
' only while the Input tab is selected.
Imports dradaRio.dradaRioGlobals

Partial Public Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = "dradaRio - Battery Sizing Calculations For BackUp Application (" & dradaRioProjectName & ")"
        ' When the form is opened from the tools shortcut, the Saved and Retrieve tabs are hidden
        ' and eDSaveProject is shown. Any other AccessibleName gives the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0                                                       ' Force To Select The Input tab first
        ProjectNameT.Text = dradaRioProjectName                                      ' Loading Project Information
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' Tab captions follow the main form's setting. "Icon" blanks each caption and loads its
        ' image by key from eDTabImageList. "Text" copies each control's tooltip body into its
        ' caption and clears the image. Any other value leaves both as designed.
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

        ' Saved revision dates are shown as day/month/year.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
        ' The handler is attached here in Load, so BatteryDataGridT gets its row-number painter
        ' once per load of the form.
        AddHandler BatteryDataGridT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
        DeviceUnitT.SelectedIndex = 0
        DevicePhaseT.SelectedIndex = 0
        ' Tag and TextExtra are cleared before the change events are wired by eDFormChangedEvents.
        Me.Tag = ""
        Me.TextExtra = ""
        dradaRioLibraryTableClearFilter()
        eDFormChangedEvents()
        Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub
    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help topic is the form's Name plus ".htm", looked up in the support file under
        ' dradaRioDefaultProjectDir.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Name & ".htm")
    End Sub
    Private Sub MyBase_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape, so pressing it closes the form.
        If e.KeyChar = Chr(27) Then Close()
    End Sub
    ''' <summary>
    ''' Only the Input tab shows ResultB. The Retrieve, Results and Saved tabs hide it, and any
    ''' other page name leaves its visibility unchanged.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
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
End Class
