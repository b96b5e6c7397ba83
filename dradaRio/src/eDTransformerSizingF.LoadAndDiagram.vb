' Sets up the transformer sizing form when it loads, then builds a fresh one-node diagram that the
' New button can rebuild at any time. The Load handler sets tab visibility and captions, default
' project fields, tooltips and grid row numbering, and clears the modified markers.
' eDCreateNewDiagram resets the tree view to a single Transformer node with its label, and rebinds
' both grids to empty tables copied from the project dataset's schema. Me.Tag and Me.TextExtra
' hold the modified state that the closing handler reads to decide whether to ask before closing.
' The remaining handlers show the calculate button only on the input page and enable the starter
' type only for motorised loads.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator

Partial Public Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The Load handler ends by calling eDCreateNewDiagram, which uses this tree view, so it must
    ''' be assigned before the form loads.
    ''' </summary>
    Public WithEvents eDCTV As eDControlTreeView.CTreeView

#Region "Events"
    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'suspend layout
        Me.SuspendLayout()

        Me.Text = "dradaRio - Distribution Network Calculations (" + dradaRioProjectName + ")"

        'Form appearence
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
        RevisionDateT.Text = CStr(Date.Today)
        RevisionNoT.SelectedIndex = 0

        'retrieve previous projects
        eDProjectCalculationRetrieve()

        'correct tabs
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            ResultsTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            'icons
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            'text
            InputTabT.Text = InputTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            'icons
            InputTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If

        'format revision date
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        'make results and saved pages initially disabled
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        'tooltips
        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False

        'dgv row header numbers
        AddHandler eDFeederDGV.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
        AddHandler eDPanelDGV.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo

        'reset modified state
        Me.Tag = ""
        Me.TextExtra = ""

        eDFormChangedEvents()

        'clear filter
        dradaRioLibraryTableClearFilter()

        'resume layout
        Me.ResumeLayout()

        ' Runs after ResumeLayout, so the diagram is built on a form whose layout is already
        ' settled.
        eDCreateNewDiagram()
    End Sub

    Private Sub eDCreateNewDiagram()
        ' Refills the name list with 100 names, "Panel1" through "Panel100".
        eDPanelNames.Clear()
        For eDI As Integer = 1 To 100 : eDPanelNames.Add("Panel" + CStr(eDI)) : Next

        UnitT.SelectedIndex = 0
        LoadTypeT.SelectedIndex = 0
        StarterTypeT.SelectedIndex = 0

        eDCTV.Nodes.Clear()
        ' The controls are copied to an array first, because disposing them while looping over the
        ' live collection would change it mid-loop.
        Dim eDOldControls(eDCTV.Controls.Count - 1) As Control
        eDCTV.Controls.CopyTo(eDOldControls, 0)
        eDCTV.Controls.Clear()
        For Each eDOldControl As Control In eDOldControls
            ' Only labels are disposed; other child controls are just removed by the Clear above.
            If TypeOf eDOldControl Is Label Then eDOldControl.Dispose()
        Next
        ' The root node pairs the name "Transformer" with a device panel; eDPanelT takes that
        ' panel as its control.
        eDCTV.Nodes.Add(New eDControlTreeView.CTreeNode("Transformer", New eDDevicePanel("Transformer")))
        eDPanelT = eDCTV.Nodes(0).Control
        eDPanelT.eDPB.Image = eDImageList.Images(3)
        ' The label sits 55 pixels right of the panel; for a panel whose Left is 10, the label's
        ' Left becomes 65 at the same Top.
        eDLabelCreate("Transformer", eDPanelT.Left, eDPanelT.Top)

        eDPanelDataTable = New DataTable
        ' Copy brings over both the schema and any rows, and the Rows.Clear that follows leaves an
        ' empty table with the same columns.
        eDPanelDataTable = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Copy()
        eDPanelDataTable.Rows.Clear()
        eDFeederDataTable = New DataTable
        eDFeederDataTable = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Copy()
        eDFeederDataTable.Rows.Clear()
        ' The table starts with a single row, the transformer itself, whose parent is "Source" and
        ' whose DF comes from eDTRDF.
        eDDataRow = eDPanelDataTable.Rows.Add()
        eDDataRow("Panel Name") = "Transformer"
        eDDataRow("Panel Parent Name") = "Source"
        eDDataRow("DF") = eDTRDF.Value
        eDFeederDGV.DataSource = eDFeederDataTable
        eDPanelDGV.DataSource = eDPanelDataTable

        eDCTV.Nodes(0).IsSelected = True
        eDCTV.ExpandAll()
        eDCTV.Focus()
    End Sub

    Private Sub eDLabelCreate(ByVal eDText As String, ByVal eDLeft As Integer, ByVal eDTop As Integer)
        eDPanelLabelT = New Label
        eDPanelLabelT.Name = eDText
        eDPanelLabelT.Text = eDText
        eDPanelLabelT.BackColor = Color.Transparent
        eDPanelLabelT.ForeColor = Color.Maroon
        eDPanelLabelT.AutoSize = False
        ' With AutoSize off, the label keeps a fixed 75 by 50 size whatever the length of its
        ' text.
        eDPanelLabelT.Size = New Size(75, 50)
        eDPanelLabelT.Visible = True
        eDPanelLabelT.Location = New System.Drawing.Point(eDLeft + 55, eDTop)
        eDPanelLabelT.Visible = True
        eDCTV.Controls.Add(eDPanelLabelT)
    End Sub

    'Layout
    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help topic is the form name plus ".htm", e.g. "eDTransformerSizingF.htm", inside
        ' dradaRio Support.chm in the default project folder.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    'TabControl
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is visible only on the input page and hidden on every other page.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' "*" in TextExtra marks unsaved changes; answering Yes lets the close go ahead, and any
        ' other answer cancels it.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' When nothing is unsaved, a "Data Modified" tag becomes "Modified" and every other
            ' tag becomes "Not Modified".
            If Me.Tag = "Data Modified" Then Me.Tag = "Modified" Else Me.Tag = "Not Modified"
        End If
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            ' Escape goes through Close, so the unsaved-changes prompt in FormClosing still
            ' applies.
            Case Chr(Keys.Escape) : Me.Close()
        End Select
    End Sub

    Private Sub eDNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDNew.Click
        'New button
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Create New Diagram?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.No Then Exit Sub
        eDCreateNewDiagram()
    End Sub

    Private Sub LoadTypeT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTypeT.SelectedIndexChanged
        ' The comparison is exact and case-sensitive, so only the text "MOTORISED" enables the
        ' starter type.
        If LoadTypeT.Text = "MOTORISED" Then
            StarterTypeT.Enabled = True
        Else
            StarterTypeT.Enabled = False
        End If
    End Sub
#End Region

End Class
