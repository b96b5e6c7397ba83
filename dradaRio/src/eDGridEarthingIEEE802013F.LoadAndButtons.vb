Partial Public Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "dradaRio Standard Buttons"
    Private Sub eDGridEarthingIEEE802013F_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Grid Earthing Sizing - IEEE 80:2013 (" + dradaRioProjectName + ")"

        'If the tool is called from the ShortCut Tab on dradaRio Main form then the tools info will not be sved as a project but will be used as a quick and dirty for calculation
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True

        End If
        eDTabControl.SelectedIndex = 0  'Force the form to open showing the input 'Tab'

        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        'Open settings file if one exists
        eDProjectCalculationRetrieve()

        ' ''Highlights the selected Tab Control items with icons or text depending on User Selection in dradaRio Options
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

        ' The format applies only when the column holds date values; text values are shown as
        ' stored.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Results and Saved stay disabled on opening, even where Saved was made visible above.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False

        End If

#Region "All Form Variables Go here"

        'Puts the distinct values from the database column into the respective combobox
        dradaRioLibraryTableClearFilter()  'Module Sub call to make sure that none ofthe tables have a filter constraint

        ' All lists must be filled before any SelectedIndex below is set, because an index into an
        ' empty list throws.
        dradaRioGetDistinctTableColumnData(GridConductorShapeT, dradaRioLibraryDataSet.Tables.Item("ES Earthing Data"), "Conductor Shape")
        dradaRioGetDistinctTableColumnData(SelectedConductorSizeT, dradaRioLibraryDataSet.Tables.Item("ES Earthing Data"), "Conductor Size")
        dradaRioGetDistinctTableColumnData(MTypeT, dradaRioLibraryDataSet.Tables.Item("ES IEEE80 Material Constants"), "Earthing Conductor Material")
        dradaRioGetDistinctTableColumnData(RiserMaterialT, dradaRioLibraryDataSet.Tables.Item("ES IEEE80 Material Constants"), "Earthing Conductor Material")
        dradaRioGetDistinctTableColumnData(RiserConductorShapeT, dradaRioLibraryDataSet.Tables.Item("ES Earthing Data"), "Conductor Shape")

        ' Index 8 is a position in the material list as filled above, so the table must yield at
        ' least nine distinct materials. A shorter list throws ArgumentOutOfRangeException.
        MTypeT.SelectedIndex = 8
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the handler is
        ' called directly to load the constants for the default material.
        MTypeT_SelectionChangeCommitted(sender, e)
        ' The heading is taken after the selection so it shows the default material.
        eDMaterialHG.ValuesPrimary.Heading = MTypeT.Text

        OIterationDistanceStartT.SelectedIndex = 0

        GridConductorShapeT.SelectedIndex = 0
        ' The shape handler runs before the size index is set, so index 0 applies to the size list
        ' as it stands after the handler.
        GridConductorShapeT_SelectionChangeCommitted(sender, e)
        SelectedConductorSizeT.SelectedIndex = 0

        OIterationDistanceStartT.SelectedIndex = 0
        SystemGroundingT.SelectedIndex = 0
        MTypeOfJointT.SelectedIndex = 0
        ' Index 2 needs at least three distinct shapes and index 4 needs at least five distinct
        ' materials in the lists filled above.
        RiserConductorShapeT.SelectedIndex = 2
        RiserMaterialT.SelectedIndex = 4
        WeightofoperatingpersonT.SelectedIndex = 0
        GroundRodSelectionT.SelectedIndex = 0
        ' This runs only after both riser selections are set, because setting them in code raised
        ' no committed event.
        RiserConductorT_SelectionChangeCommitted(sender, e)

        AdditionalGridConductorT.Value = 0.0


#End Region

        ' These are cleared only after every default above has been set.
        Me.Tag = ""
        Me.TextExtra = ""

        eDFormChangedEvents()

        MyBase.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As System.EventArgs) Handles eDSuperToolTipB.Click

        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The help topic is the form's Name plus ".htm", so renaming the form breaks the link to its
    ''' topic.
    ''' </summary>
    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        'This one called ContextSensitive help, the help file can be opened and the corresponding topic for the Name of the Form (MyBase.Name) is automatically displayed


        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, MyBase.Name + ".htm")

    End Sub

    ''' <summary>
    ''' KeyPress reaches the form only when KeyPreview is set or the form itself has focus.
    ''' </summary>
    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'Test if escape key pressed. If so close the form
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()

    End Sub
#End Region

#Region "Form Specific Code Lies here"

    ''' <summary>
    ''' Pages are matched by their Name strings, so renaming a page silently stops its branch from
    ''' running.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged

        'Check to see if the tab is 'Retrieve' tab or the 'Input' Tab and then make the calculation button invisible or visible
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then

            ResultB.Visible = False

        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True

        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Both radio buttons share this handler, so it fires twice per switch, once for each button.
    ''' If neither is checked, Enabled keeps its last value.
    ''' </summary>
    Private Sub AutoCondSizeB_CheckedChanged(sender As Object, e As EventArgs) Handles AutoCondSizeB.CheckedChanged, ManualCondSizeB.CheckedChanged

        If AutoCondSizeB.Checked = True Then
            SelectedConductorSizeT.Enabled = False
        End If
        If ManualCondSizeB.Checked = True Then
            SelectedConductorSizeT.Enabled = True
        End If

    End Sub
#End Region

End Class
