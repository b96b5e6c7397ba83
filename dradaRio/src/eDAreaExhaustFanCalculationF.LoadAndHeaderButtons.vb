' Sets up the exhaust fan calculation form when it loads, and handles its header buttons, the
' Escape key and the clear-filter buttons for its grids. The load handler reads settings from
' eDMainF to decide three things: which tabs and which save control show, whether tabs show icons
' or text, and whether tooltips are on. It then binds three grids to library tables and moves the
' air change grid into the eDDataPopUp window. The popup's filter, column menu and select buttons
' are wired here to handlers that act on that air change grid.
Imports ComponentFactory.Krypton.Toolkit
Imports eDGridViewFilterControl

Partial Public Class eDAreaExhaustFanCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Procedures"
    Private Sub eDAreaExhaustFanCalculationF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Exhaust Fan Calculation (" & dradaRioProjectName & ")"
        ' When the form is opened from the tools shortcut, only the save-project button shows.
        ' Otherwise the saved and retrieve tabs show and the save button is hidden.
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
        ' Runs after the project name, designer, revision date and revision number fields are
        ' filled.
        eDProjectCalculationRetrieve()

        ' Tab captions follow the main form's setting. "Icon" blanks each caption and loads an
        ' image by key from eDMainF's image list. "Text" copies each tab's tooltip body into its
        ' caption and clears the image. Any other value leaves the designer defaults.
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

        ' The results and saved tabs start disabled on every load.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If
        Me.Tag = ""
        Me.TextExtra = ""
        eDFormChangedEvents()
        dradaRioLibraryTableClearFilter()
        ' Both fan grids are set up from the same "Exhaust Fan Data" table.
        dradaRioDataGridViewSetup(Me.ExhaustFanDataGridT, dradaRioLibraryDataSet.Tables("Exhaust Fan Data"))
        dradaRioDataGridViewSetup(Me.ExhaustFanDataGridTT, dradaRioLibraryDataSet.Tables("Exhaust Fan Data"))
        dradaRioDataGridViewSetup(Me.AirChangeDataGridT, dradaRioLibraryDataSet.Tables("Air Changes"))
        ' The results grid makes its handle now: made later, when the results page first shows, it would
        ' reselect its first row and drop the fan that Calculate selected.
        Dim eDFanGridHandle As IntPtr = Me.ExhaustFanDataGridTT.Handle

        eDDataPopUp.Text = "dradaRio - Air Change Library"
        ' A control has one parent, so adding the air change grid here moves it off this form into
        ' the popup, where it is docked to fill below.
        eDDataPopUp.Controls.Add(Me.AirChangeDataGridT)
        eDDataPopUp.Size = New System.Drawing.Size(480, 400)
        eDDataPopUp.eDFilterB.Visible = True
        eDDataPopUp.eDColumnsB.Visible = True
        eDDataPopUp.eDSelectB.Visible = True
        eDDataPopUp.eDMaxB.Visible = False
        ' The lambda lets the parameterless eDFilterB_Click overload serve as a Click handler.
        AddHandler eDDataPopUp.eDFilterB.Click, Sub(s As Object, ev As System.EventArgs) eDFilterB_Click()
        AddHandler eDDataPopUp.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        AddHandler eDDataPopUp.eDSelectB.Click, AddressOf eDSelectB_Click

        Me.AirChangeDataGridT.Dock = DockStyle.Fill
        dradaRioAddColumnName(Me.AirChangeDataGridT, eDDataPopUp.eDColumnNameCM, "Air Changes")
        dradaRioAddColumnName(Me.ExhaustFanDataGridTT, eDExhaustFanDataTTCM, "Exhaust Fan Data")
        dradaRioAddColumnName(Me.ExhaustFanDataGridT, eDExhaustFanDataCM, "Exhaust Fan Data")
        Me.Focus()

    End Sub

#End Region

#Region "SuperClick"
    Private Sub eDSuperToolTipB_Click(sender As System.Object, e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are enabled when the button reads Unchecked at click time, and disabled
        ' otherwise.
        If Me.eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If
    End Sub

#End Region

#Region "Support Help"

    Private Sub eDSupportB_Click(sender As System.Object, e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project directory at the topic named after
        ' this form, for example "eDAreaExhaustFanCalculationF.htm". The late-bound sender.owner
        ' is used as the help parent.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

#End Region

#Region "KeyPress"
    Private Sub MyBase_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "Pop-up dataList"
    ''' <summary>
    ''' The clicked item's text must match a column name in the air change grid. A checked item
    ''' hides that column and an unchecked one shows it, using the check state the item has when the
    ''' event fires.
    ''' </summary>
    Private Sub eDItemChecked(ByVal Sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim SelectedItem As ToolStripMenuItem
        SelectedItem = e.ClickedItem
        If SelectedItem.Checked Then
            Me.AirChangeDataGridT.Columns(SelectedItem.Text).Visible = False
        Else
            Me.AirChangeDataGridT.Columns(SelectedItem.Text).Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clears both the grid's column filter and the table view's RowFilter, so every air change row
    ''' shows again.
    ''' </summary>
    Private Sub eDFilterB_Click()
        Me.AirChangeDataGridT.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Air Changes").DefaultView.RowFilter = String.Empty
    End Sub
#End Region

#Region "Filter Click"
    ''' <summary>
    ''' Does the same clearing for the exhaust fan grid on this form and its table's default view.
    ''' </summary>
    Private Sub eDFilterB_Click(sender As System.Object, e As System.EventArgs) Handles eDFilterB.Click
        Me.ExhaustFanDataGridT.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Exhaust Fan Data").DefaultView.RowFilter = String.Empty
    End Sub
#End Region

End Class
