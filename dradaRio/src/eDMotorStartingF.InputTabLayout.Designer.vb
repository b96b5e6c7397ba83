Partial Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDMotorStartingF))
        Me.CableLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableLTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableLTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableLTT.DisabledBackColor = System.Drawing.Color.White
        Me.CableLTT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CableLTT.DisplayFormat = "########0.###"
        Me.CableLTT.Enabled = False
        Me.CableLTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.CableLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CableLTT, True)
        Me.CableLTT.Increment = 0.001R
        Me.CableLTT.Location = New System.Drawing.Point(350, 280)
        Me.CableLTT.Name = "CableLTT"
        Me.CableLTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CableLTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableLTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.CableLTT.TabIndex = 588
        Me.CableLTT.Value = 1000.0R
        Me.CableLTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableLTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLTT.WatermarkText = "Length of cable"
        '
        'MotorRatedVTT
        '
        Me.MotorRatedVTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorRatedVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorRatedVTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorRatedVTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorRatedVTT.DisabledBackColor = System.Drawing.Color.White
        Me.MotorRatedVTT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MotorRatedVTT.DisplayFormat = "#0.###"
        Me.MotorRatedVTT.Enabled = False
        Me.MotorRatedVTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.MotorRatedVTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatedVTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MotorRatedVTT, True)
        Me.MotorRatedVTT.Increment = 0.001R
        Me.MotorRatedVTT.Location = New System.Drawing.Point(120, 230)
        Me.MotorRatedVTT.MaxValue = 33.0R
        Me.MotorRatedVTT.MinValue = 0.01R
        Me.MotorRatedVTT.Name = "MotorRatedVTT"
        Me.MotorRatedVTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MotorRatedVTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorRatedVTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.MotorRatedVTT.TabIndex = 591
        Me.MotorRatedVTT.Value = 3.3R
        Me.MotorRatedVTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorRatedVTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatedVTT.WatermarkText = "Rated Motor voltage"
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderForm
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.KryptonPage1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(658, 460)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Calculation"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.TransformerGrid)
        Me.InputTabT.Controls.Add(Me.CableGrid)
        Me.InputTabT.Controls.Add(Me.KryptonHeaderGroup2)
        Me.InputTabT.Controls.Add(Me.CablePHG)
        Me.InputTabT.Controls.Add(Me.KryptonHeaderGroup3)
        Me.InputTabT.Controls.Add(Me.TRParametersG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(608, 458)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'TransformerGrid
        '
        Me.TransformerGrid.AllowUserToAddRows = False
        Me.TransformerGrid.AllowUserToDeleteRows = False
        Me.TransformerGrid.AllowUserToResizeRows = False
        Me.TransformerGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransformerGrid.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortAndFilterMenu
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransformerGrid.DefaultCellStyle = DataGridViewCellStyle7
        Me.TransformerGrid.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.ByYear
        Me.TransformerGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TransformerGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TransformerGrid.Location = New System.Drawing.Point(630, 20)
        Me.TransformerGrid.MultiSelect = False
        Me.TransformerGrid.Name = "TransformerGrid"
        Me.TransformerGrid.ReadOnly = True
        Me.TransformerGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransformerGrid.Size = New System.Drawing.Size(280, 150)
        Me.TransformerGrid.TabIndex = 610
        '
        'CableGrid
        '
        Me.CableGrid.AllowUserToAddRows = False
        Me.CableGrid.AllowUserToDeleteRows = False
        Me.CableGrid.AllowUserToResizeRows = False
        Me.CableGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CableGrid.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortAndFilterMenu
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CableGrid.DefaultCellStyle = DataGridViewCellStyle8
        Me.CableGrid.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.ByYear
        Me.CableGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.CableGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CableGrid.Location = New System.Drawing.Point(630, 180)
        Me.CableGrid.MultiSelect = False
        Me.CableGrid.Name = "CableGrid"
        Me.CableGrid.ReadOnly = True
        Me.CableGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CableGrid.Size = New System.Drawing.Size(280, 220)
        Me.CableGrid.TabIndex = 609
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.LabelX42)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.LabelX33)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.BusbarVLimitT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.SourceSCMVAT)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(590, 60)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.TabIndex = 607
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "System Parameters"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX42
        '
        Me.LabelX42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX42.ForeColor = System.Drawing.Color.Black
        Me.LabelX42.Location = New System.Drawing.Point(550, 10)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(23, 18)
        Me.LabelX42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX42.TabIndex = 570
        Me.LabelX42.Values.Text = "%"
        '
        'LabelX33
        '
        Me.LabelX33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(240, 10)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(35, 18)
        Me.LabelX33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.TabIndex = 569
        Me.LabelX33.Values.Text = "MVA"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(123, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 568
        Me.KryptonLabel15.Values.Text = "Busbar Voltage Limit"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(112, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 540
        Me.KryptonLabel1.Values.Text = "System S. C. Level"
        '
        'CablePHG
        '
        Me.CablePHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HTLTCableT, Me.SelectCableB})
        Me.CablePHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.CablePHG.HeaderVisibleSecondary = False
        Me.CablePHG.Location = New System.Drawing.Point(10, 190)
        Me.CablePHG.Name = "CablePHG"
        '
        'CablePHG.Panel
        '
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel65)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel46)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel45)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel44)
        Me.CablePHG.Panel.Controls.Add(Me.CableSizeT)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.CablePHG.Panel.Controls.Add(Me.CableResiT)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.CablePHG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.CablePHG.Panel.Controls.Add(Me.CableReactT)
        Me.CablePHG.Panel.Controls.Add(Me.CableLT)
        Me.CablePHG.Size = New System.Drawing.Size(590, 100)
        Me.CablePHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CablePHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CablePHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CablePHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CablePHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CablePHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CablePHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CablePHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CablePHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CablePHG.TabIndex = 599
        Me.CablePHG.Tag = ""
        Me.CablePHG.ValuesPrimary.Description = "[Not Selected]"
        Me.CablePHG.ValuesPrimary.Heading = "Cable Parameters"
        Me.CablePHG.ValuesPrimary.Image = Nothing
        Me.CablePHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'HTLTCableT
        '
        Me.HTLTCableT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.HTLTCableT.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.HTLTCableT.Text = "HT "
        Me.HTLTCableT.UniqueName = "6BF158CDD4B74E2FE8BDFDB6DE520E2E"
        '
        'SelectCableB
        '
        Me.SelectCableB.Image = CType(resources.GetObject("SelectCableB.Image"), System.Drawing.Image)
        Me.SelectCableB.Text = "Select"
        Me.SelectCableB.UniqueName = "CC3E08F3C5354D5C648DCF9691EF8CBC"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel65.Location = New System.Drawing.Point(240, 10)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel65.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel65.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.TabIndex = 580
        Me.KryptonLabel65.Values.Text = "mm²"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel46.Location = New System.Drawing.Point(550, 10)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.TabIndex = 579
        Me.KryptonLabel46.Values.Text = "Mtr."
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel45.Location = New System.Drawing.Point(240, 40)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.TabIndex = 578
        Me.KryptonLabel45.Values.Text = "Ω/km"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel44.Location = New System.Drawing.Point(550, 40)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 577
        Me.KryptonLabel44.Values.Text = "Ω/km"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(66, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 558
        Me.KryptonLabel10.Values.Text = "Cable Size"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(68, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 560
        Me.KryptonLabel11.Values.Text = "Resistance"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(48, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 564
        Me.KryptonLabel13.Values.Text = "Length"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(300, 40)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(67, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 562
        Me.KryptonLabel12.Values.Text = "Reactance"
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(10, 300)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorInrushAmpT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorStPFT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorTerminalVLimitT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorkWT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorFLPFSINT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.TypeofMotorT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorRatedVT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorFLPFT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MotorEffT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(590, 150)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.TabIndex = 598
        Me.KryptonHeaderGroup3.Tag = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Motor Parameters"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel42.Location = New System.Drawing.Point(550, 100)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 575
        Me.KryptonLabel42.Values.Text = "%"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel41.Location = New System.Drawing.Point(240, 10)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 574
        Me.KryptonLabel41.Values.Text = "kW"
        '
        'MotorFLPFSINT
        '
        Me.MotorFLPFSINT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorFLPFSINT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorFLPFSINT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorFLPFSINT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorFLPFSINT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorFLPFSINT.DisplayFormat = "0.####"
        Me.MotorFLPFSINT.Enabled = False
        Me.MotorFLPFSINT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorFLPFSINT.ForeColor = System.Drawing.Color.Blue
        Me.MotorFLPFSINT.Increment = 1.0R
        Me.MotorFLPFSINT.Location = New System.Drawing.Point(240, 70)
        Me.MotorFLPFSINT.MaxValue = 1.0R
        Me.MotorFLPFSINT.MinValue = 0.0001R
        Me.MotorFLPFSINT.Name = "MotorFLPFSINT"
        Me.MotorFLPFSINT.Size = New System.Drawing.Size(50, 22)
        Me.MotorFLPFSINT.TabIndex = 577
        Me.MotorFLPFSINT.Value = 0.4359R
        Me.MotorFLPFSINT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel40.Location = New System.Drawing.Point(550, 10)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 573
        Me.KryptonLabel40.Values.Text = "kV"
        '
        'TypeofMotorT
        '
        Me.TypeofMotorT.Border.Class = "TextBoxBorder"
        Me.TypeofMotorT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TypeofMotorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeofMotorT.ForeColor = System.Drawing.Color.Blue
        Me.TypeofMotorT.Location = New System.Drawing.Point(160, 40)
        Me.TypeofMotorT.Name = "TypeofMotorT"
        Me.TypeofMotorT.PreventEnterBeep = True
        Me.TypeofMotorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TypeofMotorT, New DevComponents.DotNetBar.SuperTooltipInfo("Cable Type", "dradaRio", "Message", Nothing, CType(resources.GetObject("TypeofMotorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.TypeofMotorT.TabIndex = 12
        Me.TypeofMotorT.Text = "SCIM"
        Me.TypeofMotorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TypeofMotorT.WatermarkText = "Cable Type"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(300, 40)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(89, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 554
        Me.KryptonLabel8.Values.Text = "Inrush current"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(300, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(70, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 546
        Me.KryptonLabel4.Values.Text = "Starting PF"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(73, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 544
        Me.KryptonLabel3.Values.Text = "Motor Type"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(300, 100)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(168, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 566
        Me.KryptonLabel14.Values.Text = "Motor Terminal Voltage Limit"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(87, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 542
        Me.KryptonLabel2.Values.Text = "Rated Voltage"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(63, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 548
        Me.KryptonLabel5.Values.Text = "Motor kW"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(62, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 550
        Me.KryptonLabel6.Values.Text = "PF at F.L."
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(100, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 552
        Me.KryptonLabel7.Values.Text = "Efficiency at F.L."
        '
        'TRParametersG
        '
        Me.TRParametersG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SelectTRB})
        Me.TRParametersG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.TRParametersG.HeaderVisibleSecondary = False
        Me.TRParametersG.Location = New System.Drawing.Point(10, 80)
        Me.TRParametersG.Name = "TRParametersG"
        '
        'TRParametersG.Panel
        '
        Me.TRParametersG.Panel.Controls.Add(Me.TRBaseLoadPFT)
        Me.TRParametersG.Panel.Controls.Add(Me.KryptonLabel33)
        Me.TRParametersG.Panel.Controls.Add(Me.KryptonLabel39)
        Me.TRParametersG.Panel.Controls.Add(Me.KryptonLabel38)
        Me.TRParametersG.Panel.Controls.Add(Me.KryptonLabel37)
        Me.TRParametersG.Panel.Controls.Add(Me.TRkVAT)
        Me.TRParametersG.Panel.Controls.Add(Me.Label1)
        Me.TRParametersG.Panel.Controls.Add(Me.TRImpT)
        Me.TRParametersG.Panel.Controls.Add(Me.Label14)
        Me.TRParametersG.Panel.Controls.Add(Me.TRBaseLoadT)
        Me.TRParametersG.Panel.Controls.Add(Me.KryptonLabel9)
    End Sub

End Class
