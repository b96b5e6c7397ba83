' Sets up the harmonics K-factor form when it opens and toggles its tooltips from a toolbar
' button. The load handler reads shared state from eDMainF and dradaRioGlobals to pick which tabs
' appear, how their captions look and whether tooltips start enabled. It then fills the project
' header fields, calls eDProjectCalculationRetrieve and wires change tracking. Last, it sets
' default choices and seeds the harmonic input grid before attaching its edit handler.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports eDCylindricalPackages

Partial Public Class eDHarmonicsKFactorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDHarmonicsKFactorF_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Factor K (" & dradaRioGlobals.dradaRioProjectName & ")"
        '' if tools menu is used
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            '' input
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            '' retrieve
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0

        '' Update project name
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        '' Designed by
        DesignByT.Text = eDMainF.eDSBUser.Text
        '' Revision date
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        ' Called only after the project name, designer and revision fields have been filled.
        eDProjectCalculationRetrieve()

        '' ToolBar ICONS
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

        ' The results and saved tabs start disabled.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        '' superTooltip control
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        Me.Tag = ""
        Me.TextExtra = ""
        '' update form changed events that will trigger the changed status
        eDFormChangedEvents()

        SampleDataB.Enabled = ButtonEnabled.[True]

        KFactorRB.Checked = True
        EddyQ.SelectedIndex = 1

        ' Seeds row 0 as the fundamental, with harmonic order 1 and magnitude 1.0, and makes it
        ' read-only so it cannot be edited.
        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(0).Cells("HOrderGD").Value = 1
        IThDDataGridInput.Rows(0).Cells("HMagnitudeGD").Value = 1.0#
        IThDDataGridInput.Rows(0).ReadOnly = True

        ' The handler is attached after the seed row is written, so those initial values do not
        ' raise it through this subscription.
        AddHandler IThDDataGridInput.CellValueChanged, New System.Windows.Forms.DataGridViewCellEventHandler(AddressOf IThDDataGridInput_CellValueChanged)

        Me.Focus()
    End Sub

    '' super tooltip control button
    Private Sub eDSuperToolTipB_Click(sender As Object, e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are enabled when the button reads Unchecked at click time, and disabled
        ' otherwise.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

End Class
