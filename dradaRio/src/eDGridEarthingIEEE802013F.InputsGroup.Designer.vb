Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        eDSuperTooltip.SetSuperTooltip(Me.GridWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Width of Grid", "dradaRio", "Range: 5 Mt. To 999 Mtr.", Nothing, CType(resources.GetObject("GridWidthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.GridWidthT.TabIndex = 14
        Me.GridWidthT.Value = 50.0R
        Me.GridWidthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridWidthT.WatermarkText = "Width of Grid"
        '
        'SurfaceResistivityT
        '
        Me.SurfaceResistivityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurfaceResistivityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SurfaceResistivityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SurfaceResistivityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SurfaceResistivityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SurfaceResistivityT.DisplayFormat = "#####0.##"
        Me.SurfaceResistivityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurfaceResistivityT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SurfaceResistivityT, True)
        Me.SurfaceResistivityT.Increment = 1.0R
        Me.SurfaceResistivityT.Location = New System.Drawing.Point(490, 130)
        Me.SurfaceResistivityT.MaxValue = 999999.0R
        Me.SurfaceResistivityT.MinValue = 5.0R
        Me.SurfaceResistivityT.Name = "SurfaceResistivityT"
        Me.SurfaceResistivityT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SurfaceResistivityT, New DevComponents.DotNetBar.SuperTooltipInfo("Surface Resistivity [ρs]", "dradaRio", "Range: 5 Ω-M To 999999 Ω-M", Nothing, CType(resources.GetObject("SurfaceResistivityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SurfaceResistivityT.TabIndex = 10
        Me.SurfaceResistivityT.Value = 3000.0R
        Me.SurfaceResistivityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SurfaceResistivityT.WatermarkText = "Surface Resistivity"
        '
        'GridResistanceReqdT
        '
        Me.GridResistanceReqdT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResistanceReqdT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridResistanceReqdT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridResistanceReqdT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridResistanceReqdT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridResistanceReqdT.DisplayFormat = "0.##"
        Me.GridResistanceReqdT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridResistanceReqdT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.GridResistanceReqdT, True)
        Me.GridResistanceReqdT.Increment = 1.0R
        Me.GridResistanceReqdT.Location = New System.Drawing.Point(490, 340)
        Me.GridResistanceReqdT.MaxValue = 5.0R
        Me.GridResistanceReqdT.MinValue = 1.0R
        Me.GridResistanceReqdT.Name = "GridResistanceReqdT"
        Me.GridResistanceReqdT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.GridResistanceReqdT, New DevComponents.DotNetBar.SuperTooltipInfo("Grid Resistance Required [Rg]", "dradaRio", "Range: 1 Ω To 5 Ω", Nothing, CType(resources.GetObject("GridResistanceReqdT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.GridResistanceReqdT.TabIndex = 24
        Me.GridResistanceReqdT.Value = 1.0R
        Me.GridResistanceReqdT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridResistanceReqdT.WatermarkText = "Grid Resistance Required"
        '
        'ShockDurationT
        '
        Me.ShockDurationT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShockDurationT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShockDurationT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShockDurationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShockDurationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShockDurationT.DisplayFormat = "0.#"
        Me.ShockDurationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShockDurationT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.ShockDurationT, True)
        Me.ShockDurationT.Increment = 1.0R
        Me.ShockDurationT.Location = New System.Drawing.Point(490, 100)
        Me.ShockDurationT.MaxValue = 1.0R
        Me.ShockDurationT.MinValue = 0.10000000000000001R
        Me.ShockDurationT.Name = "ShockDurationT"
        Me.ShockDurationT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.ShockDurationT, New DevComponents.DotNetBar.SuperTooltipInfo("Duration of Shock [ts]", "dradaRio", "Range: 0.1 Sec. To 1 Sec. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The fault duration and shoc" & _
                "k duration are normally assumed equal, unless the fault duration is the sum of" & _
                " successive shocks, such as from reclosures", Nothing, CType(resources.GetObject("ShockDurationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ShockDurationT.TabIndex = 8
        Me.ShockDurationT.Value = 0.5R
        Me.ShockDurationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShockDurationT.WatermarkText = "Duration of Shock"
        '
        'SystemVoltageT
        '
        Me.SystemVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SystemVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SystemVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SystemVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SystemVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SystemVoltageT.DisplayFormat = "###0.##"
        Me.SystemVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemVoltageT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SystemVoltageT, True)
        Me.SystemVoltageT.Increment = 1.0R
        Me.SystemVoltageT.Location = New System.Drawing.Point(490, 70)
        Me.SystemVoltageT.MaxValue = 1200.0R
        Me.SystemVoltageT.MinValue = 1.0R
        Me.SystemVoltageT.Name = "SystemVoltageT"
        Me.SystemVoltageT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SystemVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("System voltage [V]", "dradaRio", "Range: 1 kV To 1200 kV", Nothing, CType(resources.GetObject("SystemVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SystemVoltageT.TabIndex = 6
        Me.SystemVoltageT.Value = 66.0R
        Me.SystemVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SystemVoltageT.WatermarkText = "System voltage"
        '
        'CurrentDecrementFactorT
        '
        Me.CurrentDecrementFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentDecrementFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDecrementFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentDecrementFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentDecrementFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDecrementFactorT.DisplayFormat = "0.##"
        Me.CurrentDecrementFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDecrementFactorT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CurrentDecrementFactorT, True)
        Me.CurrentDecrementFactorT.Increment = 1.0R
        Me.CurrentDecrementFactorT.Location = New System.Drawing.Point(490, 40)
        Me.CurrentDecrementFactorT.MaxValue = 1.0R
        Me.CurrentDecrementFactorT.MinValue = 0.01R
        Me.CurrentDecrementFactorT.Name = "CurrentDecrementFactorT"
        Me.CurrentDecrementFactorT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CurrentDecrementFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Current Decrement Factor [Df]", "dradaRio", resources.GetString("CurrentDecrementFactorT.SuperTooltip"), Nothing, CType(resources.GetObject("CurrentDecrementFactorT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CurrentDecrementFactorT.TabIndex = 4
        Me.CurrentDecrementFactorT.Value = 1.0R
        Me.CurrentDecrementFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentDecrementFactorT.WatermarkText = "Current Decrement Factor"
        '
        'SCCurrentDiversionFactorT
        '
        Me.SCCurrentDiversionFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentDiversionFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentDiversionFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentDiversionFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentDiversionFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentDiversionFactorT.DisplayFormat = "0.##"
        Me.SCCurrentDiversionFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentDiversionFactorT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SCCurrentDiversionFactorT, True)
        Me.SCCurrentDiversionFactorT.Increment = 1.0R
        Me.SCCurrentDiversionFactorT.Location = New System.Drawing.Point(490, 10)
        Me.SCCurrentDiversionFactorT.MaxValue = 1.0R
        Me.SCCurrentDiversionFactorT.MinValue = 0.0R
        Me.SCCurrentDiversionFactorT.Name = "SCCurrentDiversionFactorT"
        Me.SCCurrentDiversionFactorT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SCCurrentDiversionFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Current Diversion Factor [Sf]", "dradaRio", "Range: 0 To 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A factor representing the inverse " & _
                "of a ratio of the symmetrical fault current to that portion of the current that " & _
                "flows between the ground grid and surrounding earth.", Nothing, CType(resources.GetObject("SCCurrentDiversionFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SCCurrentDiversionFactorT.TabIndex = 2
        Me.SCCurrentDiversionFactorT.Value = 1.0R
        Me.SCCurrentDiversionFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentDiversionFactorT.WatermarkText = "S. C. Current Diversion Factor"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(320, 280)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 357
        Me.Label20.Values.Text = "Ambient Temperature"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(320, 250)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(155, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 356
        Me.Label19.Values.Text = "Depth of Earthing Stations"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(320, 220)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 355
        Me.Label18.Values.Text = "Shape of Grid Conductor"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(320, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 354
        Me.Label17.Values.Text = "Width of Grid"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(320, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 353
        Me.Label16.Values.Text = "Surface Resistivity"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(320, 340)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 352
        Me.Label15.Values.Text = "Grid Resistance Required"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(320, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 351
        Me.Label14.Values.Text = "Duration of Shock"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(320, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 350
        Me.Label13.Values.Text = "System Voltage"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(320, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 349
        Me.Label12.Values.Text = "Current Decrement Factor"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(320, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 348
        Me.Label11.Values.Text = "S. C. Current Diversion Factor"
        '
        'SystemGroundingT
        '
        Me.SystemGroundingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SystemGroundingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SystemGroundingT.DisplayMember = "Text"
        Me.SystemGroundingT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SystemGroundingT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SystemGroundingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemGroundingT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SystemGroundingT, True)
        Me.SystemGroundingT.ItemHeight = 17
        Me.SystemGroundingT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4})
        Me.SystemGroundingT.Location = New System.Drawing.Point(200, 70)
        Me.SystemGroundingT.Name = "SystemGroundingT"
        Me.SystemGroundingT.Size = New System.Drawing.Size(80, 23)
        Me.SystemGroundingT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.SystemGroundingT, New DevComponents.DotNetBar.SuperTooltipInfo("System Grounding [G]", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("SystemGroundingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SystemGroundingT.TabIndex = 5
        Me.SystemGroundingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SystemGroundingT.WatermarkText = "System Grounding"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "SOLID"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "RESISTIVE"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "REACTIVE"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "OTHER"
        '
        'EarthElectrodeDiaT
        '
        Me.EarthElectrodeDiaT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EarthElectrodeDiaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EarthElectrodeDiaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EarthElectrodeDiaT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EarthElectrodeDiaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EarthElectrodeDiaT.DisplayFormat = "##0.##"
        Me.EarthElectrodeDiaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthElectrodeDiaT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.EarthElectrodeDiaT, True)
        Me.EarthElectrodeDiaT.Increment = 1.0R
        Me.EarthElectrodeDiaT.Location = New System.Drawing.Point(200, 280)
        Me.EarthElectrodeDiaT.MaxValue = 200.0R
        Me.EarthElectrodeDiaT.MinValue = 1.0R
        Me.EarthElectrodeDiaT.Name = "EarthElectrodeDiaT"
        Me.EarthElectrodeDiaT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.EarthElectrodeDiaT, New DevComponents.DotNetBar.SuperTooltipInfo("Earthing Electrode Diameter", "dradaRio", "Range: 1 mm  To 200 mm", Nothing, CType(resources.GetObject("EarthElectrodeDiaT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.EarthElectrodeDiaT.TabIndex = 19
        Me.EarthElectrodeDiaT.Value = 45.0R
        Me.EarthElectrodeDiaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EarthElectrodeDiaT.WatermarkText = "Earthing Electrode Diameter"
        '
        'NoOfEarthingStationT
        '
        Me.NoOfEarthingStationT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfEarthingStationT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfEarthingStationT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfEarthingStationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfEarthingStationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfEarthingStationT.DisplayFormat = "##0.##"
        Me.NoOfEarthingStationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfEarthingStationT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.NoOfEarthingStationT, True)
        Me.NoOfEarthingStationT.Increment = 1.0R
        Me.NoOfEarthingStationT.Location = New System.Drawing.Point(200, 250)
        Me.NoOfEarthingStationT.MaxValue = 999.0R
        Me.NoOfEarthingStationT.MinValue = 1.0R
        Me.NoOfEarthingStationT.Name = "NoOfEarthingStationT"
        Me.NoOfEarthingStationT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.NoOfEarthingStationT, New DevComponents.DotNetBar.SuperTooltipInfo("Number Of Earthing Stations", "dradaRio", "Range: 1 To 999", Nothing, CType(resources.GetObject("NoOfEarthingStationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.NoOfEarthingStationT.TabIndex = 17
        Me.NoOfEarthingStationT.Value = 40.0R
        Me.NoOfEarthingStationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoOfEarthingStationT.WatermarkText = "Number Of Earthing Stations"
        '
        'GridConductorDepthT
        '
        Me.GridConductorDepthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorDepthT.DisplayFormat = "###0.##"
        Me.GridConductorDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorDepthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.GridConductorDepthT, True)
        Me.GridConductorDepthT.Increment = 1.0R
        Me.GridConductorDepthT.Location = New System.Drawing.Point(200, 220)
        Me.GridConductorDepthT.MaxValue = 1000.0R
        Me.GridConductorDepthT.MinValue = 500.0R
        Me.GridConductorDepthT.Name = "GridConductorDepthT"
        Me.GridConductorDepthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.GridConductorDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Grid Conductor Depth Of Burial", "dradaRio", "Range: 500 mm To 1000 mm", Nothing, CType(resources.GetObject("GridConductorDepthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.GridConductorDepthT.TabIndex = 15
        Me.GridConductorDepthT.Value = 600.0R
        Me.GridConductorDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridConductorDepthT.WatermarkText = "Grid Conductor Depth Of Burial"
        '
        'GridLengthT
        '
        Me.GridLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridLengthT.DisplayFormat = "##0.##"
        Me.GridLengthT.DropDownControl = Me.ActualSCCurrentTT
        Me.GridLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLengthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.GridLengthT, True)
        Me.GridLengthT.Increment = 1.0R
        Me.GridLengthT.Location = New System.Drawing.Point(200, 190)
        Me.GridLengthT.MaxValue = 999.0R
        Me.GridLengthT.MinValue = 5.0R
        Me.GridLengthT.Name = "GridLengthT"
        Me.GridLengthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.GridLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length Of Grid", "dradaRio", "Range: 5 Mtr. To 999 Mtr.", Nothing, CType(resources.GetObject("GridLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.GridLengthT.TabIndex = 13
        Me.GridLengthT.Value = 100.0R
        Me.GridLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridLengthT.WatermarkText = "Length Of Grid"
        '
        'ActualSCCurrentTT
        '
        Me.ActualSCCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ActualSCCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ActualSCCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ActualSCCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ActualSCCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ActualSCCurrentTT.DisplayFormat = "#######0.#"
        Me.ActualSCCurrentTT.Enabled = False
        Me.ActualSCCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualSCCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.ActualSCCurrentTT.Increment = 1.0R
        Me.ActualSCCurrentTT.Location = New System.Drawing.Point(200, 10)
        Me.ActualSCCurrentTT.Name = "ActualSCCurrentTT"
        Me.ActualSCCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.ActualSCCurrentTT.TabIndex = 338
        '
        'SurfaceLayerThickT
        '
        Me.SurfaceLayerThickT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurfaceLayerThickT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SurfaceLayerThickT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SurfaceLayerThickT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SurfaceLayerThickT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SurfaceLayerThickT.DisplayFormat = "###0.##"
        Me.SurfaceLayerThickT.FieldNavigation = CType(0, DevComponents.Editors.eInputFieldNavigation)
        Me.SurfaceLayerThickT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurfaceLayerThickT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SurfaceLayerThickT, True)
        Me.SurfaceLayerThickT.Increment = 1.0R
        Me.SurfaceLayerThickT.Location = New System.Drawing.Point(200, 160)
        Me.SurfaceLayerThickT.MaxValue = 1000.0R
        Me.SurfaceLayerThickT.MinValue = 10.0R
        Me.SurfaceLayerThickT.Name = "SurfaceLayerThickT"
        Me.SurfaceLayerThickT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SurfaceLayerThickT, New DevComponents.DotNetBar.SuperTooltipInfo("Surface Layer Thickness [hs]", "dradaRio", "Range: 10 mm To 1000 mm", Nothing, CType(resources.GetObject("SurfaceLayerThickT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SurfaceLayerThickT.TabIndex = 11
        Me.SurfaceLayerThickT.Value = 150.0R
        Me.SurfaceLayerThickT.WatermarkText = "Surface Layer Thickness"
        '
        'SoilResistivityT
        '
        Me.SoilResistivityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SoilResistivityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SoilResistivityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoilResistivityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SoilResistivityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SoilResistivityT.DisplayFormat = "###0.##"
        Me.SoilResistivityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilResistivityT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SoilResistivityT, True)
        Me.SoilResistivityT.Increment = 1.0R
        Me.SoilResistivityT.Location = New System.Drawing.Point(200, 130)
        Me.SoilResistivityT.MaxValue = 9999.0R
        Me.SoilResistivityT.MinValue = 1.0R
        Me.SoilResistivityT.Name = "SoilResistivityT"
        Me.SoilResistivityT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SoilResistivityT, New DevComponents.DotNetBar.SuperTooltipInfo("Soil Resistivity [ρ]", "dradaRio", "Range: 1 Ω-Mtr To 9999 Ω-Mtr", Nothing, CType(resources.GetObject("SoilResistivityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SoilResistivityT.TabIndex = 9
        Me.SoilResistivityT.Value = 50.0R
        Me.SoilResistivityT.WatermarkText = "Soil Resistivity"
        '
        'MFT
        '
        Me.MFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MFT.DisplayFormat = "#0.##"
        Me.MFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MFT, True)
        Me.MFT.Increment = 1.0R
        Me.MFT.Location = New System.Drawing.Point(200, 100)
        Me.MFT.MaxValue = 10.0R
        Me.MFT.MinValue = 1.0R
        Me.MFT.Name = "MFT"
        Me.MFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MFT, New DevComponents.DotNetBar.SuperTooltipInfo("M.F For Future [MF]", "dradaRio", "Range: 1 To 10", Nothing, CType(resources.GetObject("MFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MFT.TabIndex = 7
        Me.MFT.Value = 1.0R
        Me.MFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MFT.WatermarkText = "M.F For Future"
        '
        'SCCurrentClearingTimeT
        '
        Me.SCCurrentClearingTimeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentClearingTimeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentClearingTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentClearingTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentClearingTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentClearingTimeT.DisplayFormat = "0.#"
        Me.SCCurrentClearingTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentClearingTimeT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SCCurrentClearingTimeT, True)
        Me.SCCurrentClearingTimeT.Increment = 1.0R
        Me.SCCurrentClearingTimeT.Location = New System.Drawing.Point(200, 40)
        Me.SCCurrentClearingTimeT.MaxValue = 3.0R
        Me.SCCurrentClearingTimeT.MinValue = 0.10000000000000001R
        Me.SCCurrentClearingTimeT.Name = "SCCurrentClearingTimeT"
        Me.SCCurrentClearingTimeT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SCCurrentClearingTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Current Clearing Time [tc]", "dradaRio", "Range: 0.1 Sec. To 3 Sec.", Nothing, CType(resources.GetObject("SCCurrentClearingTimeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SCCurrentClearingTimeT.TabIndex = 3
        Me.SCCurrentClearingTimeT.Value = 1.0R
        Me.SCCurrentClearingTimeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentClearingTimeT.WatermarkText = "S. C. Current Clearing Time"
        '
        'SymmetricalSCCurrentT
        '
        Me.SymmetricalSCCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymmetricalSCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SymmetricalSCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymmetricalSCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SymmetricalSCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SymmetricalSCCurrentT.DisplayFormat = "##0.##"
        Me.SymmetricalSCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SymmetricalSCCurrentT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SymmetricalSCCurrentT, True)
        Me.SymmetricalSCCurrentT.Increment = 1.0R
        Me.SymmetricalSCCurrentT.Location = New System.Drawing.Point(200, 10)
        Me.SymmetricalSCCurrentT.MaxValue = 100.0R
        Me.SymmetricalSCCurrentT.MinValue = 1.0R
        Me.SymmetricalSCCurrentT.Name = "SymmetricalSCCurrentT"
        Me.SymmetricalSCCurrentT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SymmetricalSCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Symmetrical S. C. Current [3I0 (If)]", "dradaRio", resources.GetString("SymmetricalSCCurrentT.SuperTooltip"), Nothing, CType(resources.GetObject("SymmetricalSCCurrentT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SymmetricalSCCurrentT.TabIndex = 1
        Me.SymmetricalSCCurrentT.Value = 40.0R
        Me.SymmetricalSCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SymmetricalSCCurrentT.WatermarkText = "Symmetrical S. C. Current"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 337
        Me.Label10.Values.Text = "Earthing Electrode Diameter"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 250)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 336
        Me.Label8.Values.Text = "Number Of Earthing Stations"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 335
        Me.Label7.Values.Text = "Grid Conductor Depth Of Burial"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 334
        Me.Label6.Values.Text = "Length Of Grid"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 333
        Me.Label5.Values.Text = "Surface Layer Thickness"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 332
        Me.Label4.Values.Text = "Soil Resistivity"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 331
        Me.Label3.Values.Text = "Multiplying Factor For Future"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 330
        Me.Label2.Values.Text = "System Grounding"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel39)
        Me.InputsG.Panel.Controls.Add(Me.GridRerenceDepthT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel41)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel61)
        Me.InputsG.Panel.Controls.Add(Me.GroundRodSelectionT)
    End Sub

End Class
