Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(330, 430)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(81, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 167
        Me.Label48.Values.Text = "Group Factor"
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(160, 180)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 18)
        Me.Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.TabIndex = 498
        Me.Label62.Values.Text = "300"
        '
        'GFT
        '
        Me.GFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GFT.Enabled = False
        Me.GFT.Increment = 1.0R
        Me.GFT.Location = New System.Drawing.Point(420, 430)
        Me.GFT.MinValue = -1.7976R
        Me.GFT.Name = "GFT"
        Me.GFT.Size = New System.Drawing.Size(93, 22)
        Me.GFT.TabIndex = 483
        Me.GFT.WatermarkColor = System.Drawing.Color.Blue
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(110, 180)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 497
        Me.Label61.Values.Text = "150"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(20, 200)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 18)
        Me.Label49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.TabIndex = 485
        Me.Label49.Values.Text = "2"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Maroon
        Me.Label60.Location = New System.Drawing.Point(70, 180)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 496
        Me.Label60.Values.Text = "0"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(20, 220)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 486
        Me.Label50.Values.Text = "3"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(20, 400)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 495
        Me.Label59.Values.Text = "12"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(20, 240)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 487
        Me.Label51.Values.Text = "4"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Maroon
        Me.Label58.Location = New System.Drawing.Point(20, 380)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 18)
        Me.Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.TabIndex = 494
        Me.Label58.Values.Text = "11"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Maroon
        Me.Label52.Location = New System.Drawing.Point(20, 260)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 18)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.TabIndex = 488
        Me.Label52.Values.Text = "5"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Maroon
        Me.Label57.Location = New System.Drawing.Point(20, 360)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 493
        Me.Label57.Values.Text = "10"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Maroon
        Me.Label53.Location = New System.Drawing.Point(20, 280)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 18)
        Me.Label53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.TabIndex = 489
        Me.Label53.Values.Text = "6"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Maroon
        Me.Label56.Location = New System.Drawing.Point(20, 340)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 492
        Me.Label56.Values.Text = "9"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(20, 300)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 18)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label54.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.TabIndex = 490
        Me.Label54.Values.Text = "7"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Maroon
        Me.Label55.Location = New System.Drawing.Point(20, 320)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 18)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.TabIndex = 491
        Me.Label55.Values.Text = "8"
        '
        'T2TabT
        '
        Me.T2TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T2TabT.Controls.Add(Me.eDIS732ComplianceFlyPanel)
        Me.T2TabT.Controls.Add(Me.eDHarmonicFlyPanel)
        Me.T2TabT.Controls.Add(Me.eDCalculationOptionsPanel)
        Me.T2TabT.Controls.Add(Me.eDProtectedDeviceFlyPanel)
        Me.T2TabT.Flags = 65534
        Me.T2TabT.LastVisibleSet = True
        Me.T2TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T2TabT.Name = "T2TabT"
        Me.T2TabT.Size = New System.Drawing.Size(759, 539)
        Me.T2TabT.Text = "2"
        Me.T2TabT.TextTitle = "2"
        Me.T2TabT.ToolTipTitle = "Page ToolTip"
        Me.T2TabT.UniqueName = "EB2CDCA0D17B44980DB54A1B711A5421"
        Me.T2TabT.Visible = False
        '
        'eDIS732ComplianceFlyPanel
        '
        Me.eDIS732ComplianceFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDIS732ComplianceFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDIS732ComplianceFlyPanel.IsSplitterFixed = True
        Me.eDIS732ComplianceFlyPanel.Location = New System.Drawing.Point(280, 250)
        Me.eDIS732ComplianceFlyPanel.Name = "eDIS732ComplianceFlyPanel"
        Me.eDIS732ComplianceFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDIS732ComplianceFlyPanel.Panel1
        '
        Me.eDIS732ComplianceFlyPanel.Panel1.Controls.Add(Me.eDIS732ComplianceFlyPanelCloseB)
        Me.eDIS732ComplianceFlyPanel.Panel1.Controls.Add(Me.KryptonLabel96)
        CType(Me.eDIS732ComplianceFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDIS732ComplianceFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDIS732ComplianceFlyPanel.Panel2
        '
        Me.eDIS732ComplianceFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup1)
        CType(Me.eDIS732ComplianceFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDIS732ComplianceFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDIS732ComplianceFlyPanel.Size = New System.Drawing.Size(470, 270)
        Me.eDIS732ComplianceFlyPanel.SplitterDistance = 25
        Me.eDIS732ComplianceFlyPanel.SplitterWidth = 0
        Me.eDIS732ComplianceFlyPanel.TabIndex = 656
        '
        'eDIS732ComplianceFlyPanelCloseB
        '
        Me.eDIS732ComplianceFlyPanelCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDIS732ComplianceFlyPanelCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDIS732ComplianceFlyPanelCloseB.Location = New System.Drawing.Point(445, 0)
        Me.eDIS732ComplianceFlyPanelCloseB.Name = "eDIS732ComplianceFlyPanelCloseB"
        Me.eDIS732ComplianceFlyPanelCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDIS732ComplianceFlyPanelCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDIS732ComplianceFlyPanelCloseB.TabIndex = 9
        Me.eDIS732ComplianceFlyPanelCloseB.Values.Image = CType(resources.GetObject("eDIS732ComplianceFlyPanelCloseB.Values.Image"), System.Drawing.Image)
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDIS732ComplianceFlyPanelCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDIS732ComplianceFlyPanelCloseB.Values.Text = ""
        '
        'KryptonLabel96
        '
        Me.KryptonLabel96.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel96.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel96.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel96.Name = "KryptonLabel96"
        Me.KryptonLabel96.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel96.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel96.TabIndex = 4
        Me.KryptonLabel96.Values.Image = CType(resources.GetObject("KryptonLabel96.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel96.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.CalculateB})
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.CurrentRatingTTIS1)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ComplianceIS1)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ComplianceIS2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingTTIS2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.CurrentRatingTTIS2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel102)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel103)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel114)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel115)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel116)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel117)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel118)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingSetIS)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel120)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel113)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line40)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel112)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line39)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel109)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel107)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel108)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel101)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel106)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingTTIS1)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel104)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel105)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.FullLoadCurrentTTIS)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel97)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel110)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel111)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel119)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(470, 245)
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
        Me.KryptonHeaderGroup1.TabIndex = 535
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "IS 732 : 2019 Compliance for Overloading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'CalculateB
        '
        Me.CalculateB.Image = CType(resources.GetObject("CalculateB.Image"), System.Drawing.Image)
        Me.CalculateB.ToolTipBody = "Re Calculate"
        Me.CalculateB.ToolTipImage = My.Resources.Resources.dradaRio
        Me.CalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CalculateB.ToolTipTitle = "dradaRio"
        Me.CalculateB.UniqueName = "75CB4BCB60D94E53678861B118A5D737"
        '
        'CurrentRatingTTIS1
        '
        Me.CurrentRatingTTIS1.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentRatingTTIS1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingTTIS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingTTIS1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingTTIS1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingTTIS1.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingTTIS1.DisplayFormat = "#######0.##"
        Me.CurrentRatingTTIS1.Enabled = False
        Me.CurrentRatingTTIS1.Increment = 1.0R
        Me.CurrentRatingTTIS1.Location = New System.Drawing.Point(270, 90)
        Me.CurrentRatingTTIS1.MinValue = -1.7976R
        Me.CurrentRatingTTIS1.Name = "CurrentRatingTTIS1"
        Me.CurrentRatingTTIS1.Size = New System.Drawing.Size(80, 22)
        Me.CurrentRatingTTIS1.TabIndex = 688
        Me.CurrentRatingTTIS1.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingTTIS1.WatermarkText = "Cable Rating"
        '
        'ComplianceIS1
        '
        Me.ComplianceIS1.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComplianceIS1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ComplianceIS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ComplianceIS1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ComplianceIS1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComplianceIS1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComplianceIS1.DisabledForeColor = System.Drawing.Color.Blue
        Me.ComplianceIS1.DisplayFormat = "#######0.##"
        Me.ComplianceIS1.Enabled = False
        Me.ComplianceIS1.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ComplianceIS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComplianceIS1.ForeColor = System.Drawing.Color.Blue
        Me.ComplianceIS1.Increment = 0.001R
        Me.ComplianceIS1.Location = New System.Drawing.Point(360, 90)
        Me.ComplianceIS1.MinValue = -1.7976R
        Me.ComplianceIS1.Name = "ComplianceIS1"
        Me.ComplianceIS1.Size = New System.Drawing.Size(90, 22)
        Me.ComplianceIS1.TabIndex = 687
        Me.ComplianceIS1.WatermarkColor = System.Drawing.Color.Gray
        Me.ComplianceIS1.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComplianceIS1.WatermarkText = "Not Complied"
        '
        'ComplianceIS2
        '
        Me.ComplianceIS2.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComplianceIS2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ComplianceIS2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ComplianceIS2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ComplianceIS2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComplianceIS2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComplianceIS2.DisabledForeColor = System.Drawing.Color.Blue
        Me.ComplianceIS2.DisplayFormat = "#######0.##"
        Me.ComplianceIS2.Enabled = False
        Me.ComplianceIS2.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ComplianceIS2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComplianceIS2.ForeColor = System.Drawing.Color.Blue
        Me.ComplianceIS2.Increment = 0.001R
        Me.ComplianceIS2.Location = New System.Drawing.Point(360, 180)
        Me.ComplianceIS2.MinValue = -1.7976R
        Me.ComplianceIS2.Name = "ComplianceIS2"
        Me.ComplianceIS2.Size = New System.Drawing.Size(90, 22)
        Me.ComplianceIS2.TabIndex = 657
        Me.ComplianceIS2.WatermarkColor = System.Drawing.Color.Gray
        Me.ComplianceIS2.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComplianceIS2.WatermarkText = "Not Complied"
        '
        'ProtectiveSwitchgearRatingTTIS2
        '
        Me.ProtectiveSwitchgearRatingTTIS2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProtectiveSwitchgearRatingTTIS2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ProtectiveSwitchgearRatingTTIS2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProtectiveSwitchgearRatingTTIS2.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTTIS2.DisplayFormat = "#######0.##"
        Me.ProtectiveSwitchgearRatingTTIS2.Enabled = False
        Me.ProtectiveSwitchgearRatingTTIS2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingTTIS2.Increment = 1.0R
        Me.ProtectiveSwitchgearRatingTTIS2.Location = New System.Drawing.Point(110, 180)
        Me.ProtectiveSwitchgearRatingTTIS2.MinValue = -1.7976R
        Me.ProtectiveSwitchgearRatingTTIS2.Name = "ProtectiveSwitchgearRatingTTIS2"
        Me.ProtectiveSwitchgearRatingTTIS2.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveSwitchgearRatingTTIS2.TabIndex = 686
        Me.ProtectiveSwitchgearRatingTTIS2.WatermarkColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTTIS2.WatermarkText = "SWG Rating"
        '
        'CurrentRatingTTIS2
        '
        Me.CurrentRatingTTIS2.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentRatingTTIS2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingTTIS2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingTTIS2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingTTIS2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingTTIS2.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingTTIS2.DisplayFormat = "#######0.##"
        Me.CurrentRatingTTIS2.Enabled = False
        Me.CurrentRatingTTIS2.Increment = 1.0R
        Me.CurrentRatingTTIS2.Location = New System.Drawing.Point(270, 180)
        Me.CurrentRatingTTIS2.MinValue = -1.7976R
        Me.CurrentRatingTTIS2.Name = "CurrentRatingTTIS2"
        Me.CurrentRatingTTIS2.Size = New System.Drawing.Size(80, 22)
        Me.CurrentRatingTTIS2.TabIndex = 684
        Me.CurrentRatingTTIS2.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingTTIS2.WatermarkText = "Cable Rating"
        '
        'KryptonLabel102
        '
        Me.KryptonLabel102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel102.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel102.Location = New System.Drawing.Point(360, 140)
        Me.KryptonLabel102.Name = "KryptonLabel102"
        Me.KryptonLabel102.Size = New System.Drawing.Size(73, 18)
        Me.KryptonLabel102.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel102.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel102.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel102.TabIndex = 679
        Me.KryptonLabel102.Values.Text = "Compliance"
        '
        'KryptonLabel103
        '
        Me.KryptonLabel103.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel103.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel103.Location = New System.Drawing.Point(290, 160)
        Me.KryptonLabel103.Name = "KryptonLabel103"
        Me.KryptonLabel103.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel103.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel103.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel103.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel103.TabIndex = 677
        Me.KryptonLabel103.Values.Text = "Amp."
        '
        'KryptonLabel114
        '
        Me.KryptonLabel114.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel114.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel114.Location = New System.Drawing.Point(270, 140)
        Me.KryptonLabel114.Name = "KryptonLabel114"
        Me.KryptonLabel114.Size = New System.Drawing.Size(79, 18)
        Me.KryptonLabel114.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel114.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel114.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel114.TabIndex = 676
        Me.KryptonLabel114.Values.Text = "Cable Rating"
        '
        'KryptonLabel115
        '
        Me.KryptonLabel115.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel115.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel115.Location = New System.Drawing.Point(130, 160)
        Me.KryptonLabel115.Name = "KryptonLabel115"
        Me.KryptonLabel115.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel115.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel115.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel115.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel115.TabIndex = 675
        Me.KryptonLabel115.Values.Text = "Amp."
        '
        'KryptonLabel116
        '
        Me.KryptonLabel116.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel116.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel116.Location = New System.Drawing.Point(110, 140)
        Me.KryptonLabel116.Name = "KryptonLabel116"
        Me.KryptonLabel116.Size = New System.Drawing.Size(75, 18)
        Me.KryptonLabel116.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel116.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel116.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel116.TabIndex = 673
        Me.KryptonLabel116.Values.Text = "SWG Rating"
        '
        'KryptonLabel117
        '
        Me.KryptonLabel117.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel117.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel117.Location = New System.Drawing.Point(10, 140)
        Me.KryptonLabel117.Name = "KryptonLabel117"
        Me.KryptonLabel117.Size = New System.Drawing.Size(82, 18)
        Me.KryptonLabel117.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel117.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel117.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel117.TabIndex = 672
        Me.KryptonLabel117.Values.Text = "SWG O/L Set"
        '
        'KryptonLabel118
        '
        Me.KryptonLabel118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel118.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel118.Location = New System.Drawing.Point(30, 160)
        Me.KryptonLabel118.Name = "KryptonLabel118"
        Me.KryptonLabel118.Size = New System.Drawing.Size(52, 18)
        Me.KryptonLabel118.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel118.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel118.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel118.TabIndex = 671
        Me.KryptonLabel118.Values.Text = "x Rated"
        '
        'ProtectiveSwitchgearRatingSetIS
        '
        Me.ProtectiveSwitchgearRatingSetIS.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProtectiveSwitchgearRatingSetIS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ProtectiveSwitchgearRatingSetIS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProtectiveSwitchgearRatingSetIS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ProtectiveSwitchgearRatingSetIS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProtectiveSwitchgearRatingSetIS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProtectiveSwitchgearRatingSetIS.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingSetIS.DisplayFormat = "#######0.## "" x Rated"""
        Me.ProtectiveSwitchgearRatingSetIS.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ProtectiveSwitchgearRatingSetIS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingSetIS.ForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingSetIS.Increment = 0.1R
        Me.ProtectiveSwitchgearRatingSetIS.Location = New System.Drawing.Point(10, 180)
        Me.ProtectiveSwitchgearRatingSetIS.MaxValue = 10.0R
        Me.ProtectiveSwitchgearRatingSetIS.MinValue = 0.1R
        Me.ProtectiveSwitchgearRatingSetIS.Name = "ProtectiveSwitchgearRatingSetIS"
        Me.ProtectiveSwitchgearRatingSetIS.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveSwitchgearRatingSetIS.TabIndex = 670
        Me.ProtectiveSwitchgearRatingSetIS.Value = 1.0R
        Me.ProtectiveSwitchgearRatingSetIS.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProtectiveSwitchgearRatingSetIS.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingSetIS.WatermarkText = "FL Current"
        '
        'KryptonLabel120
        '
        Me.KryptonLabel120.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel120.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel120.Location = New System.Drawing.Point(90, 180)
        Me.KryptonLabel120.Name = "KryptonLabel120"
        Me.KryptonLabel120.Size = New System.Drawing.Size(22, 24)
        Me.KryptonLabel120.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel120.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.KryptonLabel120.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel120.TabIndex = 681
        Me.KryptonLabel120.Values.Text = "x"
        '
        'KryptonLabel113
        '
        Me.KryptonLabel113.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel113.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel113.Location = New System.Drawing.Point(10, 120)
        Me.KryptonLabel113.Name = "KryptonLabel113"
        Me.KryptonLabel113.Size = New System.Drawing.Size(80, 18)
        Me.KryptonLabel113.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel113.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel113.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel113.TabIndex = 669
        Me.KryptonLabel113.Values.Text = "Compliance2"
        '
        'Line40
        '
        Me.Line40.BackColor = System.Drawing.Color.Transparent
        Me.Line40.ForeColor = System.Drawing.Color.Maroon
        Me.Line40.Location = New System.Drawing.Point(80, 125)
        Me.Line40.Name = "Line40"
        Me.Line40.Size = New System.Drawing.Size(380, 5)
        Me.Line40.TabIndex = 668
        Me.Line40.Text = "Line40"
        '
        'KryptonLabel112
        '
        Me.KryptonLabel112.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel112.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel112.Location = New System.Drawing.Point(10, 30)
        Me.KryptonLabel112.Name = "KryptonLabel112"
        Me.KryptonLabel112.Size = New System.Drawing.Size(80, 18)
        Me.KryptonLabel112.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel112.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel112.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel112.TabIndex = 667
        Me.KryptonLabel112.Values.Text = "Compliance1"
        '
        'Line39
        '
        Me.Line39.BackColor = System.Drawing.Color.Transparent
        Me.Line39.ForeColor = System.Drawing.Color.Maroon
        Me.Line39.Location = New System.Drawing.Point(80, 35)
        Me.Line39.Name = "Line39"
        Me.Line39.Size = New System.Drawing.Size(380, 5)
        Me.Line39.TabIndex = 664
        Me.Line39.Text = "Line39"
        '
        'KryptonLabel109
        '
        Me.KryptonLabel109.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel109.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel109.Location = New System.Drawing.Point(360, 50)
        Me.KryptonLabel109.Name = "KryptonLabel109"
        Me.KryptonLabel109.Size = New System.Drawing.Size(73, 18)
        Me.KryptonLabel109.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel109.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel109.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel109.TabIndex = 658
        Me.KryptonLabel109.Values.Text = "Compliance"
        '
        'KryptonLabel107
        '
        Me.KryptonLabel107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel107.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel107.Location = New System.Drawing.Point(290, 70)
        Me.KryptonLabel107.Name = "KryptonLabel107"
        Me.KryptonLabel107.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel107.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel107.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel107.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel107.TabIndex = 656
        Me.KryptonLabel107.Values.Text = "Amp."
        '
        'KryptonLabel108
        '
        Me.KryptonLabel108.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel108.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel108.Location = New System.Drawing.Point(270, 50)
        Me.KryptonLabel108.Name = "KryptonLabel108"
        Me.KryptonLabel108.Size = New System.Drawing.Size(79, 18)
        Me.KryptonLabel108.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel108.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel108.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel108.TabIndex = 654
        Me.KryptonLabel108.Values.Text = "Cable Rating"
        '
        'KryptonLabel101
        '
        Me.KryptonLabel101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel101.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel101.Location = New System.Drawing.Point(130, 70)
    End Sub

End Class
