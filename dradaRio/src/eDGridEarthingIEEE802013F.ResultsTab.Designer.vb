Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        Me.NoofPedestalsT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoofPedestalsT, True)
        Me.NoofPedestalsT.Increment = 1.0R
        Me.NoofPedestalsT.Location = New System.Drawing.Point(170, 10)
        Me.NoofPedestalsT.MaxValue = 9999.0R
        Me.NoofPedestalsT.MinValue = 0.0R
        Me.NoofPedestalsT.Name = "NoofPedestalsT"
        Me.NoofPedestalsT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NoofPedestalsT, New DevComponents.DotNetBar.SuperTooltipInfo("Reference Temperature", "dradaRio", "Range: 0 °C To 75 °C", Nothing, CType(resources.GetObject("NoofPedestalsT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.NoofPedestalsT.TabIndex = 26
        Me.NoofPedestalsT.Value = 25.0R
        Me.NoofPedestalsT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofPedestalsT.WatermarkText = "No. of Pedestal"
        '
        'MCorrosionAllowanceT
        '
        Me.MCorrosionAllowanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MCorrosionAllowanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MCorrosionAllowanceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MCorrosionAllowanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MCorrosionAllowanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MCorrosionAllowanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MCorrosionAllowanceT.DisplayFormat = "###0.##"
        Me.MCorrosionAllowanceT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.MCorrosionAllowanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCorrosionAllowanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MCorrosionAllowanceT, True)
        Me.MCorrosionAllowanceT.Increment = 1.0R
        Me.MCorrosionAllowanceT.Location = New System.Drawing.Point(250, 160)
        Me.MCorrosionAllowanceT.MaxValue = 100.0R
        Me.MCorrosionAllowanceT.MinValue = 0.0R
        Me.MCorrosionAllowanceT.Name = "MCorrosionAllowanceT"
        Me.MCorrosionAllowanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MCorrosionAllowanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Corrosion Allowance: IS 3043:2018 (Clause 13.6.1-Table 5)", "dradaRio", "", CType(resources.GetObject("MCorrosionAllowanceT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("MCorrosionAllowanceT.SuperTooltip1"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MCorrosionAllowanceT.TabIndex = 30
        Me.MCorrosionAllowanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MCorrosionAllowanceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCorrosionAllowanceT.WatermarkText = "Corrosion Allowance"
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
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.KryptonPage1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(689, 571)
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
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.KryptonHeaderGroup1)
        Me.InputTabT.Controls.Add(Me.eDOptionsHG)
        Me.InputTabT.Controls.Add(Me.eDMaterialHG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(639, 569)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(10, 440)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel34)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.GridConductorSpacingT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.StepTolerableVoltageT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.GridResistanceT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.StepVoltageT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.TouchTolerableVoltageT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.TouchVoltageT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(620, 120)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 638
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Result"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel32.Location = New System.Drawing.Point(280, 70)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 491
        Me.KryptonLabel32.Values.Text = "Ω"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel33.Location = New System.Drawing.Point(320, 70)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(139, 18)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 486
        Me.KryptonLabel33.Values.Text = "Grid Conductor Spacing"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel34.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(143, 18)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 384
        Me.KryptonLabel34.Values.Text = "Touch Tolerable Voltage"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel35.Location = New System.Drawing.Point(570, 70)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.TabIndex = 490
        Me.KryptonLabel35.Values.Text = "Mtr"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel36.Location = New System.Drawing.Point(320, 40)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(130, 18)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.TabIndex = 386
        Me.KryptonLabel36.Values.Text = "StepTolerable Voltage"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel37.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 487
        Me.KryptonLabel37.Values.Text = "Grid Resistance"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel38.Location = New System.Drawing.Point(320, 10)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(80, 18)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 385
        Me.KryptonLabel38.Values.Text = "Step Voltage"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel40.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(89, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 383
        Me.KryptonLabel40.Values.Text = "Touch Voltage"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel42.Location = New System.Drawing.Point(280, 10)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 477
        Me.KryptonLabel42.Values.Text = "Volt"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel43.Location = New System.Drawing.Point(280, 40)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel43.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.TabIndex = 478
        Me.KryptonLabel43.Values.Text = "Volt"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel45.Location = New System.Drawing.Point(570, 10)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel45.TabIndex = 479
        Me.KryptonLabel45.Values.Text = "Volt"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel46.Location = New System.Drawing.Point(570, 40)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel46.TabIndex = 480
        Me.KryptonLabel46.Values.Text = "Volt"
        '
        'eDOptionsHG
        '
        Me.eDOptionsHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDOptionsHG.HeaderVisibleSecondary = False
        Me.eDOptionsHG.Location = New System.Drawing.Point(330, 410)
        Me.eDOptionsHG.Name = "eDOptionsHG"
        Me.eDOptionsHG.Size = New System.Drawing.Size(300, 22)
        Me.eDOptionsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDOptionsHG.TabIndex = 3
        Me.eDOptionsHG.Tag = ""
        Me.eDOptionsHG.ValuesPrimary.Heading = "Calculation Options"
        Me.eDOptionsHG.ValuesPrimary.Image = CType(resources.GetObject("eDOptionsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDOptionsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDMaterialHG
        '
        Me.eDMaterialHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDMaterialHG.HeaderVisibleSecondary = False
        Me.eDMaterialHG.Location = New System.Drawing.Point(10, 410)
        Me.eDMaterialHG.Name = "eDMaterialHG"
        Me.eDMaterialHG.Size = New System.Drawing.Size(300, 22)
        Me.eDMaterialHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDMaterialHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDMaterialHG.TabIndex = 2
        Me.eDMaterialHG.Tag = ""
        Me.eDMaterialHG.ValuesPrimary.Description = "[Select]"
        Me.eDMaterialHG.ValuesPrimary.Heading = ""
        Me.eDMaterialHG.ValuesPrimary.Image = CType(resources.GetObject("eDMaterialHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDMaterialHG.ValuesSecondary.Heading = ""
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.RiserCalculationHG)
        Me.ResultsTabT.Controls.Add(Me.InPutResultG)
        Me.ResultsTabT.Controls.Add(Me.ResultG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(639, 569)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'RiserCalculationHG
        '
        Me.RiserCalculationHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.RiserCalculationHG.HeaderVisibleSecondary = False
        Me.RiserCalculationHG.Location = New System.Drawing.Point(10, 340)
        Me.RiserCalculationHG.Name = "RiserCalculationHG"
        Me.RiserCalculationHG.Size = New System.Drawing.Size(620, 22)
        Me.RiserCalculationHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.RiserCalculationHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserCalculationHG.TabIndex = 571
        Me.RiserCalculationHG.Tag = ""
        Me.RiserCalculationHG.ValuesPrimary.Heading = "Riser Calculation"
        Me.RiserCalculationHG.ValuesPrimary.Image = CType(resources.GetObject("RiserCalculationHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.RiserCalculationHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'InPutResultG
        '
        Me.InPutResultG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InPutResultG.HeaderVisibleSecondary = False
        Me.InPutResultG.Location = New System.Drawing.Point(10, 370)
        Me.InPutResultG.Name = "InPutResultG"
        '
        'InPutResultG.Panel
        '
        Me.InPutResultG.Panel.Controls.Add(Me.GridConductorAreaTT)
        Me.InPutResultG.Panel.Controls.Add(Me.KryptonLabel62)
        Me.InPutResultG.Panel.Controls.Add(Me.KryptonLabel47)
        Me.InPutResultG.Panel.Controls.Add(Me.GridConductorWeightTT)
        Me.InPutResultG.Panel.Controls.Add(Me.TouchTolerableVoltageTT)
        Me.InPutResultG.Panel.Controls.Add(Me.StepVoltageTT)
        Me.InPutResultG.Panel.Controls.Add(Me.TouchVoltageTT)
        Me.InPutResultG.Panel.Controls.Add(Me.KryptonLabel18)
        Me.InPutResultG.Panel.Controls.Add(Me.Label80)
        Me.InPutResultG.Panel.Controls.Add(Me.Label37)
        Me.InPutResultG.Panel.Controls.Add(Me.GridConductorSpacingTT)
        Me.InPutResultG.Panel.Controls.Add(Me.StepTolerableVoltageTT)
        Me.InPutResultG.Panel.Controls.Add(Me.GridResistanceTT)
        Me.InPutResultG.Panel.Controls.Add(Me.Label106)
        Me.InPutResultG.Panel.Controls.Add(Me.Label38)
        Me.InPutResultG.Panel.Controls.Add(Me.Label111)
        Me.InPutResultG.Panel.Controls.Add(Me.Label39)
        Me.InPutResultG.Panel.Controls.Add(Me.Label79)
        Me.InPutResultG.Panel.Controls.Add(Me.Label36)
        Me.InPutResultG.Panel.Controls.Add(Me.Label88)
        Me.InPutResultG.Panel.Controls.Add(Me.GridConductorShapeTT)
        Me.InPutResultG.Panel.Controls.Add(Me.Label35)
        Me.InPutResultG.Panel.Controls.Add(Me.GridConductorSizeTT)
        Me.InPutResultG.Panel.Controls.Add(Me.Label71)
        Me.InPutResultG.Panel.Controls.Add(Me.Label101)
        Me.InPutResultG.Panel.Controls.Add(Me.Label72)
        Me.InPutResultG.Panel.Controls.Add(Me.Label73)
        Me.InPutResultG.Panel.Controls.Add(Me.KryptonLabel48)
        Me.InPutResultG.Size = New System.Drawing.Size(620, 190)
        Me.InPutResultG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InPutResultG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InPutResultG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InPutResultG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InPutResultG.TabIndex = 570
        Me.InPutResultG.Tag = ""
        Me.InPutResultG.ValuesPrimary.Heading = "Result"
        Me.InPutResultG.ValuesPrimary.Image = Nothing
        Me.InPutResultG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel62.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(121, 18)
        Me.KryptonLabel62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.TabIndex = 511
        Me.KryptonLabel62.Values.Text = "Grid Conductor Area"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel47.Location = New System.Drawing.Point(320, 100)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(135, 18)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 508
        Me.KryptonLabel47.Values.Text = "Grid Conductor Weight"
        '
        'TouchTolerableVoltageTT
        '
        Me.TouchTolerableVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TouchTolerableVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TouchTolerableVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TouchTolerableVoltageTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TouchTolerableVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TouchTolerableVoltageTT.DisplayFormat = "#######0.##"
        Me.TouchTolerableVoltageTT.Enabled = False
        Me.TouchTolerableVoltageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchTolerableVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.TouchTolerableVoltageTT.Increment = 1.0R
        Me.TouchTolerableVoltageTT.Location = New System.Drawing.Point(490, 10)
        Me.TouchTolerableVoltageTT.Name = "TouchTolerableVoltageTT"
        Me.TouchTolerableVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.TouchTolerableVoltageTT.TabIndex = 507
        '
        'StepVoltageTT
        '
        Me.StepVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StepVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StepVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StepVoltageTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StepVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StepVoltageTT.DisplayFormat = "#######0.##"
        Me.StepVoltageTT.Enabled = False
        Me.StepVoltageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.StepVoltageTT.Increment = 1.0R
        Me.StepVoltageTT.Location = New System.Drawing.Point(200, 40)
        Me.StepVoltageTT.Name = "StepVoltageTT"
        Me.StepVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.StepVoltageTT.TabIndex = 506
        '
        'TouchVoltageTT
        '
        Me.TouchVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TouchVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TouchVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TouchVoltageTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TouchVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TouchVoltageTT.DisplayFormat = "#######0.##"
        Me.TouchVoltageTT.Enabled = False
        Me.TouchVoltageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.TouchVoltageTT.Increment = 1.0R
        Me.TouchVoltageTT.Location = New System.Drawing.Point(200, 10)
        Me.TouchVoltageTT.Name = "TouchVoltageTT"
        Me.TouchVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.TouchVoltageTT.TabIndex = 505
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel18.Location = New System.Drawing.Point(280, 100)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 491
        Me.KryptonLabel18.Values.Text = "Ω"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Maroon
        Me.Label80.Location = New System.Drawing.Point(320, 130)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(139, 18)
        Me.Label80.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label80.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.TabIndex = 486
        Me.Label80.Values.Text = "Grid Conductor Spacing"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 384
        Me.Label37.Values.Text = "Step Voltage"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(570, 130)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 20)
        Me.Label106.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label106.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label106.TabIndex = 490
        Me.Label106.Values.Text = "Mtr"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(320, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(134, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 386
        Me.Label38.Values.Text = "Tolerable Step Voltage"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Maroon
        Me.Label111.Location = New System.Drawing.Point(10, 100)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(94, 18)
        Me.Label111.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label111.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label111.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.TabIndex = 487
        Me.Label111.Values.Text = "Grid Resistance"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(320, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(143, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 385
        Me.Label39.Values.Text = "Tolerable Touch Voltage"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Maroon
        Me.Label79.Location = New System.Drawing.Point(10, 70)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(130, 18)
        Me.Label79.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label79.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.TabIndex = 481
        Me.Label79.Values.Text = "Grid Conductor Shape"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(10, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(89, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 383
        Me.Label36.Values.Text = "Touch Voltage"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Maroon
        Me.Label88.Location = New System.Drawing.Point(320, 70)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(118, 18)
        Me.Label88.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label88.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.TabIndex = 483
        Me.Label88.Values.Text = "Grid Conductor Size"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(280, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 18)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    End Sub

End Class
