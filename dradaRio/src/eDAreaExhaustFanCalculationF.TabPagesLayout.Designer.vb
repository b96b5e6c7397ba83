Partial Class eDAreaExhaustFanCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the area exhaust fan form: room dimension and air changes, room heat load and the
    'exhaust fan library on the input page; results by air changes and by heat load with the
    'selected fan on the results page; save and retrieve pages; the air change library grid that
    'the form moves into its pop-up. Written from the fields and the code that reads them.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDAreaExhaustFanCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutdoorTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.HeatLoadT = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RoomTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AirFlowRequiredM3HRACTT = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NosFanRequiredRACTT = New DevComponents.Editors.DoubleInput()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RoomLengthT = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AreaVolumeTT = New DevComponents.Editors.DoubleInput()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BTUPerHourHLTT = New DevComponents.Editors.DoubleInput()
        Me.AirFlowRequiredCFMHLTT = New DevComponents.Editors.DoubleInput()
        Me.DeltaTDegreeHLFTT = New DevComponents.Editors.DoubleInput()
        Me.AirFlowRequiredM3HLTT = New DevComponents.Editors.DoubleInput()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NosFanRequiredHLTT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RoomHeightT = New DevComponents.Editors.DoubleInput()
        Me.NoOfAirChangeRequiredT = New DevComponents.Editors.DoubleInput()
        Me.RoomWidthT = New DevComponents.Editors.DoubleInput()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.RoomHeatLoadCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.FanSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SelectExhaustFanG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.RoomDimentionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.CloseB = New DevComponents.DotNetBar.ButtonItem()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ExhaustFanDataGridTT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.ExhaustFanDataGridT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.AirChangeDataGridT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.eDFilterB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDExhaustFanDataCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDExhaustFanDataTTCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDAirChangeCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirChangeAreaT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeltaTDegreeHLCTT = New DevComponents.Editors.DoubleInput()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabHighProfile
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(720, 580)
        Me.eDTabControl.TabIndex = 601
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "E6BA40081BB831D18FAC69A09EF67583"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(560, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"

        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.OutputG)
        Me.ResultsTabT.Controls.Add(Me.FanSelectionG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(560, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"

        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(560, 560)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"

        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(560, 560)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"

        '
        'InputsG
        '
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Panel.Controls.Add(Me.RoomDimentionG)
        Me.InputsG.Panel.Controls.Add(Me.RoomHeatLoadCalculationG)
        Me.InputsG.Panel.Controls.Add(Me.SelectExhaustFanG)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 744
        Me.InputsG.ValuesPrimary.Heading = "Input Parameters"
        Me.InputsG.ValuesPrimary.Image = Nothing

        '
        'RoomDimentionG
        '
        Me.RoomDimentionG.HeaderVisibleSecondary = False
        Me.RoomDimentionG.Location = New System.Drawing.Point(5, 5)
        Me.RoomDimentionG.Size = New System.Drawing.Size(540, 175)
        Me.RoomDimentionG.Name = "RoomDimentionG"
        Me.RoomDimentionG.Panel.Controls.Add(Me.Label5)
        Me.RoomDimentionG.Panel.Controls.Add(Me.RoomLengthT)
        Me.RoomDimentionG.Panel.Controls.Add(Me.Label15)
        Me.RoomDimentionG.Panel.Controls.Add(Me.RoomWidthT)
        Me.RoomDimentionG.Panel.Controls.Add(Me.Label10)
        Me.RoomDimentionG.Panel.Controls.Add(Me.RoomHeightT)
        Me.RoomDimentionG.Panel.Controls.Add(Me.Label4)
        Me.RoomDimentionG.Panel.Controls.Add(Me.NoOfAirChangeRequiredT)
        Me.RoomDimentionG.Panel.Controls.Add(Me.Label20)
        Me.RoomDimentionG.Panel.Controls.Add(Me.AirChangeAreaT)
        Me.RoomDimentionG.Panel.Controls.Add(Me.AirChangeDataGridT)
        Me.RoomDimentionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RoomDimentionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomDimentionG.TabIndex = 745
        Me.RoomDimentionG.ValuesPrimary.Heading = "Room Dimension And Air Changes"
        Me.RoomDimentionG.ValuesPrimary.Image = Nothing
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 20)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 701
        Me.Label5.Values.Text = "Room Length (m)"
        '
        'RoomLengthT
        '
        Me.RoomLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoomLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoomLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RoomLengthT.DisplayFormat = "#####0.##"
        Me.RoomLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RoomLengthT, True)
        Me.RoomLengthT.Location = New System.Drawing.Point(240, 8)
        Me.RoomLengthT.Name = "RoomLengthT"
        Me.RoomLengthT.Size = New System.Drawing.Size(100, 22)
        Me.RoomLengthT.TabIndex = 702
        Me.RoomLengthT.MinValue = 0.1R
        Me.RoomLengthT.MaxValue = 10000R
        Me.RoomLengthT.Value = 10R
        Me.RoomLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RoomLengthT.WatermarkText = "Room Length (m)"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 20)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 703
        Me.Label15.Values.Text = "Room Width (m)"
        '
        'RoomWidthT
        '
        Me.RoomWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoomWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoomWidthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RoomWidthT.DisplayFormat = "#####0.##"
        Me.RoomWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomWidthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RoomWidthT, True)
        Me.RoomWidthT.Location = New System.Drawing.Point(240, 36)
        Me.RoomWidthT.Name = "RoomWidthT"
        Me.RoomWidthT.Size = New System.Drawing.Size(100, 22)
        Me.RoomWidthT.TabIndex = 704
        Me.RoomWidthT.MinValue = 0.1R
        Me.RoomWidthT.MaxValue = 10000R
        Me.RoomWidthT.Value = 8R
        Me.RoomWidthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RoomWidthT.WatermarkText = "Room Width (m)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 20)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 705
        Me.Label10.Values.Text = "Room Height (m)"
        '
        'RoomHeightT
        '
        Me.RoomHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoomHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoomHeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RoomHeightT.DisplayFormat = "#####0.##"
        Me.RoomHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomHeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RoomHeightT, True)
        Me.RoomHeightT.Location = New System.Drawing.Point(240, 64)
        Me.RoomHeightT.Name = "RoomHeightT"
        Me.RoomHeightT.Size = New System.Drawing.Size(100, 22)
        Me.RoomHeightT.TabIndex = 706
        Me.RoomHeightT.MinValue = 0.1R
        Me.RoomHeightT.MaxValue = 1000R
        Me.RoomHeightT.Value = 4R
        Me.RoomHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RoomHeightT.WatermarkText = "Room Height (m)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 20)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 707
        Me.Label4.Values.Text = "Air Changes Required"
        '
        'NoOfAirChangeRequiredT
        '
        Me.NoOfAirChangeRequiredT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfAirChangeRequiredT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfAirChangeRequiredT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfAirChangeRequiredT.DisplayFormat = "#####0.##"
        Me.NoOfAirChangeRequiredT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfAirChangeRequiredT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoOfAirChangeRequiredT, True)
        Me.NoOfAirChangeRequiredT.Location = New System.Drawing.Point(240, 92)
        Me.NoOfAirChangeRequiredT.Name = "NoOfAirChangeRequiredT"
        Me.NoOfAirChangeRequiredT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfAirChangeRequiredT.TabIndex = 708
        Me.NoOfAirChangeRequiredT.MinValue = 0.1R
        Me.NoOfAirChangeRequiredT.MaxValue = 1000R
        Me.NoOfAirChangeRequiredT.Value = 10R
        Me.NoOfAirChangeRequiredT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoOfAirChangeRequiredT.WatermarkText = "Air Changes Required"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(345, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 20)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 709
        Me.Label20.Values.Text = "/ hour"
        '
        'AirChangeAreaT
        '
        Me.AirChangeAreaT.Location = New System.Drawing.Point(240, 120)
        Me.AirChangeAreaT.Name = "AirChangeAreaT"
        Me.AirChangeAreaT.Size = New System.Drawing.Size(280, 20)
        Me.AirChangeAreaT.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.AirChangeAreaT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirChangeAreaT.TabIndex = 710
        Me.AirChangeAreaT.Values.Text = ""

        Me.NoOfAirChangeRequiredT.ButtonCustom.Visible = True
        '
        'RoomHeatLoadCalculationG
        '
        Me.RoomHeatLoadCalculationG.HeaderVisibleSecondary = False
        Me.RoomHeatLoadCalculationG.Location = New System.Drawing.Point(5, 185)
        Me.RoomHeatLoadCalculationG.Size = New System.Drawing.Size(540, 120)
        Me.RoomHeatLoadCalculationG.Name = "RoomHeatLoadCalculationG"
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label8)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.HeatLoadT)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label13)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label1)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.RoomTemperatureT)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label11)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label2)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.OutdoorTemperatureT)
        Me.RoomHeatLoadCalculationG.Panel.Controls.Add(Me.Label7)
        Me.RoomHeatLoadCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RoomHeatLoadCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomHeatLoadCalculationG.TabIndex = 746
        Me.RoomHeatLoadCalculationG.ValuesPrimary.Heading = "Room Heat Load"
        Me.RoomHeatLoadCalculationG.ValuesPrimary.Image = Nothing
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 20)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 711
        Me.Label8.Values.Text = "Heat Load"
        '
        'HeatLoadT
        '
        Me.HeatLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HeatLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HeatLoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HeatLoadT.DisplayFormat = "#####0.##"
        Me.HeatLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatLoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.HeatLoadT, True)
        Me.HeatLoadT.Location = New System.Drawing.Point(240, 8)
        Me.HeatLoadT.Name = "HeatLoadT"
        Me.HeatLoadT.Size = New System.Drawing.Size(100, 22)
        Me.HeatLoadT.TabIndex = 712
        Me.HeatLoadT.MinValue = 0R
        Me.HeatLoadT.MaxValue = 100000R
        Me.HeatLoadT.Value = 5R
        Me.HeatLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HeatLoadT.WatermarkText = "Heat Load"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(345, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 713
        Me.Label13.Values.Text = "kW"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 20)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 714
        Me.Label1.Values.Text = "Room Temperature"
        '
        'RoomTemperatureT
        '
        Me.RoomTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoomTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoomTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RoomTemperatureT.DisplayFormat = "#####0.##"
        Me.RoomTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RoomTemperatureT, True)
        Me.RoomTemperatureT.Location = New System.Drawing.Point(240, 36)
        Me.RoomTemperatureT.Name = "RoomTemperatureT"
        Me.RoomTemperatureT.Size = New System.Drawing.Size(100, 22)
        Me.RoomTemperatureT.TabIndex = 715
        Me.RoomTemperatureT.MinValue = -50R
        Me.RoomTemperatureT.MaxValue = 100R
        Me.RoomTemperatureT.Value = 40R
        Me.RoomTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RoomTemperatureT.WatermarkText = "Room Temperature"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(345, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 20)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 716
        Me.Label11.Values.Text = "°C"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 717
        Me.Label2.Values.Text = "Outdoor Temperature"
        '
        'OutdoorTemperatureT
        '
        Me.OutdoorTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OutdoorTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OutdoorTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OutdoorTemperatureT.DisplayFormat = "#####0.##"
        Me.OutdoorTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OutdoorTemperatureT, True)
        Me.OutdoorTemperatureT.Location = New System.Drawing.Point(240, 64)
        Me.OutdoorTemperatureT.Name = "OutdoorTemperatureT"
        Me.OutdoorTemperatureT.Size = New System.Drawing.Size(100, 22)
        Me.OutdoorTemperatureT.TabIndex = 718
        Me.OutdoorTemperatureT.MinValue = -50R
        Me.OutdoorTemperatureT.MaxValue = 100R
        Me.OutdoorTemperatureT.Value = 35R
        Me.OutdoorTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OutdoorTemperatureT.WatermarkText = "Outdoor Temperature"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(345, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 20)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 719
        Me.Label7.Values.Text = "°C"

        '
        'SelectExhaustFanG
        '
        Me.SelectExhaustFanG.HeaderVisibleSecondary = False
        Me.SelectExhaustFanG.Location = New System.Drawing.Point(5, 310)
        Me.SelectExhaustFanG.Size = New System.Drawing.Size(540, 215)
        Me.SelectExhaustFanG.Name = "SelectExhaustFanG"
        Me.SelectExhaustFanG.Panel.Controls.Add(Me.ExhaustFanDataGridT)
        Me.SelectExhaustFanG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectExhaustFanG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectExhaustFanG.TabIndex = 747
        Me.SelectExhaustFanG.ValuesPrimary.Heading = "Exhaust Fan Library"
        Me.SelectExhaustFanG.ValuesPrimary.Image = Nothing
        Me.SelectExhaustFanG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDFilterB})

        '
        'eDFilterB
        '
        Me.eDFilterB.Text = "Clear Filter"
        Me.eDFilterB.ToolTipBody = "Clear Filter"
        Me.eDFilterB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDFilterB.ToolTipTitle = "dradaRio"
        '
        'ExhaustFanDataGridT
        '
        Me.ExhaustFanDataGridT.AllowUserToAddRows = False
        Me.ExhaustFanDataGridT.AllowUserToDeleteRows = False
        Me.ExhaustFanDataGridT.ContextMenuStrip = Me.eDExhaustFanDataCM
        Me.ExhaustFanDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExhaustFanDataGridT.Name = "ExhaustFanDataGridT"
        Me.ExhaustFanDataGridT.ReadOnly = True
        Me.ExhaustFanDataGridT.RowHeadersWidth = 20
        Me.ExhaustFanDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExhaustFanDataGridT.MultiSelect = False
        Me.ExhaustFanDataGridT.TabIndex = 748
        '
        'eDExhaustFanDataCM
        '
        Me.eDExhaustFanDataCM.Name = "eDExhaustFanDataCM"

        '
        'OutputG
        '
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(5, 5)
        Me.OutputG.Size = New System.Drawing.Size(580, 265)
        Me.OutputG.Name = "OutputG"
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.OutputG.Panel.Controls.Add(Me.Label21)
        Me.OutputG.Panel.Controls.Add(Me.AreaVolumeTT)
        Me.OutputG.Panel.Controls.Add(Me.Label23)
        Me.OutputG.Panel.Controls.Add(Me.Label24)
        Me.OutputG.Panel.Controls.Add(Me.AirFlowRequiredM3HRACTT)
        Me.OutputG.Panel.Controls.Add(Me.Label25)
        Me.OutputG.Panel.Controls.Add(Me.Label6)
        Me.OutputG.Panel.Controls.Add(Me.Label28)
        Me.OutputG.Panel.Controls.Add(Me.BTUPerHourHLTT)
        Me.OutputG.Panel.Controls.Add(Me.Label40)
        Me.OutputG.Panel.Controls.Add(Me.Label41)
        Me.OutputG.Panel.Controls.Add(Me.DeltaTDegreeHLFTT)
        Me.OutputG.Panel.Controls.Add(Me.Label42)
        Me.OutputG.Panel.Controls.Add(Me.Label43)
        Me.OutputG.Panel.Controls.Add(Me.AirFlowRequiredCFMHLTT)
        Me.OutputG.Panel.Controls.Add(Me.Label44)
        Me.OutputG.Panel.Controls.Add(Me.Label27)
        Me.OutputG.Panel.Controls.Add(Me.NosFanRequiredRACTT)
        Me.OutputG.Panel.Controls.Add(Me.DeltaTDegreeHLCTT)
        Me.OutputG.Panel.Controls.Add(Me.Label19)
        Me.OutputG.Panel.Controls.Add(Me.AirFlowRequiredM3HLTT)
        Me.OutputG.Panel.Controls.Add(Me.Label3)
        Me.OutputG.Panel.Controls.Add(Me.NosFanRequiredHLTT)
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.TabIndex = 749
        Me.OutputG.ValuesPrimary.Heading = "Results"
        Me.OutputG.ValuesPrimary.Image = Nothing
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 8)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(300, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 720
        Me.KryptonLabel1.Values.Text = "By Air Changes"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(220, 20)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 721
        Me.Label21.Values.Text = "Area Volume"
        '
        'AreaVolumeTT
        '
        Me.AreaVolumeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AreaVolumeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaVolumeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AreaVolumeTT.DisplayFormat = "#####0.##"
        Me.AreaVolumeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaVolumeTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AreaVolumeTT, True)
        Me.AreaVolumeTT.Location = New System.Drawing.Point(240, 36)
        Me.AreaVolumeTT.Name = "AreaVolumeTT"
        Me.AreaVolumeTT.Size = New System.Drawing.Size(100, 22)
        Me.AreaVolumeTT.TabIndex = 722
        Me.AreaVolumeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AreaVolumeTT.WatermarkText = "Area Volume"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(345, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 20)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 723
        Me.Label23.Values.Text = "m³"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(220, 20)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 724
        Me.Label24.Values.Text = "Air Flow Required"
        '
        'AirFlowRequiredM3HRACTT
        '
        Me.AirFlowRequiredM3HRACTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AirFlowRequiredM3HRACTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AirFlowRequiredM3HRACTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AirFlowRequiredM3HRACTT.DisplayFormat = "#####0.##"
        Me.AirFlowRequiredM3HRACTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirFlowRequiredM3HRACTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AirFlowRequiredM3HRACTT, True)
        Me.AirFlowRequiredM3HRACTT.Location = New System.Drawing.Point(240, 64)
        Me.AirFlowRequiredM3HRACTT.Name = "AirFlowRequiredM3HRACTT"
        Me.AirFlowRequiredM3HRACTT.Size = New System.Drawing.Size(100, 22)
        Me.AirFlowRequiredM3HRACTT.TabIndex = 725
        Me.AirFlowRequiredM3HRACTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirFlowRequiredM3HRACTT.WatermarkText = "Air Flow Required"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(345, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 20)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 726
        Me.Label25.Values.Text = "m³/h"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 20)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 727
        Me.Label6.Values.Text = "By Room Heat Load"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(220, 20)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 728
        Me.Label28.Values.Text = "Heat Load"
        '
        'BTUPerHourHLTT
        '
        Me.BTUPerHourHLTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BTUPerHourHLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BTUPerHourHLTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BTUPerHourHLTT.DisplayFormat = "#####0.##"
        Me.BTUPerHourHLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTUPerHourHLTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BTUPerHourHLTT, True)
        Me.BTUPerHourHLTT.Location = New System.Drawing.Point(240, 120)
        Me.BTUPerHourHLTT.Name = "BTUPerHourHLTT"
        Me.BTUPerHourHLTT.Size = New System.Drawing.Size(100, 22)
        Me.BTUPerHourHLTT.TabIndex = 729
        Me.BTUPerHourHLTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BTUPerHourHLTT.WatermarkText = "Heat Load"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(345, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 20)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 730
        Me.Label40.Values.Text = "BTU/h"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 148)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(220, 20)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 731
        Me.Label41.Values.Text = "Temperature Difference"
        '
        'DeltaTDegreeHLFTT
        '
        Me.DeltaTDegreeHLFTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeltaTDegreeHLFTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeltaTDegreeHLFTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeltaTDegreeHLFTT.DisplayFormat = "#####0.##"
        Me.DeltaTDegreeHLFTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeltaTDegreeHLFTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DeltaTDegreeHLFTT, True)
        Me.DeltaTDegreeHLFTT.Location = New System.Drawing.Point(240, 148)
        Me.DeltaTDegreeHLFTT.Name = "DeltaTDegreeHLFTT"
        Me.DeltaTDegreeHLFTT.Size = New System.Drawing.Size(100, 22)
        Me.DeltaTDegreeHLFTT.TabIndex = 732
        Me.DeltaTDegreeHLFTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeltaTDegreeHLFTT.WatermarkText = "Temperature Difference"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(345, 148)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 20)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 733
        Me.Label42.Values.Text = "°F"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 176)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(220, 20)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 734
        Me.Label43.Values.Text = "Air Flow Required"
        '
        'AirFlowRequiredCFMHLTT
        '
        Me.AirFlowRequiredCFMHLTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AirFlowRequiredCFMHLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AirFlowRequiredCFMHLTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AirFlowRequiredCFMHLTT.DisplayFormat = "#####0.##"
        Me.AirFlowRequiredCFMHLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirFlowRequiredCFMHLTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AirFlowRequiredCFMHLTT, True)
        Me.AirFlowRequiredCFMHLTT.Location = New System.Drawing.Point(240, 176)
        Me.AirFlowRequiredCFMHLTT.Name = "AirFlowRequiredCFMHLTT"
        Me.AirFlowRequiredCFMHLTT.Size = New System.Drawing.Size(100, 22)
        Me.AirFlowRequiredCFMHLTT.TabIndex = 735
        Me.AirFlowRequiredCFMHLTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirFlowRequiredCFMHLTT.WatermarkText = "Air Flow Required"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(345, 176)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 20)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.TabIndex = 736
        Me.Label44.Values.Text = "CFM"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 204)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(220, 20)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 737
        Me.Label27.Values.Text = "No. of Fans (Air Changes / Heat Load)"
        '
        'NosFanRequiredRACTT
        '
        Me.NosFanRequiredRACTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NosFanRequiredRACTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NosFanRequiredRACTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NosFanRequiredRACTT.DisplayFormat = "0"
        Me.NosFanRequiredRACTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NosFanRequiredRACTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NosFanRequiredRACTT, True)
        Me.NosFanRequiredRACTT.Location = New System.Drawing.Point(240, 204)
        Me.NosFanRequiredRACTT.Name = "NosFanRequiredRACTT"
        Me.NosFanRequiredRACTT.Size = New System.Drawing.Size(100, 22)
        Me.NosFanRequiredRACTT.TabIndex = 738
        Me.NosFanRequiredRACTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NosFanRequiredRACTT.WatermarkText = "No. of Fans (Air Changes / Heat Load)"
        '
        'DeltaTDegreeHLCTT
        '
        Me.DeltaTDegreeHLCTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeltaTDegreeHLCTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeltaTDegreeHLCTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeltaTDegreeHLCTT.DisplayFormat = "#####0.##"
        Me.DeltaTDegreeHLCTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeltaTDegreeHLCTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DeltaTDegreeHLCTT, True)
        Me.DeltaTDegreeHLCTT.Location = New System.Drawing.Point(405, 148)
        Me.DeltaTDegreeHLCTT.Name = "DeltaTDegreeHLCTT"
        Me.DeltaTDegreeHLCTT.Size = New System.Drawing.Size(100, 22)
        Me.DeltaTDegreeHLCTT.TabIndex = 739
        Me.DeltaTDegreeHLCTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeltaTDegreeHLCTT.WatermarkText = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(510, 148)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 740
        Me.Label19.Values.Text = "°C"
        '
        'AirFlowRequiredM3HLTT
        '
        Me.AirFlowRequiredM3HLTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AirFlowRequiredM3HLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AirFlowRequiredM3HLTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AirFlowRequiredM3HLTT.DisplayFormat = "#####0.##"
        Me.AirFlowRequiredM3HLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirFlowRequiredM3HLTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AirFlowRequiredM3HLTT, True)
        Me.AirFlowRequiredM3HLTT.Location = New System.Drawing.Point(405, 176)
        Me.AirFlowRequiredM3HLTT.Name = "AirFlowRequiredM3HLTT"
        Me.AirFlowRequiredM3HLTT.Size = New System.Drawing.Size(100, 22)
        Me.AirFlowRequiredM3HLTT.TabIndex = 741
        Me.AirFlowRequiredM3HLTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirFlowRequiredM3HLTT.WatermarkText = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(510, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 742
        Me.Label3.Values.Text = "m³/h"
        '
        'NosFanRequiredHLTT
        '
        Me.NosFanRequiredHLTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NosFanRequiredHLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NosFanRequiredHLTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NosFanRequiredHLTT.DisplayFormat = "0"
        Me.NosFanRequiredHLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NosFanRequiredHLTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NosFanRequiredHLTT, True)
        Me.NosFanRequiredHLTT.Location = New System.Drawing.Point(405, 204)
        Me.NosFanRequiredHLTT.Name = "NosFanRequiredHLTT"
        Me.NosFanRequiredHLTT.Size = New System.Drawing.Size(100, 22)
        Me.NosFanRequiredHLTT.TabIndex = 743
        Me.NosFanRequiredHLTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NosFanRequiredHLTT.WatermarkText = ""

        '
        'FanSelectionG
        '
        Me.FanSelectionG.HeaderVisibleSecondary = False
        Me.FanSelectionG.Location = New System.Drawing.Point(5, 275)
        Me.FanSelectionG.Size = New System.Drawing.Size(580, 250)
        Me.FanSelectionG.Name = "FanSelectionG"
        Me.FanSelectionG.Panel.Controls.Add(Me.ExhaustFanDataGridTT)
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanSelectionG.TabIndex = 750
        Me.FanSelectionG.ValuesPrimary.Heading = "Selected Exhaust Fan"
        Me.FanSelectionG.ValuesPrimary.Image = Nothing

        '
        'ExhaustFanDataGridTT
        '
        Me.ExhaustFanDataGridTT.AllowUserToAddRows = False
        Me.ExhaustFanDataGridTT.AllowUserToDeleteRows = False
        Me.ExhaustFanDataGridTT.ContextMenuStrip = Me.eDExhaustFanDataTTCM
        Me.ExhaustFanDataGridTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExhaustFanDataGridTT.Name = "ExhaustFanDataGridTT"
        Me.ExhaustFanDataGridTT.ReadOnly = True
        Me.ExhaustFanDataGridTT.RowHeadersWidth = 20
        Me.ExhaustFanDataGridTT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExhaustFanDataGridTT.MultiSelect = False
        Me.ExhaustFanDataGridTT.TabIndex = 751
        '
        'eDExhaustFanDataTTCM
        '
        Me.eDExhaustFanDataTTCM.Name = "eDExhaustFanDataTTCM"

        '
        'AirChangeDataGridT
        '
        Me.AirChangeDataGridT.AllowUserToAddRows = False
        Me.AirChangeDataGridT.AllowUserToDeleteRows = False
        Me.AirChangeDataGridT.ContextMenuStrip = Me.eDAirChangeCM
        Me.AirChangeDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AirChangeDataGridT.Name = "AirChangeDataGridT"
        Me.AirChangeDataGridT.ReadOnly = True
        Me.AirChangeDataGridT.RowHeadersWidth = 20
        Me.AirChangeDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AirChangeDataGridT.MultiSelect = False
        Me.AirChangeDataGridT.TabIndex = 752
        '
        'eDAirChangeCM
        '
        Me.eDAirChangeCM.Name = "eDAirChangeCM"
        Me.eDAirChangeCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectTM})
        '
        'SelectTM
        '
        Me.SelectTM.Name = "SelectTM"
        Me.SelectTM.Text = "Select"

        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(530, 490)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 632
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "942C879878F9E355E7D9FC3B12A13EB7"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 633
        Me.eDKLProjectName.Values.Text = "Project Name"
        '
        'ProjectNameT
        '
        '
        '
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(420, 23)
        Me.ProjectNameT.TabIndex = 634
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(90, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 635
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'DesignByT
        '
        '
        '
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignByT, True)
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.Size = New System.Drawing.Size(420, 23)
        Me.DesignByT.TabIndex = 636
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(90, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 637
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(420, 23)
        Me.DesignIDT.TabIndex = 638
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(90, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 639
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(420, 23)
        Me.EquipmentIDT.TabIndex = 640
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 641
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 642
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 643
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 644
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "R0"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "R1"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "R2"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "R3"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "R4"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "R5"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "R6"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "R7"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "R8"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "R9"
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "R10"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 645
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(420, 100)
        Me.RemarksT.TabIndex = 646
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(530, 490)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 647
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "5CC4456D5FD2149F70EB4ADF69F1B4FC"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "97E4D0DB05D68AF01DC99C3C8CF02905"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "8972A70E15DF9C840FEBEED758A9B861"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "9A92B6A6047F02B786FBAC1E0E8F54AF"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(528, 463)
        Me.SavedDataGridT.TabIndex = 648
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "50E06CE6B85A7BA5D555A48BFD264AA4"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "C351D488561F7BDD048F8B39CB27B3DB"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "D23AB3BADF4615C7DEC1268877253002"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "29E406902AD33F72471ACC0B1642EAB6"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSaveProject.Visible = False
        '
        'eDAreaExhaustFanCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(720, 580)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDAreaExhaustFanCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Exhaust Fan Calculation"
        Me.ResumeLayout(False)
    End Sub

End Class
