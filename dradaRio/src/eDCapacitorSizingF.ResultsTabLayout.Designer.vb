Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label66
        '
        Me.Label66.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.TabIndex = 316
        Me.Label66.Values.Text = "Capacitor Bank Rating Required"
        '
        'Label24
        '
        Me.Label24.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 299
        Me.Label24.Values.Text = "Inrush Current"
        '
        'CapacitorBankRatingFinalTT
        '
        Me.CapacitorBankRatingFinalTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorBankRatingFinalTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorBankRatingFinalTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorBankRatingFinalTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorBankRatingFinalTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingFinalTT.DisplayFormat = "#######0.##"
        Me.CapacitorBankRatingFinalTT.Enabled = False
        Me.CapacitorBankRatingFinalTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorBankRatingFinalTT.ForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingFinalTT.Increment = 1.0R
        Me.CapacitorBankRatingFinalTT.Location = New System.Drawing.Point(230, 10)
        Me.CapacitorBankRatingFinalTT.Name = "CapacitorBankRatingFinalTT"
        Me.CapacitorBankRatingFinalTT.Size = New System.Drawing.Size(80, 22)
        Me.CapacitorBankRatingFinalTT.TabIndex = 317
        Me.CapacitorBankRatingFinalTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorBankRatingFinalTT.WatermarkText = "Capacitor Back Rating"
        '
        'InrushCurrentTT
        '
        Me.InrushCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InrushCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InrushCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InrushCurrentTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.InrushCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InrushCurrentTT.DisplayFormat = "#######0.##"
        Me.InrushCurrentTT.Enabled = False
        Me.InrushCurrentTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.InrushCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.InrushCurrentTT.Increment = 1.0R
        Me.InrushCurrentTT.Location = New System.Drawing.Point(230, 100)
        Me.InrushCurrentTT.Name = "InrushCurrentTT"
        Me.InrushCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.InrushCurrentTT.TabIndex = 300
        Me.InrushCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InrushCurrentTT.WatermarkText = "Inrush Current"
        '
        'Label32
        '
        Me.Label32.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(310, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 309
        Me.Label32.Values.Text = "Amp"
        '
        'Label33
        '
        Me.Label33.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(310, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 310
        Me.Label33.Values.Text = "Amp"
        '
        'Label23
        '
        Me.Label23.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(10, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 297
        Me.Label23.Values.Text = "Capacitor Bank Input Current"
        '
        'Label34
        '
        Me.Label34.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(310, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 311
        Me.Label34.Values.Text = "Amp"
        '
        'CapacitorBankInputCurrentTT
        '
        Me.CapacitorBankInputCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorBankInputCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorBankInputCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorBankInputCurrentTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorBankInputCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankInputCurrentTT.DisplayFormat = "#######0.##"
        Me.CapacitorBankInputCurrentTT.Enabled = False
        Me.CapacitorBankInputCurrentTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorBankInputCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankInputCurrentTT.Increment = 1.0R
        Me.CapacitorBankInputCurrentTT.Location = New System.Drawing.Point(230, 40)
        Me.CapacitorBankInputCurrentTT.Name = "CapacitorBankInputCurrentTT"
        Me.CapacitorBankInputCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.CapacitorBankInputCurrentTT.TabIndex = 298
        Me.CapacitorBankInputCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorBankInputCurrentTT.WatermarkText = "Capacitor Bank Amp(IC)"
        '
        'Label25
        '
        Me.Label25.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(10, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(161, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 301
        Me.Label25.Values.Text = "Switchgear Rating Required"
        '
        'SwitchgearRatingTT
        '
        Me.SwitchgearRatingTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SwitchgearRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SwitchgearRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchgearRatingTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.SwitchgearRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchgearRatingTT.DisplayFormat = "#######0.##"
        Me.SwitchgearRatingTT.Enabled = False
        Me.SwitchgearRatingTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchgearRatingTT.ForeColor = System.Drawing.Color.Blue
        Me.SwitchgearRatingTT.Increment = 1.0R
        Me.SwitchgearRatingTT.Location = New System.Drawing.Point(230, 70)
        Me.SwitchgearRatingTT.Name = "SwitchgearRatingTT"
        Me.SwitchgearRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.SwitchgearRatingTT.TabIndex = 302
        Me.SwitchgearRatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchgearRatingTT.WatermarkText = "Switchgear Rating"
        '
        'SelectionOnDeTunedFilterG
        '
        Me.SelectionOnDeTunedFilterG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SelectionOnDeTunedFilterG.HeaderVisibleSecondary = False
        Me.SelectionOnDeTunedFilterG.Location = New System.Drawing.Point(10, 170)
        Me.SelectionOnDeTunedFilterG.Name = "SelectionOnDeTunedFilterG"
        '
        'SelectionOnDeTunedFilterG.Panel
        '
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label20)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label17)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.CapacitorVoltageRatingRequiredTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.MaxOperatingVoltageTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label21)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.HarmonicsOrderTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.CapaRatingAtRatedVoltageTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.CapacitorBankRatingDeTunedTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label28)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label19)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label31)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label18)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label27)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.ResonanceFrequencyTT)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label30)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label29)
        Me.SelectionOnDeTunedFilterG.Panel.Controls.Add(Me.Label22)
        Me.SelectionOnDeTunedFilterG.Size = New System.Drawing.Size(360, 220)
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.LongText.Font = New Font("Tahoma", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SelectionOnDeTunedFilterG.StateNormal.HeaderPrimary.Content.ShortText.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionOnDeTunedFilterG.TabIndex = 610
        Me.SelectionOnDeTunedFilterG.Tag = ""
        Me.SelectionOnDeTunedFilterG.ValuesPrimary.Heading = "De-Tuned Filter Selection"
        Me.SelectionOnDeTunedFilterG.ValuesPrimary.Image = Nothing
        Me.SelectionOnDeTunedFilterG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label20
        '
        Me.Label20.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(159, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 291
        Me.Label20.Values.Text = "Capacitor Voltage Required"
        '
        'Label17
        '
        Me.Label17.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 285
        Me.Label17.Values.Text = "Max. Op. Voltage"
        '
        'CapacitorVoltageRatingRequiredTT
        '
        Me.CapacitorVoltageRatingRequiredTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorVoltageRatingRequiredTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorVoltageRatingRequiredTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorVoltageRatingRequiredTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorVoltageRatingRequiredTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorVoltageRatingRequiredTT.DisplayFormat = "#######0.##"
        Me.CapacitorVoltageRatingRequiredTT.Enabled = False
        Me.CapacitorVoltageRatingRequiredTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorVoltageRatingRequiredTT.ForeColor = System.Drawing.Color.Blue
        Me.CapacitorVoltageRatingRequiredTT.Increment = 1.0R
        Me.CapacitorVoltageRatingRequiredTT.Location = New System.Drawing.Point(230, 40)
        Me.CapacitorVoltageRatingRequiredTT.Name = "CapacitorVoltageRatingRequiredTT"
        Me.CapacitorVoltageRatingRequiredTT.Size = New System.Drawing.Size(80, 22)
        Me.CapacitorVoltageRatingRequiredTT.TabIndex = 292
        Me.CapacitorVoltageRatingRequiredTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorVoltageRatingRequiredTT.WatermarkText = "Capacitor Voltage Required"
        '
        'MaxOperatingVoltageTT
        '
        Me.MaxOperatingVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaxOperatingVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaxOperatingVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaxOperatingVoltageTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MaxOperatingVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaxOperatingVoltageTT.DisplayFormat = "#######0.##"
        Me.MaxOperatingVoltageTT.Enabled = False
        Me.MaxOperatingVoltageTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.MaxOperatingVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.MaxOperatingVoltageTT.Increment = 1.0R
        Me.MaxOperatingVoltageTT.Location = New System.Drawing.Point(230, 10)
        Me.MaxOperatingVoltageTT.Name = "MaxOperatingVoltageTT"
        Me.MaxOperatingVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.MaxOperatingVoltageTT.TabIndex = 286
        Me.MaxOperatingVoltageTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaxOperatingVoltageTT.WatermarkText = "Max. Op. Voltage"
        '
        'Label21
        '
        Me.Label21.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(10, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(196, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 293
        Me.Label21.Values.Text = "Capacitor Rating At Rated Voltage"
        '
        'HarmonicsOrderTT
        '
        Me.HarmonicsOrderTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HarmonicsOrderTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HarmonicsOrderTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HarmonicsOrderTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.HarmonicsOrderTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HarmonicsOrderTT.DisplayFormat = "#######0.##"
        Me.HarmonicsOrderTT.Enabled = False
        Me.HarmonicsOrderTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.HarmonicsOrderTT.ForeColor = System.Drawing.Color.Blue
        Me.HarmonicsOrderTT.Increment = 1.0R
        Me.HarmonicsOrderTT.Location = New System.Drawing.Point(230, 130)
        Me.HarmonicsOrderTT.Name = "HarmonicsOrderTT"
        Me.HarmonicsOrderTT.Size = New System.Drawing.Size(80, 22)
        Me.HarmonicsOrderTT.TabIndex = 290
        Me.HarmonicsOrderTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HarmonicsOrderTT.WatermarkText = "Harmonics Order"
        '
        'CapaRatingAtRatedVoltageTT
        '
        Me.CapaRatingAtRatedVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapaRatingAtRatedVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapaRatingAtRatedVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapaRatingAtRatedVoltageTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapaRatingAtRatedVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapaRatingAtRatedVoltageTT.DisplayFormat = "#######0.##"
        Me.CapaRatingAtRatedVoltageTT.Enabled = False
        Me.CapaRatingAtRatedVoltageTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapaRatingAtRatedVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.CapaRatingAtRatedVoltageTT.Increment = 1.0R
        Me.CapaRatingAtRatedVoltageTT.Location = New System.Drawing.Point(230, 70)
        Me.CapaRatingAtRatedVoltageTT.Name = "CapaRatingAtRatedVoltageTT"
        Me.CapaRatingAtRatedVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.CapaRatingAtRatedVoltageTT.TabIndex = 294
        Me.CapaRatingAtRatedVoltageTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapaRatingAtRatedVoltageTT.WatermarkText = "Capacitor Rating At"
        '
        'CapacitorBankRatingDeTunedTT
        '
        Me.CapacitorBankRatingDeTunedTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorBankRatingDeTunedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorBankRatingDeTunedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorBankRatingDeTunedTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorBankRatingDeTunedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingDeTunedTT.DisplayFormat = "#######0.##"
        Me.CapacitorBankRatingDeTunedTT.Enabled = False
        Me.CapacitorBankRatingDeTunedTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorBankRatingDeTunedTT.ForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingDeTunedTT.Increment = 1.0R
        Me.CapacitorBankRatingDeTunedTT.Location = New System.Drawing.Point(230, 160)
        Me.CapacitorBankRatingDeTunedTT.Name = "CapacitorBankRatingDeTunedTT"
        Me.CapacitorBankRatingDeTunedTT.Size = New System.Drawing.Size(80, 22)
        Me.CapacitorBankRatingDeTunedTT.TabIndex = 296
        Me.CapacitorBankRatingDeTunedTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorBankRatingDeTunedTT.WatermarkText = "Capacitor kVAR Required"
        '
        'Label28
        '
        Me.Label28.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(310, 100)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 305
        Me.Label28.Values.Text = "Hz"
        '
        'Label19
        '
        Me.Label19.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 289
        Me.Label19.Values.Text = "Harmonics Order"
        '
        'Label31
        '
        Me.Label31.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(310, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 308
        Me.Label31.Values.Text = "kVAR"
        '
        'Label18
        '
        Me.Label18.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 287
        Me.Label18.Values.Text = "Resonance Frequency"
        '
        'Label27
        '
        Me.Label27.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(310, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 304
        Me.Label27.Values.Text = "V"
        '
        'ResonanceFrequencyTT
        '
        Me.ResonanceFrequencyTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ResonanceFrequencyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResonanceFrequencyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResonanceFrequencyTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ResonanceFrequencyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResonanceFrequencyTT.DisplayFormat = "#######0.##"
        Me.ResonanceFrequencyTT.Enabled = False
        Me.ResonanceFrequencyTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ResonanceFrequencyTT.ForeColor = System.Drawing.Color.Blue
        Me.ResonanceFrequencyTT.Increment = 1.0R
        Me.ResonanceFrequencyTT.Location = New System.Drawing.Point(230, 100)
        Me.ResonanceFrequencyTT.Name = "ResonanceFrequencyTT"
        Me.ResonanceFrequencyTT.Size = New System.Drawing.Size(80, 22)
        Me.ResonanceFrequencyTT.TabIndex = 288
        Me.ResonanceFrequencyTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ResonanceFrequencyTT.WatermarkText = "Resonance Frequency"
        '
        'Label30
        '
        Me.Label30.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(310, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 307
        Me.Label30.Values.Text = "kVAR"
        '
        'Label29
        '
        Me.Label29.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(310, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 306
        Me.Label29.Values.Text = "Volts"
        '
        'Label22
        '
        Me.Label22.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(10, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(183, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 295
        Me.Label22.Values.Text = "Capacitor Bank Rating Required"
        '
        'eDOutputG
        '
        Me.eDOutputG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDOutputG.HeaderVisibleSecondary = False
        Me.eDOutputG.Location = New System.Drawing.Point(10, 10)
        Me.eDOutputG.Name = "eDOutputG"
        '
        'eDOutputG.Panel
        '
        Me.eDOutputG.Panel.Controls.Add(Me.LoadOperatingPFTT)
        Me.eDOutputG.Panel.Controls.Add(Me.Label37)
        Me.eDOutputG.Panel.Controls.Add(Me.Label26)
        Me.eDOutputG.Panel.Controls.Add(Me.TanPhi2TT)
        Me.eDOutputG.Panel.Controls.Add(Me.Label63)
        Me.eDOutputG.Panel.Controls.Add(Me.Label59)
        Me.eDOutputG.Panel.Controls.Add(Me.CapacitorBankRatingBankTT)
        Me.eDOutputG.Panel.Controls.Add(Me.TanPhi1TT)
        Me.eDOutputG.Panel.Controls.Add(Me.Label16)
        Me.eDOutputG.Size = New System.Drawing.Size(360, 150)
        Me.eDOutputG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDOutputG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDOutputG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.LongText.Font = New Font("Tahoma", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDOutputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.eDOutputG.TabIndex = 609
        Me.eDOutputG.Tag = ""
        Me.eDOutputG.ValuesPrimary.Heading = "Bank Selection"
        Me.eDOutputG.ValuesPrimary.Image = Nothing
        Me.eDOutputG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LoadOperatingPFTT
        '
        Me.LoadOperatingPFTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LoadOperatingPFTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadOperatingPFTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadOperatingPFTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LoadOperatingPFTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadOperatingPFTT.DisplayFormat = "0.###"
        Me.LoadOperatingPFTT.Enabled = False
        Me.LoadOperatingPFTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.LoadOperatingPFTT.ForeColor = System.Drawing.Color.Blue
        Me.LoadOperatingPFTT.Increment = 1.0R
        Me.LoadOperatingPFTT.Location = New System.Drawing.Point(230, 10)
        Me.LoadOperatingPFTT.Name = "LoadOperatingPFTT"
        Me.LoadOperatingPFTT.Size = New System.Drawing.Size(80, 22)
        Me.LoadOperatingPFTT.TabIndex = 418
        Me.LoadOperatingPFTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadOperatingPFTT.WatermarkText = "Load Operating PF"
        '
        'Label37
        '
        Me.Label37.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(111, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 416
        Me.Label37.Values.Text = "Load Operating PF"
        '
        'Label26
        '
        Me.Label26.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(310, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 303
        Me.Label26.Values.Text = "kVAR"
        '
        'TanPhi2TT
        '
        Me.TanPhi2TT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TanPhi2TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TanPhi2TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TanPhi2TT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TanPhi2TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TanPhi2TT.DisplayFormat = "#######0.###"
        Me.TanPhi2TT.Enabled = False
        Me.TanPhi2TT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TanPhi2TT.ForeColor = System.Drawing.Color.Blue
        Me.TanPhi2TT.Increment = 1.0R
        Me.TanPhi2TT.Location = New System.Drawing.Point(230, 70)
        Me.TanPhi2TT.Name = "TanPhi2TT"
        Me.TanPhi2TT.Size = New System.Drawing.Size(80, 22)
        Me.TanPhi2TT.TabIndex = 315
        Me.TanPhi2TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TanPhi2TT.WatermarkText = "TanΦ2"
        '
        'Label63
        '
        Me.Label63.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(10, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 18)
        Me.Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.TabIndex = 312
        Me.Label63.Values.Text = "TanΦ1"
        '
        'Label59
        '
        Me.Label59.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(10, 70)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 314
        Me.Label59.Values.Text = "TanΦ2"
        '
        'CapacitorBankRatingBankTT
        '
        Me.CapacitorBankRatingBankTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CapacitorBankRatingBankTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitorBankRatingBankTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitorBankRatingBankTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CapacitorBankRatingBankTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingBankTT.DisplayFormat = "#######0.##"
        Me.CapacitorBankRatingBankTT.Enabled = False
        Me.CapacitorBankRatingBankTT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitorBankRatingBankTT.ForeColor = System.Drawing.Color.Blue
        Me.CapacitorBankRatingBankTT.Increment = 1.0R
        Me.CapacitorBankRatingBankTT.Location = New System.Drawing.Point(230, 100)
        Me.CapacitorBankRatingBankTT.Name = "CapacitorBankRatingBankTT"
        Me.CapacitorBankRatingBankTT.Size = New System.Drawing.Size(80, 22)
        Me.CapacitorBankRatingBankTT.TabIndex = 284
        Me.CapacitorBankRatingBankTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapacitorBankRatingBankTT.WatermarkText = "Capacitor Back Rating"
        '
        'TanPhi1TT
        '
        Me.TanPhi1TT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TanPhi1TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TanPhi1TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TanPhi1TT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TanPhi1TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TanPhi1TT.DisplayFormat = "#######0.###"
        Me.TanPhi1TT.Enabled = False
        Me.TanPhi1TT.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TanPhi1TT.ForeColor = System.Drawing.Color.Blue
        Me.TanPhi1TT.Increment = 1.0R
        Me.TanPhi1TT.Location = New System.Drawing.Point(230, 40)
        Me.TanPhi1TT.Name = "TanPhi1TT"
        Me.TanPhi1TT.Size = New System.Drawing.Size(80, 22)
        Me.TanPhi1TT.TabIndex = 313
        Me.TanPhi1TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TanPhi1TT.WatermarkText = "TanΦ1"
        '
        'Label16
        '
        Me.Label16.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(183, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 279
        Me.Label16.Values.Text = "Capacitor Bank Rating Required"
        '
        'ForTransformerTabT
        '
        Me.ForTransformerTabT.GlobalItem = False
        Me.ForTransformerTabT.Name = "ForTransformerTabT"
        Me.ForTransformerTabT.Text = "Transformer No-Load Compensations"
        Me.ForTransformerTabT.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'Label1
        '
        Me.Label1.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(100, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 279
        Me.Label1.Values.Text = "Average Demand"
        '
        'Label2
        '
        Me.Label2.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(260, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 279
        Me.Label2.Values.Text = "Reading"
        '
        'Label5
        '
        Me.Label5.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
