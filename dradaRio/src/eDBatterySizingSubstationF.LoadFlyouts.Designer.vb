Partial Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingSubstationF))
        Me.InputTabT.Controls.Add(Me.eDRandomLoadHG)
        Me.InputTabT.Controls.Add(Me.eDNewLoadHG)
        Me.InputTabT.Controls.Add(Me.eDBaseLoadFlyPanel)
        Me.InputTabT.Controls.Add(Me.eDBaseLoadHG)
        Me.InputTabT.Controls.Add(Me.eDNewLoadFlyPanel)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(612, 479)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'eDFactorsHG
        '
        Me.eDFactorsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.eDFactorsHG.HeaderVisibleSecondary = False
        Me.eDFactorsHG.Location = New System.Drawing.Point(310, 450)
        Me.eDFactorsHG.Name = "eDFactorsHG"
        Me.eDFactorsHG.Size = New System.Drawing.Size(140, 22)
        Me.eDFactorsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDFactorsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFactorsHG.TabIndex = 4
        Me.eDFactorsHG.Tag = ""
        Me.eDFactorsHG.ValuesPrimary.Heading = "Factors"
        Me.eDFactorsHG.ValuesPrimary.Image = CType(resources.GetObject("eDFactorsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDFactorsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDFactorsFlyPanel
        '
        Me.eDFactorsFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFactorsFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFactorsFlyPanel.IsSplitterFixed = True
        Me.eDFactorsFlyPanel.Location = New System.Drawing.Point(850, 160)
        Me.eDFactorsFlyPanel.Name = "eDFactorsFlyPanel"
        Me.eDFactorsFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFactorsFlyPanel.Panel1
        '
        Me.eDFactorsFlyPanel.Panel1.Controls.Add(Me.eDFactorsFlyOutCloseB)
        Me.eDFactorsFlyPanel.Panel1.Controls.Add(Me.KryptonLabel3)
        Me.eDFactorsFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFactorsFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFactorsFlyPanel.Panel2
        '
        Me.eDFactorsFlyPanel.Panel2.Controls.Add(Me.FactorG)
        Me.eDFactorsFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFactorsFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFactorsFlyPanel.Size = New System.Drawing.Size(220, 180)
        Me.eDFactorsFlyPanel.SplitterDistance = 25
        Me.eDFactorsFlyPanel.SplitterWidth = 0
        Me.eDFactorsFlyPanel.TabIndex = 644
        '
        'eDFactorsFlyOutCloseB
        '
        Me.eDFactorsFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDFactorsFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFactorsFlyOutCloseB.Location = New System.Drawing.Point(195, 0)
        Me.eDFactorsFlyOutCloseB.Name = "eDFactorsFlyOutCloseB"
        Me.eDFactorsFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDFactorsFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFactorsFlyOutCloseB.TabIndex = 9
        Me.eDFactorsFlyOutCloseB.Values.Image = CType(resources.GetObject("eDFactorsFlyOutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFactorsFlyOutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFactorsFlyOutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFactorsFlyOutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFactorsFlyOutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFactorsFlyOutCloseB.Values.Text = ""
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Image = CType(resources.GetObject("KryptonLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel3.Values.Text = "dradaRio"
        '
        'FactorG
        '
        Me.FactorG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FactorG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.FactorG.HeaderVisibleSecondary = False
        Me.FactorG.Location = New System.Drawing.Point(0, 0)
        Me.FactorG.Name = "FactorG"
        '
        'FactorG.Panel
        '
        Me.FactorG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.FactorG.Panel.Controls.Add(Me.Label25)
        Me.FactorG.Panel.Controls.Add(Me.Label26)
        Me.FactorG.Panel.Controls.Add(Me.EndofCellVoltT)
        Me.FactorG.Panel.Controls.Add(Me.Label24)
        Me.FactorG.Panel.Controls.Add(Me.AgingFactorT)
        Me.FactorG.Panel.Controls.Add(Me.Label23)
        Me.FactorG.Panel.Controls.Add(Me.RoomTempT)
        Me.FactorG.Panel.Controls.Add(Me.DesignFactorT)
        Me.FactorG.Size = New System.Drawing.Size(220, 155)
        Me.FactorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.FactorG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.FactorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.FactorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.FactorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.FactorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FactorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.FactorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.FactorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FactorG.TabIndex = 564
        Me.FactorG.Tag = ""
        Me.FactorG.ValuesPrimary.Heading = "Factor"
        Me.FactorG.ValuesPrimary.Image = Nothing
        Me.FactorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel6.Location = New System.Drawing.Point(190, 40)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 459
        Me.KryptonLabel6.Values.Text = "°C"
        '
        'eDRandomLoadFlyPanel
        '
        Me.eDRandomLoadFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDRandomLoadFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDRandomLoadFlyPanel.IsSplitterFixed = True
        Me.eDRandomLoadFlyPanel.Location = New System.Drawing.Point(850, 10)
        Me.eDRandomLoadFlyPanel.Name = "eDRandomLoadFlyPanel"
        Me.eDRandomLoadFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDRandomLoadFlyPanel.Panel1
        '
        Me.eDRandomLoadFlyPanel.Panel1.Controls.Add(Me.eDRandomLoadFlyCloseB)
        Me.eDRandomLoadFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.eDRandomLoadFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRandomLoadFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDRandomLoadFlyPanel.Panel2
        '
        Me.eDRandomLoadFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup3)
        Me.eDRandomLoadFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRandomLoadFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDRandomLoadFlyPanel.Size = New System.Drawing.Size(200, 120)
        Me.eDRandomLoadFlyPanel.SplitterDistance = 25
        Me.eDRandomLoadFlyPanel.SplitterWidth = 0
        Me.eDRandomLoadFlyPanel.TabIndex = 643
        '
        'eDRandomLoadFlyCloseB
        '
        Me.eDRandomLoadFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDRandomLoadFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDRandomLoadFlyCloseB.Location = New System.Drawing.Point(175, 0)
        Me.eDRandomLoadFlyCloseB.Name = "eDRandomLoadFlyCloseB"
        Me.eDRandomLoadFlyCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDRandomLoadFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDRandomLoadFlyCloseB.TabIndex = 9
        Me.eDRandomLoadFlyCloseB.Values.Image = CType(resources.GetObject("eDRandomLoadFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDRandomLoadFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDRandomLoadFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDRandomLoadFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDRandomLoadFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDRandomLoadFlyCloseB.Values.Text = ""
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Image = CType(resources.GetObject("KryptonLabel2.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel2.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup3.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.RandomLoadCB})
        Me.KryptonHeaderGroup3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.Label15)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.Label14)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.RandomCapacityT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.RandomDurationT)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(200, 95)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.TabIndex = 564
        Me.KryptonHeaderGroup3.Tag = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Random Load"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'RandomLoadCB
        '
        Me.RandomLoadCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.RandomLoadCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.RandomLoadCB.Image = CType(resources.GetObject("RandomLoadCB.Image"), System.Drawing.Image)
        Me.RandomLoadCB.ToolTipBody = "Select In Case Of Random Load "
        Me.RandomLoadCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.RandomLoadCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RandomLoadCB.ToolTipTitle = "dradaRio"
        Me.RandomLoadCB.UniqueName = "499362DAE17B441444AF94F96641E3F4"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(160, 40)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(33, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 461
        Me.KryptonLabel7.Values.Text = "Min."
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(10, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.TabIndex = 643
        Me.Label15.Values.Text = "Duration"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel8.Location = New System.Drawing.Point(160, 10)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 460
        Me.KryptonLabel8.Values.Text = "Amp."
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 20)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.TabIndex = 641
        Me.Label14.Values.Text = "Capacity"
        '
        'eDRandomLoadHG
        '
        Me.eDRandomLoadHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.eDRandomLoadHG.HeaderVisibleSecondary = False
        Me.eDRandomLoadHG.Location = New System.Drawing.Point(160, 450)
        Me.eDRandomLoadHG.Name = "eDRandomLoadHG"
        Me.eDRandomLoadHG.Size = New System.Drawing.Size(140, 22)
        Me.eDRandomLoadHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDRandomLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDRandomLoadHG.TabIndex = 3
        Me.eDRandomLoadHG.Tag = ""
        Me.eDRandomLoadHG.ValuesPrimary.Heading = "Random Load"
        Me.eDRandomLoadHG.ValuesPrimary.Image = CType(resources.GetObject("eDRandomLoadHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDRandomLoadHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDNewLoadHG
        '
        Me.eDNewLoadHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.eDNewLoadHG.HeaderVisibleSecondary = False
        Me.eDNewLoadHG.Location = New System.Drawing.Point(460, 450)
        Me.eDNewLoadHG.Name = "eDNewLoadHG"
        Me.eDNewLoadHG.Size = New System.Drawing.Size(140, 22)
        Me.eDNewLoadHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDNewLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNewLoadHG.TabIndex = 5
        Me.eDNewLoadHG.Tag = ""
        Me.eDNewLoadHG.ValuesPrimary.Heading = "New Load"
        Me.eDNewLoadHG.ValuesPrimary.Image = CType(resources.GetObject("eDNewLoadHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDNewLoadHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDBaseLoadFlyPanel
        '
        Me.eDBaseLoadFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDBaseLoadFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDBaseLoadFlyPanel.IsSplitterFixed = True
        Me.eDBaseLoadFlyPanel.Location = New System.Drawing.Point(620, 10)
        Me.eDBaseLoadFlyPanel.Name = "eDBaseLoadFlyPanel"
        Me.eDBaseLoadFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDBaseLoadFlyPanel.Panel1
        '
        Me.eDBaseLoadFlyPanel.Panel1.Controls.Add(Me.eDBaseLoadFlyCloseB)
        Me.eDBaseLoadFlyPanel.Panel1.Controls.Add(Me.KryptonLabel5)
        Me.eDBaseLoadFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBaseLoadFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDBaseLoadFlyPanel.Panel2
        '
        Me.eDBaseLoadFlyPanel.Panel2.Controls.Add(Me.eDDutyCapacityG)
        Me.eDBaseLoadFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBaseLoadFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDBaseLoadFlyPanel.Size = New System.Drawing.Size(220, 150)
        Me.eDBaseLoadFlyPanel.SplitterDistance = 25
        Me.eDBaseLoadFlyPanel.SplitterWidth = 0
        Me.eDBaseLoadFlyPanel.TabIndex = 640
        '
        'eDBaseLoadFlyCloseB
        '
        Me.eDBaseLoadFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDBaseLoadFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDBaseLoadFlyCloseB.Location = New System.Drawing.Point(195, 0)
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
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Image = CType(resources.GetObject("KryptonLabel5.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel5.Values.Text = "dradaRio"
        '
        'eDDutyCapacityG
        '
        Me.eDDutyCapacityG.AllowButtonSpecToolTips = True
        Me.eDDutyCapacityG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDBaseLoadAddB, Me.eDBaseLoadUpdateB})
        Me.eDDutyCapacityG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDDutyCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.eDDutyCapacityG.HeaderVisibleSecondary = False
        Me.eDDutyCapacityG.Location = New System.Drawing.Point(0, 0)
        Me.eDDutyCapacityG.Name = "eDDutyCapacityG"
        '
        'eDDutyCapacityG.Panel
        '
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.Label7)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.BLToT)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.BLFromT)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.Label8)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.Label12)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.Label13)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.Label19)
        Me.eDDutyCapacityG.Panel.Controls.Add(Me.BLCapacityT)
        Me.eDDutyCapacityG.Size = New System.Drawing.Size(220, 125)
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDDutyCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDDutyCapacityG.TabIndex = 564
        Me.eDDutyCapacityG.Tag = ""
        Me.eDDutyCapacityG.ValuesPrimary.Heading = "Base Load"
        Me.eDDutyCapacityG.ValuesPrimary.Image = Nothing
        Me.eDDutyCapacityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDBaseLoadAddB
        '
        Me.eDBaseLoadAddB.Image = CType(resources.GetObject("eDBaseLoadAddB.Image"), System.Drawing.Image)
        Me.eDBaseLoadAddB.ToolTipBody = "Add Base Load"
        Me.eDBaseLoadAddB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDBaseLoadAddB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDBaseLoadAddB.ToolTipTitle = "dradaRio"
        Me.eDBaseLoadAddB.UniqueName = "C97727CF0EC74B77BDA45D977DA29C8D"
        '
        'eDBaseLoadUpdateB
        '
        Me.eDBaseLoadUpdateB.Image = CType(resources.GetObject("eDBaseLoadUpdateB.Image"), System.Drawing.Image)
        Me.eDBaseLoadUpdateB.ToolTipBody = "Change Base Load"
        Me.eDBaseLoadUpdateB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDBaseLoadUpdateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDBaseLoadUpdateB.ToolTipTitle = "dradaRio"
        Me.eDBaseLoadUpdateB.UniqueName = "A9D34ECA97204968178718C8C6D5E93E"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.TabIndex = 453
        Me.Label7.Values.Text = "Capacity"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(180, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 458
        Me.Label8.Values.Text = "Min."
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(180, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 457
        Me.Label12.Values.Text = "Min."
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 20)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.TabIndex = 449
        Me.Label13.Values.Text = "From (Minute)"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 20)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.TabIndex = 450
        Me.Label19.Values.Text = "To (Minute)"
        '
        'eDBaseLoadHG
        '
        Me.eDBaseLoadHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.eDBaseLoadHG.HeaderVisibleSecondary = False
        Me.eDBaseLoadHG.Location = New System.Drawing.Point(10, 450)
        Me.eDBaseLoadHG.Name = "eDBaseLoadHG"
        Me.eDBaseLoadHG.Size = New System.Drawing.Size(140, 22)
        Me.eDBaseLoadHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDBaseLoadHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBaseLoadHG.TabIndex = 2
        Me.eDBaseLoadHG.Tag = ""
        Me.eDBaseLoadHG.ValuesPrimary.Heading = "Base Load"
        Me.eDBaseLoadHG.ValuesPrimary.Image = CType(resources.GetObject("eDBaseLoadHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDBaseLoadHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDNewLoadFlyPanel
        '
        Me.eDNewLoadFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDNewLoadFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDNewLoadFlyPanel.IsSplitterFixed = True
        Me.eDNewLoadFlyPanel.Location = New System.Drawing.Point(620, 170)
        Me.eDNewLoadFlyPanel.Name = "eDNewLoadFlyPanel"
        Me.eDNewLoadFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDNewLoadFlyPanel.Panel1
        '
        Me.eDNewLoadFlyPanel.Panel1.Controls.Add(Me.eDNewLoadFlyOutCloseB)
        Me.eDNewLoadFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDNewLoadFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDNewLoadFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDNewLoadFlyPanel.Panel2
        '
        Me.eDNewLoadFlyPanel.Panel2.Controls.Add(Me.NewLoadG)
        Me.eDNewLoadFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDNewLoadFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDNewLoadFlyPanel.Size = New System.Drawing.Size(220, 180)
        Me.eDNewLoadFlyPanel.SplitterDistance = 25
        Me.eDNewLoadFlyPanel.SplitterWidth = 0
        Me.eDNewLoadFlyPanel.TabIndex = 636
        '
        'eDNewLoadFlyOutCloseB
        '
        Me.eDNewLoadFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDNewLoadFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDNewLoadFlyOutCloseB.Location = New System.Drawing.Point(195, 0)
        Me.eDNewLoadFlyOutCloseB.Name = "eDNewLoadFlyOutCloseB"
        Me.eDNewLoadFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDNewLoadFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDNewLoadFlyOutCloseB.TabIndex = 9
        Me.eDNewLoadFlyOutCloseB.Values.Image = CType(resources.GetObject("eDNewLoadFlyOutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDNewLoadFlyOutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDNewLoadFlyOutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDNewLoadFlyOutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDNewLoadFlyOutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDNewLoadFlyOutCloseB.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'NewLoadG
        '
        Me.NewLoadG.AllowButtonSpecToolTips = True
        Me.NewLoadG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDNewLoadAddB, Me.eDNewLoadInsertB, Me.eDNewLoadUpdateB})
        Me.NewLoadG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewLoadG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigatorStack
        Me.NewLoadG.HeaderVisibleSecondary = False
        Me.NewLoadG.Location = New System.Drawing.Point(0, 0)
        Me.NewLoadG.Name = "NewLoadG"
        '
        'NewLoadG.Panel
        '
        Me.NewLoadG.Panel.Controls.Add(Me.NLCurrentT)
        Me.NewLoadG.Panel.Controls.Add(Me.NLToT)
        Me.NewLoadG.Panel.Controls.Add(Me.NLLoadIDT)
        Me.NewLoadG.Panel.Controls.Add(Me.NLFromT)
        Me.NewLoadG.Panel.Controls.Add(Me.Label6)
        Me.NewLoadG.Panel.Controls.Add(Me.Label4)
        Me.NewLoadG.Panel.Controls.Add(Me.Label52)
        Me.NewLoadG.Panel.Controls.Add(Me.Label3)
        Me.NewLoadG.Panel.Controls.Add(Me.Label51)
        Me.NewLoadG.Panel.Controls.Add(Me.Label2)
        Me.NewLoadG.Panel.Controls.Add(Me.Label50)
        Me.NewLoadG.Size = New System.Drawing.Size(220, 155)
        Me.NewLoadG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.NewLoadG.StateNormal.HeaderPrimary.Border.Rounding = 0!
        Me.NewLoadG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.NewLoadG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewLoadG.TabIndex = 564
        Me.NewLoadG.Tag = ""
        Me.NewLoadG.ValuesPrimary.Heading = "New Load"
        Me.NewLoadG.ValuesPrimary.Image = Nothing
        Me.NewLoadG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDNewLoadAddB
        '
        Me.eDNewLoadAddB.Image = CType(resources.GetObject("eDNewLoadAddB.Image"), System.Drawing.Image)
        Me.eDNewLoadAddB.ToolTipBody = "Add New Load"
        Me.eDNewLoadAddB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDNewLoadAddB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDNewLoadAddB.ToolTipTitle = "dradaRio"
        Me.eDNewLoadAddB.UniqueName = "4E4CC32D7814408B8FB66FA15C39FA12"
        '
        'eDNewLoadInsertB
        '
        Me.eDNewLoadInsertB.Image = CType(resources.GetObject("eDNewLoadInsertB.Image"), System.Drawing.Image)
        Me.eDNewLoadInsertB.ToolTipBody = "Insert New Load"
        Me.eDNewLoadInsertB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDNewLoadInsertB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDNewLoadInsertB.ToolTipTitle = "dradaRio"
        Me.eDNewLoadInsertB.UniqueName = "2ECB3EFA5C3A4D5BB5A521A1139671B1"
        '
        'eDNewLoadUpdateB
        '
        Me.eDNewLoadUpdateB.Image = CType(resources.GetObject("eDNewLoadUpdateB.Image"), System.Drawing.Image)
    End Sub

End Class
