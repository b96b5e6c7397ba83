' Sets up and runs one calculation window. On load it fills the header fields from the shared
' project globals and the main form, and picks which tabs show and whether captions are icons or
' text from main-form settings. It also sets default unit and soil choices. Changing tabs shows
' the calculate button only on the input page. On closing, a "*" in TextExtra marks unsaved edits
' and triggers a confirmation prompt. Tag ends up holding a status string describing how the
' window closed.
Partial Public Class eDDGSetFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDDGSetFoundationSizingF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = "dradaRio - DG Set Foundation Sizing (" & dradaRioGlobals.dradaRioProjectName & ")"

        ' A "Tools ShortCut" launch hides the saved and retrieve tabs and shows the save-project
        ' button instead. Any other value does the reverse.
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
        ' The date is converted implicitly to a string, so the current culture decides its format.
        RevisionDateT.Text = System.DateTime.Today
        RevisionNoT.SelectedIndex = 0

        'Check last calculation saved
        eDProjectCalculationRetrieve()

        ' "Icon" blanks the captions and shows images, and "Text" uses each control's tooltip body
        ' as its caption. Any other value leaves the designer captions and images untouched.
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

            'Tab Load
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

            'Tab Load
        End If

        ' This fixed pattern shows saved revision dates the same way whatever the culture.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Both output tabs start disabled each time the form loads.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        'Initialise Design Wizard
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False

        End If

        ' Both markers are cleared here, before change tracking is wired up, so the closing
        ' handler starts from an empty state.
        Me.Tag = ""
        Me.TextExtra = ""

        'Changed Status Check
        eDFormChangedEvents()
        ' Check Unit Input

        EquipmenWeightUnitT.SelectedIndex = 0
        FoundationUnitT.SelectedIndex = 0
        MinFoudationDepthUnitT.SelectedIndex = 0
        NatureofsoilT.SelectedIndex = 9

        Me.Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click

        ' An Unchecked state turns tooltips on and any other state turns them off, the inverse of
        ' what the button shows.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click

        ' The help topic is the form's Name plus ".htm" inside the support file in the default
        ' project directory. Owner is resolved late-bound from sender.
        Help.ShowHelp(sender.owner, dradaRioGlobals.dradaRioDefaultProjectDir + "\dradaRio Support.chm",
                      HelpNavigator.Topic, Me.Name & ".htm")

    End Sub
    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' The Esc key character has the same value as Keys.Escape (27), so the plain comparison
        ' matches it.
        If AscW(e.KeyChar) = System.Windows.Forms.Keys.Escape Then
            ' The Esc key was pressed.
            Me.Close()
        End If

    End Sub
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        ' The calculate button is visible only on the input page. A page with any other name
        ' leaves its visibility as it was.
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

    Private Sub eDDGSetFoundationSizingF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A "*" in TextExtra means there are unsaved edits, so the user must confirm before the
        ' window closes.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question,
                        "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                        False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                ' Cancelling keeps the window open, and the Tag tells the caller the user chose to
                ' save first.
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If

        Else
            ' With no pending "*", a "Data Modified" Tag is reported as "Modified", and any other
            ' Tag value, including empty, becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If

    End Sub

End Class
