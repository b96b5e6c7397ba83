' Prepares a form for distribution network calculations when it loads, and handles two of its
' other events. The load handler sets which tabs are visible, whether tabs show icons or captions,
' and whether tooltips are on, all from controls on the main form. It then fills the project
' header fields and resets the element counters. It also places a fixed source shape on the
' diagram, adds a matching root node to the tree, and runs the source calculation. A popup column
' menu toggles the visibility of grid columns, and the support button opens a help topic.
Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDShortCircuitCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        SuspendLayout()

        Me.Text = "dradaRio - Distribution Network Calculations (" & dradaRioGlobals.dradaRioProjectName & ")"

        ' Only the exact value "Tools ShortCut" hides the Saved and Retrieve tabs and shows the
        ' save button; any other value takes the reverse setup.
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
        ' The date is converted implicitly to text, so its format follows the current culture.
        RevisionDateT.Text = System.DateTime.Today
        RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' Only "Icon" and "Text" are handled; any other value leaves the captions and images as
        ' the designer set them. Icons are looked up in the main form's image list by key, and
        ' captions are copied from each control's tooltip body.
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

        ' Revision dates in the saved grid always display as day/month/year, whatever the culture.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' Both values are cleared to empty strings at the start of each load.
        Tag = ""
        TextExtra = ""

        eDFormChangedEvents()

        'Format the library database file;
        dradaRioGlobals.dradaRioLibraryTableClearFilter()

        BasekVT.SelectedIndex = 1
        SourceTypeT.SelectedIndex = 0
        UnitT.SelectedIndex = 0
        SourceTypeTT.SelectedIndex = 1


        ' Each element counter restarts at 1 every time the form loads.
        eDCableMVCount = 1
        eDCableLVCount = 1
        eDOHCCount = 1
        eDBusbarCount = 1
        eDTRCount = 1
        eDCableEHVCount = 1

        ' The Model defines the structure and behaviour of the data which can be shared between different views.
        eDModel = eDSLDDrg.Model

        ' The ScrollableControl AutoScroll property assists in the arrangement of Shapes on the diagram.
        eDSLDDrg.AutoScrollMargin = New System.Drawing.Size(100, 100)

        eDElementShape = New Crainiate.Diagramming.Shape

        ' Set the Shape properties so it fills the View.
        eDElementShape.Size = New SizeF(30, 50)
        ' For example, with a drawing 500 wide and a shape 30 wide, x = 500 - 67 - 15 = 418 and y
        ' = 20, which places the source near the top right.
        eDElementShape.Location = New PointF(eDSLDDrg.Width - 67 - eDElementShape.Width \ 2, 20)
        eDElementShape.AllowMove = False

        ' Lock the size of the Shape.
        eDElementShape.MaximumSize = eDElementShape.Size
        ' Setting the minimum and maximum size to the same 30 by 50 keeps the shape from being
        ' resized.
        eDElementShape.MinimumSize = eDElementShape.Size

        ' Add an Image using the image collection in the Solid base class.
        eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Grid Power.ico"))
        eDElementShape.Image.Location = New PointF(0, 5)
        eDElementShape.Tooltip = "Source"

        ' Add a Label.
        Dim sourceLabel As New Crainiate.Diagramming.Label
        sourceLabel.Text = "Source"
        sourceLabel.Offset = New PointF(10, 10)
        ' The label is attached to the shape, so it is drawn at an offset of 10,10 from it.
        sourceLabel.SetParent(eDElementShape)
        sourceLabel.Size = New SizeF(50, 50)
        sourceLabel.Wrap = True
        sourceLabel.Visible = True
        sourceLabel.Opacity = 100

        ' Add the Shape to the Model.
        eDModel.Shapes.Add("Source", eDElementShape)


        ' Add TreeColumn Element
        eDSLDTree.Model = eDTreeModel

        ' Add a Root Node = SOURCE
        eDCurrentElement = New eDElements("Source", SourceTypeT.Text, "Source", Nothing, SourceRatedVoltageT.Value, (0), 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing)

        ' The source element, built from the selected source type and rated voltage with its
        ' numeric fields at zero, becomes the only root of the tree model.
        eDTreeModel.Nodes.Add(eDCurrentElement)
        eDSLDTree.SelectAllNodes()

        ' The quantity list offers whole numbers from 1 to 25 inclusive.
        For qty As Integer = 1 To 25
            PCQtyT.Items.Add(qty)
        Next


        ' The popup cannot be made narrower than its current width or shorter than the add/change
        ' panel.
        eDPopUpForm.MinimumSize = New Size(eDPopUpForm.Width, eDKPAddChange.Height)
        eDPopUpForm.eDColumnsB.Visible = True
        eDPopUpForm.eDMaxB.Visible = False

        AddHandler eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked


        ' This runs only after the source shape and the root element exist.
        eDCalculate_Source_SC_Level()

        eDFillTableListView()

        AddHandler SourceDG.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo

        ResumeLayout()

    End Sub

    ''' <summary>
    ''' The column is found by the menu item's text, so each item's text must match a column name in
    ''' the grid. A clicked item that is not a ToolStripMenuItem makes the cast throw.
    ''' </summary>
    Private Sub eDItemChecked(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim ClickMenu As ToolStripMenuItem = CType(e.ClickedItem, ToolStripMenuItem)

        ' A checked item hides its column and an unchecked item shows it.
        If ClickMenu.Checked = True Then
            eDDataGridT.Columns(ClickMenu.Text).Visible = False
        Else
            eDDataGridT.Columns(ClickMenu.Text).Visible = True
        End If
    End Sub


    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project folder at the topic named after this
        ' form, for example "eDShortCircuitCalculationF.htm".
        System.Windows.Forms.Help.ShowHelp(sender.owner, dradaRioGlobals.dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

End Class
