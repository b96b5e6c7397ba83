Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Class eDPanelBusbarCalculationALF
    Inherits KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationALF))
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 432
        Me.Label25.Values.Text = "Height (H)"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(280, 100)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 450
        Me.Label39.Values.Text = "Installation"
        '
        'HeightT
        '
        Me.HeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HeightT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HeightT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HeightT.DisplayFormat = "###0.##"
        Me.HeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightT.ForeColor = System.Drawing.Color.Blue
        Me.HeightT.Increment = 1.0R
        Me.HeightT.Location = New System.Drawing.Point(130, 10)
        Me.HeightT.MaxValue = 5000.0R
        Me.HeightT.MinValue = 10.0R
        Me.HeightT.Name = "HeightT"
        Me.HeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.HeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Height", "dradaRio", "Range : 10 To 5000 mm", CType(resources.GetObject("HeightT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("HeightT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.HeightT.TabIndex = 26
        Me.HeightT.Value = 400.0R
        Me.HeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HeightT.WatermarkText = "Height"
        '
        'InsulatingMaterialT
        '
        Me.InsulatingMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulatingMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulatingMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.DisplayMember = "Text"
        Me.InsulatingMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulatingMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulatingMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulatingMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.FormattingEnabled = True
        Me.InsulatingMaterialT.ItemHeight = 17
        Me.InsulatingMaterialT.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem12})
        Me.InsulatingMaterialT.Location = New System.Drawing.Point(130, 100)
        Me.InsulatingMaterialT.Name = "InsulatingMaterialT"
        Me.InsulatingMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.InsulatingMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulatingMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulating Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulatingMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.InsulatingMaterialT.TabIndex = 35
        Me.InsulatingMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulatingMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.WatermarkText = "Insulating Material"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "PVC Sleeves"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Matt Black Paint"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(280, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 434
        Me.Label23.Values.Text = "Depth (D)"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(10, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(111, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 448
        Me.Label38.Values.Text = "Insulating Material"
        '
        'DepthT
        '
        Me.DepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DepthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DepthT.DisplayFormat = "###0.##"
        Me.DepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthT.ForeColor = System.Drawing.Color.Blue
        Me.DepthT.Increment = 1.0R
        Me.DepthT.Location = New System.Drawing.Point(390, 10)
        Me.DepthT.MaxValue = 5000.0R
        Me.DepthT.MinValue = 10.0R
        Me.DepthT.Name = "DepthT"
        Me.DepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Depth", "dradaRio", "Range : 10 To 5000 mm", CType(resources.GetObject("DepthT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("DepthT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.DepthT.TabIndex = 27
        Me.DepthT.Value = 1200.0R
        Me.DepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DepthT.WatermarkText = "Depth"
        '
        'BusbarInterleavingT
        '
        Me.BusbarInterleavingT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarInterleavingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarInterleavingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarInterleavingT.DisplayMember = "Text"
        Me.BusbarInterleavingT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BusbarInterleavingT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusbarInterleavingT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BusbarInterleavingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarInterleavingT.ForeColor = System.Drawing.Color.Blue
        Me.BusbarInterleavingT.FormattingEnabled = True
        Me.BusbarInterleavingT.ItemHeight = 17
        Me.BusbarInterleavingT.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10})
        Me.BusbarInterleavingT.Location = New System.Drawing.Point(660, 70)
        Me.BusbarInterleavingT.Name = "BusbarInterleavingT"
        Me.BusbarInterleavingT.Size = New System.Drawing.Size(110, 23)
        Me.BusbarInterleavingT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarInterleavingT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Interleaving", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("BusbarInterleavingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.BusbarInterleavingT.TabIndex = 34
        Me.BusbarInterleavingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarInterleavingT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarInterleavingT.WatermarkText = "Busbar Interleaving"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "With Interleaving"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Without Interleaving"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(540, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 436
        Me.Label24.Values.Text = "Spacing (s)"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(540, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(117, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 442
        Me.Label33.Values.Text = "Busbar Interleaving"
        '
        'SpacingT
        '
        Me.SpacingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SpacingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SpacingT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SpacingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpacingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SpacingT.DisplayFormat = "###0.##"
        Me.SpacingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpacingT.ForeColor = System.Drawing.Color.Blue
        Me.SpacingT.Increment = 1.0R
        Me.SpacingT.Location = New System.Drawing.Point(660, 10)
        Me.SpacingT.MaxValue = 1000.0R
        Me.SpacingT.MinValue = 0.0R
        Me.SpacingT.Name = "SpacingT"
        Me.SpacingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SpacingT, New DevComponents.DotNetBar.SuperTooltipInfo("Spacing", "dradaRio", "Range : 0 To 1000 mm", CType(resources.GetObject("SpacingT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("SpacingT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.SpacingT.TabIndex = 28
        Me.SpacingT.Value = 182.0R
        Me.SpacingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SpacingT.WatermarkText = "Spacing"
        '
        'LengthT
        '
        Me.LengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthT.DisplayFormat = "#0.##"
        Me.LengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthT.ForeColor = System.Drawing.Color.Blue
        Me.LengthT.Increment = 1.0R
        Me.LengthT.Location = New System.Drawing.Point(390, 70)
        Me.LengthT.MaxValue = 400.0R
        Me.LengthT.MinValue = 1.0R
        Me.LengthT.Name = "LengthT"
        Me.LengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Range : 1 To 400 Mtr.", Nothing, CType(resources.GetObject("LengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.LengthT.TabIndex = 33
        Me.LengthT.Value = 5.0R
        Me.LengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthT.WatermarkText = "Length"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(10, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 438
        Me.Label26.Values.Text = "Distance (a)"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(280, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 446
        Me.Label32.Values.Text = "Length"
        '
        'DistanceT
        '
        Me.DistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DistanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DistanceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DistanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DistanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DistanceT.DisplayFormat = "##0.##"
        Me.DistanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanceT.ForeColor = System.Drawing.Color.Blue
        Me.DistanceT.Increment = 1.0R
        Me.DistanceT.Location = New System.Drawing.Point(130, 40)
        Me.DistanceT.MaxValue = 500.0R
        Me.DistanceT.MinValue = 0.0R
        Me.DistanceT.Name = "DistanceT"
        Me.DistanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DistanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Distance", "dradaRio", "Range : 0 To 500 mm", CType(resources.GetObject("DistanceT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("DistanceT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.DistanceT.TabIndex = 29
        Me.DistanceT.Value = 12.7R
        Me.DistanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DistanceT.WatermarkText = "Distance"
        '
        'SupportIntervalT
        '
        Me.SupportIntervalT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SupportIntervalT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SupportIntervalT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SupportIntervalT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupportIntervalT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupportIntervalT.DisplayFormat = "###0.##"
        Me.SupportIntervalT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportIntervalT.ForeColor = System.Drawing.Color.Blue
        Me.SupportIntervalT.Increment = 1.0R
        Me.SupportIntervalT.Location = New System.Drawing.Point(130, 70)
        Me.SupportIntervalT.MaxValue = 5000.0R
        Me.SupportIntervalT.MinValue = 0.0R
        Me.SupportIntervalT.Name = "SupportIntervalT"
        Me.SupportIntervalT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SupportIntervalT, New DevComponents.DotNetBar.SuperTooltipInfo("Support Interval", "dradaRio", "Range : 0 To 5000 mm", Nothing, CType(resources.GetObject("SupportIntervalT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.SupportIntervalT.TabIndex = 32
        Me.SupportIntervalT.Value = 600.0R
        Me.SupportIntervalT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SupportIntervalT.WatermarkText = "Support Interval"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(280, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 440
        Me.Label27.Values.Text = "Width/Phase (at)"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(10, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 444
        Me.Label29.Values.Text = "Support Interval"
        '
        'WidthPerPhaseT
        '
        Me.WidthPerPhaseT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WidthPerPhaseT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WidthPerPhaseT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.WidthPerPhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WidthPerPhaseT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WidthPerPhaseT.DisplayFormat = "##0.##"
        Me.WidthPerPhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthPerPhaseT.ForeColor = System.Drawing.Color.Blue
        Me.WidthPerPhaseT.Increment = 1.0R
        Me.WidthPerPhaseT.Location = New System.Drawing.Point(390, 40)
        Me.WidthPerPhaseT.MaxValue = 500.0R
        Me.WidthPerPhaseT.MinValue = 0.0R
        Me.WidthPerPhaseT.Name = "WidthPerPhaseT"
        Me.WidthPerPhaseT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.WidthPerPhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Width/Phace", "dradaRio", "Range : 0 To 500 mm", CType(resources.GetObject("WidthPerPhaseT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("WidthPerPhaseT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.WidthPerPhaseT.TabIndex = 30
        Me.WidthPerPhaseT.Value = 88.9R
        Me.WidthPerPhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WidthPerPhaseT.WatermarkText = "Width/Phace"
        '
        'HeightPerPhaseT
        '
        Me.HeightPerPhaseT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HeightPerPhaseT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HeightPerPhaseT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HeightPerPhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HeightPerPhaseT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HeightPerPhaseT.DisplayFormat = "##0.##"
        Me.HeightPerPhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightPerPhaseT.ForeColor = System.Drawing.Color.Blue
        Me.HeightPerPhaseT.Increment = 1.0R
        Me.HeightPerPhaseT.Location = New System.Drawing.Point(660, 40)
        Me.HeightPerPhaseT.MaxValue = 999.0R
        Me.HeightPerPhaseT.MinValue = 1.0R
        Me.HeightPerPhaseT.Name = "HeightPerPhaseT"
        Me.HeightPerPhaseT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.HeightPerPhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Height/Phace", "dradaRio", "Range : 1 To 999 mm", CType(resources.GetObject("HeightPerPhaseT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("HeightPerPhaseT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.HeightPerPhaseT.TabIndex = 31
        Me.HeightPerPhaseT.Value = 254.0R
        Me.HeightPerPhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HeightPerPhaseT.WatermarkText = "Height/Phace"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(540, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(107, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 442
        Me.Label28.Values.Text = "Height/Phase (bt)"
        '
        'BusbarG
        '
        Me.BusbarG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.BusbarG.HeaderVisibleSecondary = False
        Me.BusbarG.Location = New System.Drawing.Point(10, 200)
        Me.BusbarG.Name = "BusbarG"
        '
        'BusbarG.Panel
        '
        Me.BusbarG.Panel.Controls.Add(Me.MaterialT)
        Me.BusbarG.Panel.Controls.Add(Me.NeutralBusT)
        Me.BusbarG.Panel.Controls.Add(Me.KryptonLabel72)
        Me.BusbarG.Panel.Controls.Add(Me.KryptonLabel59)
        Me.BusbarG.Panel.Controls.Add(Me.KryptonLabel58)
        Me.BusbarG.Panel.Controls.Add(Me.NeutralBusbarMMT)
        Me.BusbarG.Panel.Controls.Add(Me.BusbarSizeMMT)
        Me.BusbarG.Panel.Controls.Add(Me.Label30)
        Me.BusbarG.Panel.Controls.Add(Me.QuantityT)
        Me.BusbarG.Panel.Controls.Add(Me.Label31)
        Me.BusbarG.Panel.Controls.Add(Me.ShearingStengthT)
        Me.BusbarG.Panel.Controls.Add(Me.Label19)
        Me.BusbarG.Panel.Controls.Add(Me.GradeT)
        Me.BusbarG.Size = New System.Drawing.Size(810, 100)
        Me.BusbarG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BusbarG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BusbarG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BusbarG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BusbarG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BusbarG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BusbarG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BusbarG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarG.TabIndex = 2
        Me.BusbarG.Tag = ""
        Me.BusbarG.ValuesPrimary.Heading = "Busbar"
        Me.BusbarG.ValuesPrimary.Image = Nothing
        Me.BusbarG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'MaterialT
        '
        Me.MaterialT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaterialT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaterialT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaterialT.DisplayFormat = "### ### ##0.00"
        Me.MaterialT.Enabled = False
        Me.MaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialT.ForeColor = System.Drawing.Color.Blue
        Me.MaterialT.Increment = 1.0R
        Me.MaterialT.Location = New System.Drawing.Point(130, 10)
        Me.MaterialT.MinValue = -1.7976R
        Me.MaterialT.Name = "MaterialT"
        Me.MaterialT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Shearing Stength", "dradaRio", "Message", Nothing, CType(resources.GetObject("MaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.MaterialT.TabIndex = 19
        Me.MaterialT.WatermarkColor = System.Drawing.Color.Blue
        Me.MaterialT.WatermarkText = "AL"
        '
        'NeutralBusT
        '
        Me.NeutralBusT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NeutralBusT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralBusT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralBusT.DisplayMember = "Text"
        Me.NeutralBusT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NeutralBusT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NeutralBusT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.NeutralBusT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralBusT.ForeColor = System.Drawing.Color.Blue
        Me.NeutralBusT.FormattingEnabled = True
        Me.NeutralBusT.ItemHeight = 17
        Me.NeutralBusT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem13, Me.ComboItem14})
        Me.NeutralBusT.Location = New System.Drawing.Point(740, 40)
        Me.NeutralBusT.Name = "NeutralBusT"
        Me.NeutralBusT.Size = New System.Drawing.Size(50, 23)
        Me.NeutralBusT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.NeutralBusT, New DevComponents.DotNetBar.SuperTooltipInfo("Quantity", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("NeutralBusT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.NeutralBusT.TabIndex = 25
        Me.NeutralBusT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralBusT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralBusT.WatermarkText = "Quantity"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "1"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "2"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "3"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "4"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel72.Location = New System.Drawing.Point(210, 40)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel72.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel72.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.TabIndex = 471
        Me.KryptonLabel72.Values.Text = "kg/cm²"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel59.Location = New System.Drawing.Point(280, 40)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(101, 33)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel59.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.TabIndex = 450
        Me.KryptonLabel59.Values.Text = "Phase Busbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size (mm x mm)"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel58.Location = New System.Drawing.Point(540, 40)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(101, 33)
        Me.KryptonLabel58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 449
        Me.KryptonLabel58.Values.Text = "Neutral Busbar " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size (mm x mm)"
        '
        'NeutralBusbarMMT
        '
        Me.NeutralBusbarMMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NeutralBusbarMMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralBusbarMMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralBusbarMMT.DisplayMember = "Text"
        Me.NeutralBusbarMMT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NeutralBusbarMMT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NeutralBusbarMMT.DropDownWidth = 140
        Me.NeutralBusbarMMT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.NeutralBusbarMMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralBusbarMMT.ForeColor = System.Drawing.Color.Blue
        Me.NeutralBusbarMMT.FormattingEnabled = True
        Me.NeutralBusbarMMT.ItemHeight = 17
        Me.NeutralBusbarMMT.Location = New System.Drawing.Point(660, 40)
        Me.NeutralBusbarMMT.Name = "NeutralBusbarMMT"
        Me.NeutralBusbarMMT.Size = New System.Drawing.Size(80, 23)
        Me.NeutralBusbarMMT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.NeutralBusbarMMT, New DevComponents.DotNetBar.SuperTooltipInfo("Neutral Busbar Size MM", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("NeutralBusbarMMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.NeutralBusbarMMT.TabIndex = 24
        Me.NeutralBusbarMMT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralBusbarMMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralBusbarMMT.WatermarkText = "Neutral Busbar Size MM"
        '
        'BusbarSizeMMT
        '
        Me.BusbarSizeMMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarSizeMMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarSizeMMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarSizeMMT.DisplayMember = "Text"
        Me.BusbarSizeMMT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BusbarSizeMMT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusbarSizeMMT.DropDownWidth = 140
        Me.BusbarSizeMMT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BusbarSizeMMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSizeMMT.ForeColor = System.Drawing.Color.Blue
        Me.BusbarSizeMMT.FormattingEnabled = True
        Me.BusbarSizeMMT.ItemHeight = 17
        Me.BusbarSizeMMT.Location = New System.Drawing.Point(390, 40)
        Me.BusbarSizeMMT.Name = "BusbarSizeMMT"
        Me.BusbarSizeMMT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarSizeMMT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarSizeMMT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Size MM", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("BusbarSizeMMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.BusbarSizeMMT.TabIndex = 22
        Me.BusbarSizeMMT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarSizeMMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSizeMMT.WatermarkText = "Busbar Size MM"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 289
        Me.Label30.Values.Text = "Material"
        '
        'QuantityT
        '
        Me.QuantityT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QuantityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuantityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.QuantityT.DisplayMember = "Text"
        Me.QuantityT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.QuantityT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuantityT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.QuantityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityT.ForeColor = System.Drawing.Color.Blue
        Me.QuantityT.FormattingEnabled = True
        Me.QuantityT.ItemHeight = 17
        Me.QuantityT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem8})
        Me.QuantityT.Location = New System.Drawing.Point(470, 40)
        Me.QuantityT.Name = "QuantityT"
        Me.QuantityT.Size = New System.Drawing.Size(50, 23)
        Me.QuantityT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.QuantityT, New DevComponents.DotNetBar.SuperTooltipInfo("Quantity", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("QuantityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.QuantityT.TabIndex = 23
        Me.QuantityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.QuantityT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityT.WatermarkText = "Quantity"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "1"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "2"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "3"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "4"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(10, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 252
        Me.Label31.Values.Text = "Shearing Stength"
        '
        'ShearingStengthT
        '
        Me.ShearingStengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShearingStengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShearingStengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShearingStengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShearingStengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShearingStengthT.DisplayFormat = "####0.##"
        Me.ShearingStengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShearingStengthT.ForeColor = System.Drawing.Color.Blue
        Me.ShearingStengthT.Increment = 1.0R
        Me.ShearingStengthT.Location = New System.Drawing.Point(130, 40)
        Me.ShearingStengthT.MaxValue = 5000.0R
        Me.ShearingStengthT.MinValue = 1.0R
        Me.ShearingStengthT.Name = "ShearingStengthT"
        Me.ShearingStengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShearingStengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Shearing Stength", "dradaRio", "Range : 1 To 5000 kg/cm³", Nothing, CType(resources.GetObject("ShearingStengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ShearingStengthT.TabIndex = 21
        Me.ShearingStengthT.Value = 1500.0R
        Me.ShearingStengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShearingStengthT.WatermarkText = "Shearing Stength"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(280, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 430
        Me.Label19.Values.Text = "Grade"
        '
        'GradeT
        '
        Me.GradeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GradeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GradeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GradeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GradeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GradeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.GradeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradeT.ForeColor = System.Drawing.Color.Blue
        Me.GradeT.FormattingEnabled = True
        Me.GradeT.ItemHeight = 17
        Me.GradeT.Location = New System.Drawing.Point(390, 10)
        Me.GradeT.MaxDropDownItems = 10
        Me.GradeT.Name = "GradeT"
        Me.GradeT.Size = New System.Drawing.Size(80, 23)
        Me.GradeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.GradeT, New DevComponents.DotNetBar.SuperTooltipInfo("Grade", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("GradeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.GradeT.TabIndex = 20
        Me.GradeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GradeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradeT.WatermarkText = "Grade"
        '
        'SystemDetailsG
        '
        Me.SystemDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.SystemDetailsG.HeaderVisibleSecondary = False
        Me.SystemDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.SystemDetailsG.Name = "SystemDetailsG"
        '
        'SystemDetailsG.Panel
        '
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel17)

    End Sub
End Class
