Imports ComponentFactory.Krypton.Toolkit
Imports dradaRio.eDForms
Imports System.Runtime.InteropServices

Imports Crainiate.ERM4
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports eDGridViewFilterControl
Imports unvell.ReoGrid
Imports unvell.Common

Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI

Partial Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDTransformerSizingF))
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 373
        Me.KryptonLabel10.Values.Text = "Panel Name"
        '
        'eDPanelName
        '
        Me.eDPanelName.Border.Class = "TextBoxBorder"
        Me.eDPanelName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDPanelName.DisabledBackColor = System.Drawing.Color.White
        Me.eDPanelName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPanelName.ForeColor = System.Drawing.Color.Blue
        Me.eDPanelName.Location = New System.Drawing.Point(105, 11)
        Me.eDPanelName.Name = "eDPanelName"
        Me.eDPanelName.PreventEnterBeep = True
        Me.eDPanelName.Size = New System.Drawing.Size(233, 22)
        Me.eDPanelName.TabIndex = 374
        Me.eDPanelName.WatermarkColor = System.Drawing.Color.DarkGray
        Me.eDPanelName.WatermarkText = "Load Name"
        '
        'eDFlyFeederPanel
        '
        Me.eDFlyFeederPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyFeederPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyFeederPanel.IsSplitterFixed = True
        Me.eDFlyFeederPanel.Location = New System.Drawing.Point(11, 13)
        Me.eDFlyFeederPanel.Name = "eDFlyFeederPanel"
        Me.eDFlyFeederPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyFeederPanel.Panel1
        '
        Me.eDFlyFeederPanel.Panel1.Controls.Add(Me.eDFlyCloseFeeder)
        Me.eDFlyFeederPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        CType(Me.eDFlyFeederPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDFlyFeederPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyFeederPanel.Panel2
        '
        Me.eDFlyFeederPanel.Panel2.Controls.Add(Me.FeederDetailsG)
        CType(Me.eDFlyFeederPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDFlyFeederPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyFeederPanel.Size = New System.Drawing.Size(859, 118)
        Me.eDFlyFeederPanel.SplitterDistance = 25
        Me.eDFlyFeederPanel.SplitterWidth = 0
        Me.eDFlyFeederPanel.TabIndex = 638
        '
        'eDFlyCloseFeeder
        '
        Me.eDFlyCloseFeeder.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDFlyCloseFeeder.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyCloseFeeder.Location = New System.Drawing.Point(825, 0)
        Me.eDFlyCloseFeeder.Name = "eDFlyCloseFeeder"
        Me.eDFlyCloseFeeder.Size = New System.Drawing.Size(34, 25)
        Me.eDFlyCloseFeeder.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyCloseFeeder.TabIndex = 9
        Me.eDFlyCloseFeeder.Values.Image = CType(resources.GetObject("eDFlyCloseFeeder.Values.Image"), System.Drawing.Image)
        Me.eDFlyCloseFeeder.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyCloseFeeder.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyCloseFeeder.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyCloseFeeder.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyCloseFeeder.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyCloseFeeder.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyCloseFeeder.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyCloseFeeder.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyCloseFeeder.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyCloseFeeder.Values.Text = ""
        '
        'eDFlyHeaderText
        '
        Me.eDFlyHeaderText.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDFlyHeaderText.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(89, 25)
        Me.eDFlyHeaderText.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFlyHeaderText.TabIndex = 4
        Me.eDFlyHeaderText.Values.Image = CType(resources.GetObject("eDFlyHeaderText.Values.Image"), System.Drawing.Image)
        Me.eDFlyHeaderText.Values.Text = "dradaRio"
        '
        'FeederDetailsG
        '
        Me.FeederDetailsG.AllowButtonSpecToolTips = True
        Me.FeederDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAddFeeder})
        Me.FeederDetailsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FeederDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.FeederDetailsG.HeaderVisibleSecondary = False
        Me.FeederDetailsG.Location = New System.Drawing.Point(0, 0)
        Me.FeederDetailsG.Name = "FeederDetailsG"
        '
        'FeederDetailsG.Panel
        '
        Me.FeederDetailsG.Panel.Controls.Add(Me.TableLayoutPanel1)
        Me.FeederDetailsG.Size = New System.Drawing.Size(859, 93)
        Me.FeederDetailsG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.FeederDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeederDetailsG.TabIndex = 627
        Me.FeederDetailsG.Tag = ""
        Me.FeederDetailsG.ValuesPrimary.Heading = "Feeder Details"
        Me.FeederDetailsG.ValuesPrimary.Image = CType(resources.GetObject("FeederDetailsG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.FeederDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDAddFeeder
        '
        Me.eDAddFeeder.Image = CType(resources.GetObject("eDAddFeeder.Image"), System.Drawing.Image)
        Me.eDAddFeeder.ToolTipBody = "Add Data"
        Me.eDAddFeeder.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDAddFeeder.ToolTipTitle = "dradaRio"
        Me.eDAddFeeder.UniqueName = "E1922196369740D00EBB66CD69BCD9C6"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PFT, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel18, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel13, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.UnitT, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.StarterTypeT, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel9, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadTypeT, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadT, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadNameT, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelNameT, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.QuantityT, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel7, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonLabel6, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadFactorT, 7, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(857, 64)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(533, 3)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(84, 26)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 637
        Me.KryptonLabel18.Values.Text = "Power Factor"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(323, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(79, 26)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 635
        Me.KryptonLabel13.Values.Text = "Unit"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(623, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(84, 26)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 635
        Me.KryptonLabel9.Values.Text = "Starter"
        '
        'LoadNameT
        '
        Me.LoadNameT.Border.Class = "TextBoxBorder"
        Me.LoadNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadNameT.DisabledBackColor = System.Drawing.Color.White
        Me.LoadNameT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadNameT.ForeColor = System.Drawing.Color.Blue
        Me.LoadNameT.Location = New System.Drawing.Point(108, 35)
        Me.LoadNameT.Name = "LoadNameT"
        Me.LoadNameT.PreventEnterBeep = True
        Me.LoadNameT.Size = New System.Drawing.Size(124, 22)
        Me.LoadNameT.TabIndex = 382
        Me.LoadNameT.Text = "Feeder1"
        Me.LoadNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadNameT.WatermarkText = "Load Name"
        '
        'PanelNameT
        '
        Me.PanelNameT.Border.Class = "TextBoxBorder"
        Me.PanelNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PanelNameT.DisabledBackColor = System.Drawing.Color.White
        Me.PanelNameT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNameT.Enabled = False
        Me.PanelNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelNameT.ForeColor = System.Drawing.Color.Blue
        Me.PanelNameT.Location = New System.Drawing.Point(3, 35)
        Me.PanelNameT.Name = "PanelNameT"
        Me.PanelNameT.PreventEnterBeep = True
        Me.PanelNameT.Size = New System.Drawing.Size(99, 22)
        Me.PanelNameT.TabIndex = 381
        Me.PanelNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelNameT.WatermarkText = "Panel Name"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(408, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(119, 26)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 378
        Me.KryptonLabel5.Values.Text = "Load Type"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(238, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(79, 26)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 377
        Me.KryptonLabel4.Values.Text = "Load"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(108, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(124, 26)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 376
        Me.KryptonLabel2.Values.Text = "Feeder Name"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(99, 26)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 375
        Me.KryptonLabel1.Values.Text = "Panel Name"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(793, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(61, 26)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 380
        Me.KryptonLabel7.Values.Text = "Quantity"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(713, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(74, 26)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 379
        Me.KryptonLabel6.Values.Text = "Load Factor"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'NodeIcon1
        '
        Me.NodeIcon1.LeftMargin = 1
        Me.NodeIcon1.ParentColumn = Nothing
        Me.NodeIcon1.ScaleMode = eDTreeColumnView.Controls.Tree.ImageScaleMode.Clip
        '
        'Type
        '
        Me.Type.Header = "Type"
        Me.Type.SortOrder = System.Windows.Forms.SortOrder.None
        Me.Type.TooltipText = Nothing
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "Source")
        Me.eDImageList.Images.SetKeyName(1, "Panel")
        Me.eDImageList.Images.SetKeyName(2, "Feeder")
        Me.eDImageList.Images.SetKeyName(3, "Transformer")
        '
        'eDFlyoutFeeder
        '
        Me.eDFlyoutFeeder.Content = Me.eDFlyFeederPanel
        Me.eDFlyoutFeeder.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDFlyoutFeeder.DropShadow = False
        Me.eDFlyoutFeeder.TargetControl = Me.TRDemandLoadkW
        '
        'eDFlyoutPanel
        '
        Me.eDFlyoutPanel.Content = Me.eDFlyPanelPanel
        Me.eDFlyoutPanel.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDFlyoutPanel.DropShadow = False
        Me.eDFlyoutPanel.TargetControl = Me.TRDemandLoadkW
        '
        'eDFlyoutFeeders
        '
        Me.eDFlyoutFeeders.Content = Me.eDFlyFeedersPanel
        Me.eDFlyoutFeeders.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDFlyoutFeeders.DropShadow = False
        Me.eDFlyoutFeeders.TargetControl = Me.TRDemandLoadkW
        '
        'eDFlyoutOption
        '
        Me.eDFlyoutOption.Content = Me.eDFlyOptionPanel
        Me.eDFlyoutOption.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDFlyoutOption.DropShadow = False
        Me.eDFlyoutOption.TargetControl = Me.TRDemandLoadkW
        '
        'eDPrintPreviewDialog
        '
        Me.eDPrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.eDPrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.eDPrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.eDPrintPreviewDialog.Enabled = True
        Me.eDPrintPreviewDialog.Icon = CType(resources.GetObject("eDPrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.eDPrintPreviewDialog.Name = "eDPrintPreviewDialog"
        Me.eDPrintPreviewDialog.Visible = False
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "1E32AC4E806C4C79119CFD9B3459A96A"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "4CD7A128B94441996A8657B9F76CD5AE"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSuperToolTipB.UniqueName = "D47B1CE1F7714D555C98A214FD1E3216"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.UniqueName = "D3D9A3EBBD634F35629A031DA84B7DA7"
        '
        'eDTransformerSizingF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(969, 491)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDTransformerSizingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio -Distribution Transformer Sizing Calculation"
        CType(Me.eDNominalSystemVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PDemandLoadPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PDemandLoadAmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PDemandLoadkVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PDemandLoadkW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PConnectedLoadkW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRDemandLoadPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRDemandLoadAmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRDemandLoadkVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRDemandLoadkW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRConnectedLoadkW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTRDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDDiagramG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDiagramG.Panel.ResumeLayout(False)
        Me.eDDiagramG.Panel.PerformLayout()
        CType(Me.eDDiagramG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDiagramG.ResumeLayout(False)
        Me.eDKCMPanelFeeder.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.eDPanelDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.OneTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OneTabT.ResumeLayout(False)
        CType(Me.eDFlyOptionPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyOptionPanel.Panel1.ResumeLayout(False)
        Me.eDFlyOptionPanel.Panel1.PerformLayout()
        CType(Me.eDFlyOptionPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyOptionPanel.Panel2.ResumeLayout(False)
        CType(Me.eDFlyOptionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyOptionPanel.ResumeLayout(False)
        CType(Me.OptionsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsG.Panel.ResumeLayout(False)
        Me.OptionsG.Panel.PerformLayout()
        CType(Me.OptionsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsG.ResumeLayout(False)
        CType(Me.eDFlyFeedersPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeedersPanel.Panel1.ResumeLayout(False)
        Me.eDFlyFeedersPanel.Panel1.PerformLayout()
        CType(Me.eDFlyFeedersPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeedersPanel.Panel2.ResumeLayout(False)
        CType(Me.eDFlyFeedersPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeedersPanel.ResumeLayout(False)
        CType(Me.PanelFeedersDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFeedersDetailsG.Panel.ResumeLayout(False)
        Me.PanelFeedersDetailsG.Panel.PerformLayout()
        CType(Me.PanelFeedersDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFeedersDetailsG.ResumeLayout(False)
        CType(Me.eDFeederDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBarStatus.ResumeLayout(False)
        Me.eDBarStatus.PerformLayout()
        CType(Me.eDFlyPanelPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelPanel.Panel1.ResumeLayout(False)
        Me.eDFlyPanelPanel.Panel1.PerformLayout()
        CType(Me.eDFlyPanelPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelPanel.Panel2.ResumeLayout(False)
        CType(Me.eDFlyPanelPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelPanel.ResumeLayout(False)
        CType(Me.PanelNameG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNameG.Panel.ResumeLayout(False)
        Me.PanelNameG.Panel.PerformLayout()
        CType(Me.PanelNameG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNameG.ResumeLayout(False)
        CType(Me.eDFlyFeederPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeederPanel.Panel1.ResumeLayout(False)
        Me.eDFlyFeederPanel.Panel1.PerformLayout()
        CType(Me.eDFlyFeederPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeederPanel.Panel2.ResumeLayout(False)
        CType(Me.eDFlyFeederPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyFeederPanel.ResumeLayout(False)
        CType(Me.FeederDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FeederDetailsG.Panel.ResumeLayout(False)
        CType(Me.FeederDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FeederDetailsG.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
