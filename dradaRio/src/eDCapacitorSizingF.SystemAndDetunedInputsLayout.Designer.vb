Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCapacitorSizingF))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(10, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 414
        Me.Label15.Values.Text = "Load Operating PF"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 416
        Me.Label14.Values.Text = "Desired PF"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(290, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 413
        Me.Label4.Values.Text = "kW"
        '
        'AvgDemandForLoadT
        '
        '
        '
        '
        Me.AvgDemandForLoadT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AvgDemandForLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AvgDemandForLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AvgDemandForLoadT.DisplayFormat = "######0.##"
        Me.AvgDemandForLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgDemandForLoadT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.AvgDemandForLoadT, True)
        Me.AvgDemandForLoadT.Increment = 1.0R
        Me.AvgDemandForLoadT.Location = New System.Drawing.Point(210, 10)
        Me.AvgDemandForLoadT.MaxValue = 100000.0R
        Me.AvgDemandForLoadT.MinValue = 0.01R
        Me.AvgDemandForLoadT.Name = "AvgDemandForLoadT"
        Me.AvgDemandForLoadT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.AvgDemandForLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Average Demand Load", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0.01 < Value < 100000", Nothing, CType(resources.GetObject("AvgDemandForLoadT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AvgDemandForLoadT.TabIndex = 8
        Me.AvgDemandForLoadT.Value = 100.0R
        Me.AvgDemandForLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AvgDemandForLoadT.WatermarkText = "Average Demand"
        '
        'LoadOperatingPFT
        '
        '
        '
        '
        Me.LoadOperatingPFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LoadOperatingPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadOperatingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadOperatingPFT.DisplayFormat = "#0.###"
        Me.LoadOperatingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadOperatingPFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.LoadOperatingPFT, True)
        Me.LoadOperatingPFT.Increment = 0.01R
        Me.LoadOperatingPFT.Location = New System.Drawing.Point(210, 40)
        Me.LoadOperatingPFT.MaxValue = 1.0R
        Me.LoadOperatingPFT.MinValue = 0.0R
        Me.LoadOperatingPFT.Name = "LoadOperatingPFT"
        Me.LoadOperatingPFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.LoadOperatingPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating PF", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0.01 < Value < 1.0", Nothing, CType(resources.GetObject("LoadOperatingPFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LoadOperatingPFT.TabIndex = 9
        Me.LoadOperatingPFT.Value = 0.8R
        Me.LoadOperatingPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadOperatingPFT.WatermarkText = "Initial PF"
        '
        'DeTunedG
        '
        Me.DeTunedG.AllowButtonSpecToolTips = True
        Me.DeTunedG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.DetunedSeriesFactorCB})
        Me.DeTunedG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.DeTunedG.HeaderVisibleSecondary = False
        Me.DeTunedG.Location = New System.Drawing.Point(10, 430)
        Me.DeTunedG.Name = "DeTunedG"
        '
        '
        '
        Me.DeTunedG.Panel.Controls.Add(Me.Label52)
        Me.DeTunedG.Panel.Controls.Add(Me.Label3)
        Me.DeTunedG.Panel.Controls.Add(Me.Label67)
        Me.DeTunedG.Panel.Controls.Add(Me.DetuningFactorT)
        Me.DeTunedG.Panel.Controls.Add(Me.CapacitorVoltageRatingT)
        Me.DeTunedG.Panel.Controls.Add(Me.Label36)
        Me.DeTunedG.Panel.Controls.Add(Me.Label41)
        Me.DeTunedG.Panel.Controls.Add(Me.Label42)
        Me.DeTunedG.Panel.Controls.Add(Me.OperatingVoltageToleranceT)
        Me.DeTunedG.Size = New System.Drawing.Size(360, 123)
        Me.DeTunedG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DeTunedG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DeTunedG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DeTunedG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeTunedG.TabIndex = 5
        Me.DeTunedG.Tag = ""
        Me.DeTunedG.ValuesPrimary.Heading = "De Tuned Filter"
        Me.DeTunedG.ValuesPrimary.Image = Nothing
        Me.DeTunedG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'DetunedSeriesFactorCB
        '
        Me.DetunedSeriesFactorCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.DetunedSeriesFactorCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.DetunedSeriesFactorCB.Image = CType(resources.GetObject("DetunedSeriesFactorCB.Image"), System.Drawing.Image)
        Me.DetunedSeriesFactorCB.ToolTipBody = "Select In Case Of De Tuned Filter Data"
        Me.DetunedSeriesFactorCB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.DetunedSeriesFactorCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DetunedSeriesFactorCB.ToolTipTitle = "dradaRio"
        Me.DetunedSeriesFactorCB.UniqueName = "B8CFFC40BBF440A7009B65519F0F5A07"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(290, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 18)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.TabIndex = 419
        Me.Label52.Values.Text = "Volts"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 279
        Me.Label3.Values.Text = "Operating Voltage Tolerance"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Maroon
        Me.Label67.Location = New System.Drawing.Point(10, 70)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(145, 18)
        Me.Label67.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label67.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.TabIndex = 417
        Me.Label67.Values.Text = "Capacitor Voltage Rating"
        '
        'DetuningFactorT
        '
        '
        '
        '
        Me.DetuningFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DetuningFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DetuningFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DetuningFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DetuningFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DetuningFactorT.DisplayFormat = "#0.##"
        Me.DetuningFactorT.Enabled = False
        Me.DetuningFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetuningFactorT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DetuningFactorT, True)
        Me.DetuningFactorT.Increment = 1.0R
        Me.DetuningFactorT.Location = New System.Drawing.Point(210, 40)
        Me.DetuningFactorT.MaxValue = 30.0R
        Me.DetuningFactorT.MinValue = 1.0R
        Me.DetuningFactorT.Name = "DetuningFactorT"
        Me.DetuningFactorT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.DetuningFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("% Detuning Factor Typical Values", "dradaRio", "Range : 1 To 30 %", CType(resources.GetObject("DetuningFactorT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("DetuningFactorT.SuperTooltip1"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DetuningFactorT.TabIndex = 25
        Me.DetuningFactorT.Value = 7.0R
        Me.DetuningFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DetuningFactorT.WatermarkText = "Detuning Factor"
        '
        'CapacitorVoltageRatingT
        '
        '
        '
        '
        Me.CapacitorVoltageRatingT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorVoltageRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorVoltageRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorVoltageRatingT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorVoltageRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorVoltageRatingT.DisplayFormat = "#####0.##"
        Me.CapacitorVoltageRatingT.Enabled = False
        Me.CapacitorVoltageRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorVoltageRatingT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CapacitorVoltageRatingT, True)
        Me.CapacitorVoltageRatingT.Increment = 1.0R
        Me.CapacitorVoltageRatingT.Location = New System.Drawing.Point(210, 70)
        Me.CapacitorVoltageRatingT.MaxValue = 220000.0R
        Me.CapacitorVoltageRatingT.MinValue = 1.0R
        Me.CapacitorVoltageRatingT.Name = "CapacitorVoltageRatingT"
        Me.CapacitorVoltageRatingT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CapacitorVoltageRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacitor Voltage Rating", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 220000", Nothing, CType(resources.GetObject("CapacitorVoltageRatingT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.CapacitorVoltageRatingT.TabIndex = 26
        Me.CapacitorVoltageRatingT.Value = 475.0R
        Me.CapacitorVoltageRatingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorVoltageRatingT.WatermarkText = "Capacitor Voltage Rating selected"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(10, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 400
        Me.Label36.Values.Text = "Detuning Factor"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(290, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 410
        Me.Label41.Values.Text = "%"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(290, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 411
        Me.Label42.Values.Text = "%"
        '
        'OperatingVoltageToleranceT
        '
        '
        '
        '
        Me.OperatingVoltageToleranceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperatingVoltageToleranceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingVoltageToleranceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingVoltageToleranceT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OperatingVoltageToleranceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingVoltageToleranceT.DisplayFormat = "##0.##"
        Me.OperatingVoltageToleranceT.Enabled = False
        Me.OperatingVoltageToleranceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageToleranceT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageToleranceT, True)
        Me.OperatingVoltageToleranceT.Increment = 1.0R
        Me.OperatingVoltageToleranceT.Location = New System.Drawing.Point(210, 10)
        Me.OperatingVoltageToleranceT.MaxValue = 100.0R
        Me.OperatingVoltageToleranceT.MinValue = 0.0R
        Me.OperatingVoltageToleranceT.Name = "OperatingVoltageToleranceT"
        Me.OperatingVoltageToleranceT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.OperatingVoltageToleranceT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage Tolerance", "dradaRio", "Range : 0 To 100 %", Nothing, CType(resources.GetObject("OperatingVoltageToleranceT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.OperatingVoltageToleranceT.TabIndex = 24
        Me.OperatingVoltageToleranceT.Value = 5.0R
        Me.OperatingVoltageToleranceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageToleranceT.WatermarkText = "Voltage Tolerance"
        '
        'SyatemParametersG
        '
        Me.SyatemParametersG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.SyatemParametersG.HeaderVisibleSecondary = False
        Me.SyatemParametersG.Location = New System.Drawing.Point(10, 210)
        Me.SyatemParametersG.Name = "SyatemParametersG"
        '
        '
        '
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label60)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label62)
        Me.SyatemParametersG.Panel.Controls.Add(Me.RoundedToT)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label35)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label61)
        Me.SyatemParametersG.Panel.Controls.Add(Me.OperatingFrequencyT)
        Me.SyatemParametersG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label38)
        Me.SyatemParametersG.Panel.Controls.Add(Me.ShortCircuitRatingT)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label46)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label39)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label45)
        Me.SyatemParametersG.Panel.Controls.Add(Me.CapacitorInputChargingCurrentT)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label43)
        Me.SyatemParametersG.Panel.Controls.Add(Me.Label40)
        Me.SyatemParametersG.Panel.Controls.Add(Me.ProtectiveDeviceT)
        Me.SyatemParametersG.Size = New System.Drawing.Size(360, 210)
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SyatemParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyatemParametersG.TabIndex = 3
        Me.SyatemParametersG.Tag = ""
        Me.SyatemParametersG.ValuesPrimary.Heading = "System Parameters"
        Me.SyatemParametersG.ValuesPrimary.Image = Nothing
        Me.SyatemParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(290, 10)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(37, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 420
        Me.Label60.Values.Text = "Volts"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(10, 10)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(157, 18)
        Me.Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.TabIndex = 416
        Me.Label62.Values.Text = "Nominal Operating Voltage"
        '
        'RoundedToT
        '
        '
        '
        '
        Me.RoundedToT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RoundedToT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoundedToT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoundedToT.DisplayFormat = "##0.##"
        Me.RoundedToT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedToT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RoundedToT, True)
        Me.RoundedToT.Increment = 1.0R
        Me.RoundedToT.Location = New System.Drawing.Point(210, 40)
        Me.RoundedToT.MaxValue = 100.0R
        Me.RoundedToT.MinValue = 1.0R
        Me.RoundedToT.Name = "RoundedToT"
        Me.RoundedToT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.RoundedToT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacitor Rating Rounded To", "dradaRio", "Range : 1 To 100", Nothing, CType(resources.GetObject("RoundedToT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RoundedToT.TabIndex = 18
        Me.RoundedToT.Value = 1.0R
        Me.RoundedToT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RoundedToT.WatermarkText = "Rounded To"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(10, 100)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(124, 18)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.TabIndex = 398
        Me.Label35.Values.Text = "Operating Frequency"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(10, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(170, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 418
        Me.Label61.Values.Text = "Capacitor Rating Rounded To"
        '
        'OperatingFrequencyT
        '
        '
        '
        '
        Me.OperatingFrequencyT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperatingFrequencyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingFrequencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingFrequencyT.DisplayFormat = "##0.##"
        Me.OperatingFrequencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingFrequencyT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.OperatingFrequencyT, True)
        Me.OperatingFrequencyT.Increment = 1.0R
        Me.OperatingFrequencyT.Location = New System.Drawing.Point(210, 100)
        Me.OperatingFrequencyT.MaxValue = 100.0R
        Me.OperatingFrequencyT.MinValue = 1.0R
        Me.OperatingFrequencyT.Name = "OperatingFrequencyT"
        Me.OperatingFrequencyT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.OperatingFrequencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Frequency", "dradaRio", "Typical Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50 Hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "60 Hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range" & _
        " : 1 To 100 Hz", Nothing, CType(resources.GetObject("OperatingFrequencyT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.OperatingFrequencyT.TabIndex = 20
        Me.OperatingFrequencyT.Value = 50.0R
        Me.OperatingFrequencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingFrequencyT.WatermarkText = "Frequency"
        '
        'OperatingVoltageT
        '
        '
        '
        '
        Me.OperatingVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperatingVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingVoltageT.DisplayFormat = "#####0.##"
        Me.OperatingVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageT, True)
        Me.OperatingVoltageT.Increment = 1.0R
        Me.OperatingVoltageT.Location = New System.Drawing.Point(210, 10)
        Me.OperatingVoltageT.MaxValue = 40000.0R
        Me.OperatingVoltageT.MinValue = 1.0R
        Me.OperatingVoltageT.Name = "OperatingVoltageT"
        Me.OperatingVoltageT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.OperatingVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Nominal Operating Voltage", "dradaRio", "Range: 1 To 40000 Volts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10), Nothing, CType(resources.GetObject("OperatingVoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.OperatingVoltageT.TabIndex = 17
        Me.OperatingVoltageT.Value = 415.0R
        Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageT.WatermarkText = "Operating Voltage"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(10, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(116, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 404
        Me.Label38.Values.Text = "Short Circuit Rating"
        '
        'ShortCircuitRatingT
        '
        '
        '
        '
        Me.ShortCircuitRatingT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShortCircuitRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShortCircuitRatingT.DisplayFormat = "##0.##"
        Me.ShortCircuitRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitRatingT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitRatingT, True)
        Me.ShortCircuitRatingT.Increment = 1.0R
        Me.ShortCircuitRatingT.Location = New System.Drawing.Point(210, 70)
        Me.ShortCircuitRatingT.MaxValue = 150.0R
        Me.ShortCircuitRatingT.MinValue = 0.01R
        Me.ShortCircuitRatingT.Name = "ShortCircuitRatingT"
        Me.ShortCircuitRatingT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Rating", "dradaRio", "Range : 0.01 To 150 kA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10), Nothing, CType(resources.GetObject("ShortCircuitRatingT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ShortCircuitRatingT.TabIndex = 19
        Me.ShortCircuitRatingT.Value = 15.0R
        Me.ShortCircuitRatingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCircuitRatingT.WatermarkText = "Short Circuit Level"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(290, 150)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(52, 33)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.TabIndex = 415
        Me.Label46.Values.Text = "x Rated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amp"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(10, 160)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(192, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 406
        Me.Label39.Values.Text = "Capacitor Input Charging Current"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(290, 70)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 18)
        Me.Label45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.TabIndex = 414
        Me.Label45.Values.Text = "kA"
        '
        'CapacitorInputChargingCurrentT
        '
        '
        '
        '
        Me.CapacitorInputChargingCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorInputChargingCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorInputChargingCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorInputChargingCurrentT.DisplayFormat = "#0.##"
        Me.CapacitorInputChargingCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorInputChargingCurrentT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CapacitorInputChargingCurrentT, True)
        Me.CapacitorInputChargingCurrentT.Increment = 1.0R
        Me.CapacitorInputChargingCurrentT.Location = New System.Drawing.Point(210, 160)
        Me.CapacitorInputChargingCurrentT.MaxValue = 2.0R
        Me.CapacitorInputChargingCurrentT.MinValue = 1.0R
        Me.CapacitorInputChargingCurrentT.Name = "CapacitorInputChargingCurrentT"
        Me.CapacitorInputChargingCurrentT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CapacitorInputChargingCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacitor Input Charging Current", "dradaRio", "Range : 1 To 2 x Rated Amp", Nothing, CType(resources.GetObject("CapacitorInputChargingCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.CapacitorInputChargingCurrentT.TabIndex = 22
        Me.CapacitorInputChargingCurrentT.Value = 1.5R
        Me.CapacitorInputChargingCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorInputChargingCurrentT.WatermarkText = "Multifying Factor"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(290, 100)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 412
        Me.Label43.Values.Text = "Hz"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(10, 130)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 408
        Me.Label40.Values.Text = "Protective Device"
        '
        'ProtectiveDeviceT
        '
        Me.ProtectiveDeviceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProtectiveDeviceT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProtectiveDeviceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveDeviceT.DisplayMember = "Text"
        Me.ProtectiveDeviceT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ProtectiveDeviceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveDeviceT.ForeColor = System.Drawing.Color.Blue
        Me.ProtectiveDeviceT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.ProtectiveDeviceT, True)
        Me.ProtectiveDeviceT.ItemHeight = 16
        Me.ProtectiveDeviceT.Location = New System.Drawing.Point(210, 130)
        Me.ProtectiveDeviceT.Name = "ProtectiveDeviceT"
        Me.ProtectiveDeviceT.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveDeviceT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.ProtectiveDeviceT, New DevComponents.DotNetBar.SuperTooltipInfo("Protective Device", "dradaRio", "Choose Protection Device to Capacitor (Or Capacitor Bank) from List", Nothing, CType(resources.GetObject("ProtectiveDeviceT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ProtectiveDeviceT.TabIndex = 21
        Me.ProtectiveDeviceT.Text = "MCCB"
        Me.ProtectiveDeviceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProtectiveDeviceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveDeviceT.WatermarkText = "SwitchGear"
        '
        'FinalSelectionG
        '
        Me.FinalSelectionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.FinalSelectionG.HeaderVisibleSecondary = False
        Me.FinalSelectionG.Location = New System.Drawing.Point(10, 400)
        Me.FinalSelectionG.Name = "FinalSelectionG"
        '
        '
        '
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label55)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label66)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label24)
        Me.FinalSelectionG.Panel.Controls.Add(Me.CapacitorBankRatingFinalTT)
        Me.FinalSelectionG.Panel.Controls.Add(Me.InrushCurrentTT)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label32)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label33)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label23)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label34)
        Me.FinalSelectionG.Panel.Controls.Add(Me.CapacitorBankInputCurrentTT)
        Me.FinalSelectionG.Panel.Controls.Add(Me.Label25)
        Me.FinalSelectionG.Panel.Controls.Add(Me.SwitchgearRatingTT)
        Me.FinalSelectionG.Size = New System.Drawing.Size(360, 150)
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.FinalSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalSelectionG.TabIndex = 611
        Me.FinalSelectionG.Tag = ""
        Me.FinalSelectionG.ValuesPrimary.Heading = "Final Selection"
        Me.FinalSelectionG.ValuesPrimary.Image = Nothing
        Me.FinalSelectionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(310, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 18)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.TabIndex = 417
        Me.Label55.Values.Text = "kVAR"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(10, 10)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(183, 18)
        Me.Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    End Sub
End Class
