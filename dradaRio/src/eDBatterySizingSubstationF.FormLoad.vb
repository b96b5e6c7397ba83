' Sets up the battery sizing form each time it loads and lets the user switch its tooltips on or
' off. The load handler takes the title, project name, user, display mode and tooltip setting from
' the main form, fills the revision defaults, then calls eDProjectCalculationRetrieve. It also
' sets how the tabs are labelled and disables the results, saved and graph tabs. The toggle
' button's click handler then overrides the main form's tooltip setting for this form only.
Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip

    Private Sub eDBatterySizingSubstationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Battery Sizing-Substation (" + dradaRioProjectName + ")"

        ' When the main form's AccessibleName is "Tools ShortCut", the saved and retrieve tabs are
        ' hidden and a direct save button is shown; any other value gives the reverse.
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
        eDProjectCalculationRetrieve()
        ' "Icon" mode blanks each caption and loads an image by key from the main form's image
        ' list, while "Text" mode uses each tooltip body as the caption and drops the image. Any
        ' other value leaves the designer's captions and images unchanged.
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

        ' These tabs start disabled on every load.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        GraphTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        Me.Tag = ""
        Me.TextExtra = ""
        BLFromT.Value = 0
        dradaRioLibraryTableClearFilter()
        eDFormChangedEvents()
        EndofCellVoltT.SelectedIndex = 1
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' An Unchecked state enables the tooltip, and any other check state disables it.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
End Class
