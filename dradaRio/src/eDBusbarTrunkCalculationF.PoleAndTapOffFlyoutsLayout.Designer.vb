Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarTrunkCalculationF))
        Me.eDBusbarPoleConfigurationPanel.TabIndex = 643
        Me.eDBusbarPoleConfigurationCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDBusbarPoleConfigurationCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDBusbarPoleConfigurationCloseB.Location = New System.Drawing.Point(251, 0)
        Me.eDBusbarPoleConfigurationCloseB.Name = "eDBusbarPoleConfigurationCloseB"
        Me.eDBusbarPoleConfigurationCloseB.Size = New System.Drawing.Size(29, 25)
        Me.eDBusbarPoleConfigurationCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDBusbarPoleConfigurationCloseB.TabIndex = 9
        Me.eDBusbarPoleConfigurationCloseB.Values.Image = CType(resources.GetObject("eDBusbarPoleConfigurationCloseB.Values.Image"), System.Drawing.Image)
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDBusbarPoleConfigurationCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDBusbarPoleConfigurationCloseB.Values.Text = ""
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        Me.KryptonHeaderGroup2.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.PoleConfigurationSelected})
        Me.KryptonHeaderGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom3
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Label47)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Line1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Label46)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDPolePanel)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Label39)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Line17)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.IEarthConductor)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.PhaseConductor)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Line19)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Line18)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.NeutralConductor)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(280, 285)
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
        Me.KryptonHeaderGroup2.TabIndex = 646
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Busbar Pole Configuration"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PoleConfigurationSelected
        '
        Me.PoleConfigurationSelected.Image = CType(resources.GetObject("PoleConfigurationSelected.Image"), System.Drawing.Image)
        Me.PoleConfigurationSelected.ToolTipBody = "Change Load Data"
        Me.PoleConfigurationSelected.ToolTipImage = CType(resources.GetObject("PoleConfigurationSelected.ToolTipImage"), System.Drawing.Image)
        Me.PoleConfigurationSelected.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PoleConfigurationSelected.ToolTipTitle = "dradaRio"
        Me.PoleConfigurationSelected.UniqueName = "38BAA01B4F8445D0B883CAE92B2297FE"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(9, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 18)
        Me.Label47.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label47.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.TabIndex = 418
        Me.Label47.Values.Text = "Phase Conductor"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.White
        Me.Line1.Location = New System.Drawing.Point(20, 224)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(12, 22)
        Me.Line1.TabIndex = 432
        Me.Line1.Text = "Line1"
        Me.Line1.Thickness = 5
        Me.Line1.VerticalLine = True
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(9, 73)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(146, 33)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.TabIndex = 423
        Me.Label46.Values.Text = "Internal Earth Conductor " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'eDPolePanel
        '
        Me.eDPolePanel.AutoSize = True
        Me.eDPolePanel.CanvasColor = System.Drawing.Color.Transparent
        Me.eDPolePanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010Silver
        Me.eDPolePanel.Controls.Add(Me.Line4)
        Me.eDPolePanel.Controls.Add(Me.Line3)
        Me.eDPolePanel.Controls.Add(Me.Line2)
        Me.eDPolePanel.Controls.Add(Me.PolePanelDisplay)
        Me.eDPolePanel.Controls.Add(Me.RightPanel)
        Me.eDPolePanel.Controls.Add(Me.LeftPanel)
        Me.eDPolePanel.Controls.Add(Me.BottomLine)
        Me.eDPolePanel.Controls.Add(Me.TopLine)
        Me.eDPolePanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.eDPolePanel.Location = New System.Drawing.Point(9, 106)
        Me.eDPolePanel.Name = "eDPolePanel"
        Me.eDPolePanel.Size = New System.Drawing.Size(257, 145)
        Me.eDPolePanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.eDPolePanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.eDPolePanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.eDPolePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.eDPolePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.eDPolePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.eDPolePanel.Style.GradientAngle = 90
        Me.eDPolePanel.TabIndex = 419
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.White
        Me.Line4.Location = New System.Drawing.Point(230, 1)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(12, 22)
        Me.Line4.TabIndex = 435
        Me.Line4.Text = "Line4"
        Me.Line4.Thickness = 5
        Me.Line4.VerticalLine = True
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.White
        Me.Line3.Location = New System.Drawing.Point(10, 0)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(12, 22)
        Me.Line3.TabIndex = 434
        Me.Line3.Text = "Line3"
        Me.Line3.Thickness = 5
        Me.Line3.VerticalLine = True
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.White
        Me.Line2.Location = New System.Drawing.Point(230, 120)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(12, 22)
        Me.Line2.TabIndex = 433
        Me.Line2.Text = "Line2"
        Me.Line2.Thickness = 5
        Me.Line2.VerticalLine = True
        '
        'PolePanelDisplay
        '
        Me.PolePanelDisplay.CanvasColor = System.Drawing.SystemColors.Control
        Me.PolePanelDisplay.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010Silver
        Me.PolePanelDisplay.Controls.Add(Me.E2)
        Me.PolePanelDisplay.Controls.Add(Me.N2)
        Me.PolePanelDisplay.Controls.Add(Me.E1)
        Me.PolePanelDisplay.Controls.Add(Me.N1)
        Me.PolePanelDisplay.Controls.Add(Me.B)
        Me.PolePanelDisplay.Controls.Add(Me.Y)
        Me.PolePanelDisplay.Controls.Add(Me.R)
        Me.PolePanelDisplay.DisabledBackColor = System.Drawing.Color.Empty
        Me.PolePanelDisplay.Location = New System.Drawing.Point(128, 22)
        Me.PolePanelDisplay.Name = "PolePanelDisplay"
        Me.PolePanelDisplay.Size = New System.Drawing.Size(23, 97)
        Me.PolePanelDisplay.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PolePanelDisplay.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PolePanelDisplay.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PolePanelDisplay.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PolePanelDisplay.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PolePanelDisplay.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PolePanelDisplay.Style.GradientAngle = 90
        Me.PolePanelDisplay.TabIndex = 17
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.White
        Me.E2.Dock = System.Windows.Forms.DockStyle.Left
        Me.E2.ForeColor = System.Drawing.Color.Green
        Me.E2.Location = New System.Drawing.Point(138, 0)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(23, 97)
        Me.E2.TabIndex = 417
        Me.E2.Text = "Line2"
        Me.E2.Thickness = 10
        Me.E2.VerticalLine = True
        '
        'N2
        '
        Me.N2.BackColor = System.Drawing.Color.White
        Me.N2.Dock = System.Windows.Forms.DockStyle.Left
        Me.N2.ForeColor = System.Drawing.Color.Gray
        Me.N2.Location = New System.Drawing.Point(115, 0)
        Me.N2.Name = "N2"
        Me.N2.Size = New System.Drawing.Size(23, 97)
        Me.N2.TabIndex = 416
        Me.N2.Text = "Line6"
        Me.N2.Thickness = 10
        Me.N2.VerticalLine = True
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.Color.White
        Me.E1.Dock = System.Windows.Forms.DockStyle.Left
        Me.E1.ForeColor = System.Drawing.Color.Green
        Me.E1.Location = New System.Drawing.Point(92, 0)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(23, 97)
        Me.E1.TabIndex = 415
        Me.E1.Text = "Line2"
        Me.E1.Thickness = 15
        Me.E1.VerticalLine = True
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.White
        Me.N1.Dock = System.Windows.Forms.DockStyle.Left
        Me.N1.ForeColor = System.Drawing.Color.Gray
        Me.N1.Location = New System.Drawing.Point(69, 0)
        Me.N1.Name = "N1"
        Me.N1.Size = New System.Drawing.Size(23, 97)
        Me.N1.TabIndex = 414
        Me.N1.Text = "Line1"
        Me.N1.Thickness = 15
        Me.N1.VerticalLine = True
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.White
        Me.B.Dock = System.Windows.Forms.DockStyle.Left
        Me.B.ForeColor = System.Drawing.Color.Blue
        Me.B.Location = New System.Drawing.Point(46, 0)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(23, 97)
        Me.B.TabIndex = 413
        Me.B.Text = "Line3"
        Me.B.Thickness = 15
        Me.B.VerticalLine = True
        '
        'Y
        '
        Me.Y.BackColor = System.Drawing.Color.White
        Me.Y.Dock = System.Windows.Forms.DockStyle.Left
        Me.Y.ForeColor = System.Drawing.Color.Yellow
        Me.Y.Location = New System.Drawing.Point(23, 0)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(23, 97)
        Me.Y.TabIndex = 412
        Me.Y.Text = "Line5"
        Me.Y.Thickness = 15
        Me.Y.VerticalLine = True
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.White
        Me.R.Dock = System.Windows.Forms.DockStyle.Left
        Me.R.ForeColor = System.Drawing.Color.Red
        Me.R.Location = New System.Drawing.Point(0, 0)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(23, 97)
        Me.R.TabIndex = 411
        Me.R.Text = "Line4"
        Me.R.Thickness = 15
        Me.R.VerticalLine = True
        '
        'RightPanel
        '
        Me.RightPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.RightPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010Silver
        Me.RightPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.RightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightPanel.Location = New System.Drawing.Point(210, 11)
        Me.RightPanel.Name = "RightPanel"
        Me.RightPanel.Size = New System.Drawing.Size(47, 123)
        Me.RightPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.RightPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RightPanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RightPanel.Style.BackgroundImage = CType(resources.GetObject("RightPanel.Style.BackgroundImage"), System.Drawing.Image)
        Me.RightPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.RightPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RightPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.RightPanel.Style.GradientAngle = 90
        Me.RightPanel.TabIndex = 57
        '
        'LeftPanel
        '
        Me.LeftPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.LeftPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010Silver
        Me.LeftPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.LeftPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftPanel.Location = New System.Drawing.Point(0, 11)
        Me.LeftPanel.Name = "LeftPanel"
        Me.LeftPanel.Size = New System.Drawing.Size(47, 123)
        Me.LeftPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.LeftPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LeftPanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LeftPanel.Style.BackgroundImage = CType(resources.GetObject("LeftPanel.Style.BackgroundImage"), System.Drawing.Image)
        Me.LeftPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LeftPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.LeftPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.LeftPanel.Style.GradientAngle = 90
        Me.LeftPanel.TabIndex = 37
        '
        'BottomLine
        '
        Me.BottomLine.BackColor = System.Drawing.Color.Transparent
        Me.BottomLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomLine.Location = New System.Drawing.Point(0, 134)
        Me.BottomLine.Name = "BottomLine"
        Me.BottomLine.Size = New System.Drawing.Size(257, 11)
        Me.BottomLine.TabIndex = 36
        Me.BottomLine.Thickness = 5
        '
        'TopLine
        '
        Me.TopLine.BackColor = System.Drawing.Color.Transparent
        Me.TopLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopLine.Location = New System.Drawing.Point(0, 0)
        Me.TopLine.Name = "TopLine"
        Me.TopLine.Size = New System.Drawing.Size(257, 11)
        Me.TopLine.TabIndex = 27
        Me.TopLine.Thickness = 5
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(9, 41)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 425
        Me.Label39.Values.Text = "Neutral Conductor"
        '
        'Line17
        '
        Me.Line17.BackColor = System.Drawing.Color.White
        Me.Line17.Location = New System.Drawing.Point(242, 106)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(12, 22)
        Me.Line17.TabIndex = 428
        Me.Line17.Text = "Line17"
        Me.Line17.Thickness = 5
        Me.Line17.VerticalLine = True
        '
        'Line19
        '
        Me.Line19.BackColor = System.Drawing.Color.White
        Me.Line19.Location = New System.Drawing.Point(242, 227)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(12, 22)
        Me.Line19.TabIndex = 426
        Me.Line19.Text = "Line19"
        Me.Line19.Thickness = 5
        Me.Line19.VerticalLine = True
        '
        'Line18
        '
        Me.Line18.BackColor = System.Drawing.Color.White
        Me.Line18.Location = New System.Drawing.Point(20, 106)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(12, 22)
        Me.Line18.TabIndex = 427
        Me.Line18.Text = "Line18"
        Me.Line18.Thickness = 5
        Me.Line18.VerticalLine = True
        '
        'eDTapOffLoadFlyPanel
        '
        Me.eDTapOffLoadFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDTapOffLoadFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDTapOffLoadFlyPanel.IsSplitterFixed = True
        Me.eDTapOffLoadFlyPanel.Location = New System.Drawing.Point(10, 350)
        Me.eDTapOffLoadFlyPanel.Name = "eDTapOffLoadFlyPanel"
        Me.eDTapOffLoadFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDTapOffLoadFlyPanel.Panel1
        '
        Me.eDTapOffLoadFlyPanel.Panel1.Controls.Add(Me.eDBaseLoadFlyCloseB)
        Me.eDTapOffLoadFlyPanel.Panel1.Controls.Add(Me.KryptonLabel5)
        CType(Me.eDTapOffLoadFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDTapOffLoadFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDTapOffLoadFlyPanel.Panel2
        '
        Me.eDTapOffLoadFlyPanel.Panel2.Controls.Add(Me.PECNGroungG)
        CType(Me.eDTapOffLoadFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDTapOffLoadFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDTapOffLoadFlyPanel.Size = New System.Drawing.Size(230, 120)
        Me.eDTapOffLoadFlyPanel.SplitterDistance = 25
        Me.eDTapOffLoadFlyPanel.SplitterWidth = 0
        Me.eDTapOffLoadFlyPanel.TabIndex = 644
        '
        'eDBaseLoadFlyCloseB
        '
        Me.eDBaseLoadFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDBaseLoadFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDBaseLoadFlyCloseB.Location = New System.Drawing.Point(205, 0)
        Me.eDBaseLoadFlyCloseB.Name = "eDBaseLoadFlyCloseB"
        Me.eDBaseLoadFlyCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDBaseLoadFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDBaseLoadFlyCloseB.TabIndex = 9
        Me.eDBaseLoadFlyCloseB.Values.Image = CType(resources.GetObject("eDBaseLoadFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDBaseLoadFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDBaseLoadFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDBaseLoadFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDBaseLoadFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDBaseLoadFlyCloseB.Values.Text = ""
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Image = CType(resources.GetObject("KryptonLabel5.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel5.Values.Text = "dradaRio"
        '
        'PECNGroungG
        '
        Me.PECNGroungG.AllowButtonSpecToolTips = True
        Me.PECNGroungG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddLoadB, Me.InsertLoadB, Me.ChangeLoadB})
        Me.PECNGroungG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PECNGroungG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom3
        Me.PECNGroungG.HeaderVisibleSecondary = False
        Me.PECNGroungG.Location = New System.Drawing.Point(0, 0)
        Me.PECNGroungG.Name = "PECNGroungG"
        '
        'PECNGroungG.Panel
        '
        Me.PECNGroungG.Panel.Controls.Add(Me.UnitT)
        Me.PECNGroungG.Panel.Controls.Add(Me.LoadT)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label3)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label24)
        Me.PECNGroungG.Panel.Controls.Add(Me.DistanceT)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label1)
        Me.PECNGroungG.Size = New System.Drawing.Size(230, 95)
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNGroungG.TabIndex = 642
        Me.PECNGroungG.Tag = ""
        Me.PECNGroungG.ValuesPrimary.Heading = "Tap-Off Load Data"
        Me.PECNGroungG.ValuesPrimary.Image = Nothing
        Me.PECNGroungG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddLoadB
        '
        Me.AddLoadB.Image = CType(resources.GetObject("AddLoadB.Image"), System.Drawing.Image)
        Me.AddLoadB.ToolTipBody = "Add Load Data"
        Me.AddLoadB.ToolTipImage = CType(resources.GetObject("AddLoadB.ToolTipImage"), System.Drawing.Image)
        Me.AddLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.AddLoadB.ToolTipTitle = "dradaRio"
        Me.AddLoadB.UniqueName = "06C71DD294C24F496C9399CEC196EDB3"
        '
        'InsertLoadB
        '
        Me.InsertLoadB.Image = CType(resources.GetObject("InsertLoadB.Image"), System.Drawing.Image)
        Me.InsertLoadB.ToolTipBody = "Insert Load Data"
        Me.InsertLoadB.ToolTipImage = CType(resources.GetObject("InsertLoadB.ToolTipImage"), System.Drawing.Image)
        Me.InsertLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.InsertLoadB.ToolTipTitle = "dradaRio"
        Me.InsertLoadB.UniqueName = "ABD5E4D1E90F44F7ADB5A250A92E8412"
        '
        'ChangeLoadB
        '
        Me.ChangeLoadB.Image = CType(resources.GetObject("ChangeLoadB.Image"), System.Drawing.Image)
        Me.ChangeLoadB.ToolTipBody = "Change Load Data"
        Me.ChangeLoadB.ToolTipImage = CType(resources.GetObject("ChangeLoadB.ToolTipImage"), System.Drawing.Image)
        Me.ChangeLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.ChangeLoadB.ToolTipTitle = "dradaRio"
        Me.ChangeLoadB.UniqueName = "38BAA01B4F8445D0B883CAE92B2297FE"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 394
        Me.Label3.Values.Text = "Load"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(160, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 399
        Me.Label24.Values.Text = "Mtr"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 396
        Me.Label1.Values.Text = "Distance"
        '
        'eDSelectBusbarDGT
        '
        Me.eDSelectBusbarDGT.AllowUserToAddRows = False
        Me.eDSelectBusbarDGT.AllowUserToDeleteRows = False
        Me.eDSelectBusbarDGT.AllowUserToResizeRows = False
        Me.eDSelectBusbarDGT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDSelectBusbarDGT.ContextMenuStrip = Me.eDCM
        Me.eDSelectBusbarDGT.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.InvisibleSorting
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eDSelectBusbarDGT.DefaultCellStyle = DataGridViewCellStyle53
        Me.eDSelectBusbarDGT.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.Years
        Me.eDSelectBusbarDGT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDSelectBusbarDGT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDSelectBusbarDGT.Location = New System.Drawing.Point(300, 350)
        Me.eDSelectBusbarDGT.MultiSelect = False
        Me.eDSelectBusbarDGT.Name = "eDSelectBusbarDGT"
        Me.eDSelectBusbarDGT.ReadOnly = True
        Me.eDSelectBusbarDGT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDSelectBusbarDGT.Size = New System.Drawing.Size(280, 80)
        Me.eDSelectBusbarDGT.TabIndex = 642
        '
        'eDCM
        '
        Me.eDCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSelectB, Me.eDClearFilterB})
        Me.eDCM.Name = "eDCM"
        Me.eDCM.Size = New System.Drawing.Size(225, 48)
        '
        'eDSelectB
        '
        Me.eDSelectB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSelectB.Image = CType(resources.GetObject("eDSelectB.Image"), System.Drawing.Image)
        Me.eDSelectB.Name = "eDSelectB"
        Me.eDSelectB.Size = New System.Drawing.Size(224, 22)
        Me.eDSelectB.Text = "&Select Busbar Configuration"
        '
        'eDClearFilterB
        '
        Me.eDClearFilterB.Image = CType(resources.GetObject("eDClearFilterB.Image"), System.Drawing.Image)
        Me.eDClearFilterB.Name = "eDClearFilterB"
        Me.eDClearFilterB.Size = New System.Drawing.Size(224, 22)
        Me.eDClearFilterB.Text = "&Clear Filter"
        '
        'CloseB
        '
        Me.CloseB.Name = "CloseB"
        Me.CloseB.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.CloseB.Text = "Close"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDFlyoutPoleConfiguration
        '
        Me.eDFlyoutPoleConfiguration.BackColor = System.Drawing.SystemColors.Control
        Me.eDFlyoutPoleConfiguration.CloseMode = DevComponents.DotNetBar.Controls.eFlyoutCloseMode.LostFocus
        Me.eDFlyoutPoleConfiguration.Content = Me.eDBusbarPoleConfigurationPanel
        Me.eDFlyoutPoleConfiguration.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.PopupForm
        Me.eDFlyoutPoleConfiguration.DropShadow = False
        Me.eDFlyoutPoleConfiguration.TargetControl = Me.eDBusbarPoleConfigurationHG
        '
        'eDTapOffLoadFlyout
        '
        Me.eDTapOffLoadFlyout.Content = Me.eDTapOffLoadFlyPanel
        Me.eDTapOffLoadFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.TransparentForm
        Me.eDTapOffLoadFlyout.DropShadow = False
        Me.eDTapOffLoadFlyout.TargetControl = Me.LocalDataHG
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "911E16FE293B45993489E92D005F8382"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
    End Sub

End Class
