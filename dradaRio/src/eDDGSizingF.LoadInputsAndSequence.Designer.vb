Partial Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGSizingF))
        '
        'NxFLAmpExpT
        '
        NxFLAmpExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        NxFLAmpExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NxFLAmpExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(NxFLAmpExpT, True)
        NxFLAmpExpT.Increment = 0.001R
        NxFLAmpExpT.Location = New System.Drawing.Point(260, 130)
        NxFLAmpExpT.MaxValue = 7.2R
        NxFLAmpExpT.MinValue = 0.0R
        NxFLAmpExpT.Name = "NxFLAmpExpT"
        NxFLAmpExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(NxFLAmpExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Current", "dradaRio", "Starting Current Of Motor = x Times F.L. Current Of Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range : 0 To 7.2", Nothing, CType(resources.GetObject("NxFLAmpExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        NxFLAmpExpT.TabIndex = 388
        NxFLAmpExpT.Value = 1.0R
        NxFLAmpExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NxFLAmpExpT.WatermarkText = "NxFL Amp"
        '
        'EfficiencyExpT
        '
        EfficiencyExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        EfficiencyExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        EfficiencyExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        EfficiencyExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        EfficiencyExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EfficiencyExpT.DisplayFormat = "#0.##"
        EfficiencyExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        EfficiencyExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EfficiencyExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(EfficiencyExpT, True)
        EfficiencyExpT.Increment = 0.001R
        EfficiencyExpT.Location = New System.Drawing.Point(480, 130)
        EfficiencyExpT.MaxValue = 100.0R
        EfficiencyExpT.MinValue = 1.0R
        EfficiencyExpT.Name = "EfficiencyExpT"
        EfficiencyExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(EfficiencyExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Efficiency", "dradaRio", "Rnage : 1 To 99", Nothing, CType(resources.GetObject("EfficiencyExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        EfficiencyExpT.TabIndex = 386
        EfficiencyExpT.Value = 90.0R
        EfficiencyExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EfficiencyExpT.WatermarkText = "Efficiency"
        '
        'AllowedVoltageExpT
        '
        AllowedVoltageExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        AllowedVoltageExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        AllowedVoltageExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        AllowedVoltageExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        AllowedVoltageExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        AllowedVoltageExpT.DisplayFormat = "#0.##"
        AllowedVoltageExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        AllowedVoltageExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllowedVoltageExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(AllowedVoltageExpT, True)
        AllowedVoltageExpT.Increment = 0.001R
        AllowedVoltageExpT.Location = New System.Drawing.Point(480, 90)
        AllowedVoltageExpT.MaxValue = 99.99R
        AllowedVoltageExpT.MinValue = 1.0R
        AllowedVoltageExpT.Name = "AllowedVoltageExpT"
        AllowedVoltageExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(AllowedVoltageExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Allowed Voltage Dip(%)", "dradaRio", "Range : 1 To 99.99", Nothing, CType(resources.GetObject("AllowedVoltageExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        AllowedVoltageExpT.TabIndex = 374
        AllowedVoltageExpT.Value = 20.0R
        AllowedVoltageExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllowedVoltageExpT.WatermarkText = "Allowed Voltage Dip(%)"
        '
        'LoadTypeExpT
        '
        LoadTypeExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        LoadTypeExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        LoadTypeExpT.DisplayMember = "Text"
        LoadTypeExpT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        LoadTypeExpT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        LoadTypeExpT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        LoadTypeExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadTypeExpT.ForeColor = System.Drawing.Color.Blue
        LoadTypeExpT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(LoadTypeExpT, True)
        LoadTypeExpT.ItemHeight = 17
        LoadTypeExpT.Items.AddRange(New Object() {LoadTypeOp1, LoadTypeOp2, LoadTypeOp3, LoadTypeOp4})
        LoadTypeExpT.Location = New System.Drawing.Point(260, 10)
        LoadTypeExpT.Name = "LoadTypeExpT"
        LoadTypeExpT.Size = New System.Drawing.Size(80, 23)
        LoadTypeExpT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        eDSuperTooltip.SetSuperTooltip(LoadTypeExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Type", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadTypeExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        LoadTypeExpT.TabIndex = 376
        LoadTypeExpT.WatermarkColor = System.Drawing.Color.DarkGray
        LoadTypeExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadTypeExpT.WatermarkText = "Load Type"
        '
        'LoadTypeOp1
        '
        LoadTypeOp1.Text = "LUMP LOAD"
        '
        'LoadTypeOp2
        '
        LoadTypeOp2.Text = "MOTORISED LOAD"
        '
        'LoadTypeOp3
        '
        LoadTypeOp3.Text = "LIGHTING LOAD"
        '
        'LoadTypeOp4
        '
        LoadTypeOp4.Text = "NON-LINEAR LOAD"
        '
        'FullLoadPFExpT
        '
        FullLoadPFExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        FullLoadPFExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        FullLoadPFExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        FullLoadPFExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        FullLoadPFExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        FullLoadPFExpT.DisplayFormat = "0.###"
        FullLoadPFExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        FullLoadPFExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullLoadPFExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(FullLoadPFExpT, True)
        FullLoadPFExpT.Increment = 0.001R
        FullLoadPFExpT.Location = New System.Drawing.Point(480, 50)
        FullLoadPFExpT.MaxValue = 0.99R
        FullLoadPFExpT.MinValue = 0.0R
        FullLoadPFExpT.Name = "FullLoadPFExpT"
        FullLoadPFExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(FullLoadPFExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("FullLoadPFExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        FullLoadPFExpT.TabIndex = 382
        FullLoadPFExpT.Value = 0.8R
        FullLoadPFExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullLoadPFExpT.WatermarkText = "Run PF"
        '
        'StarterExpT
        '
        StarterExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        StarterExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        StarterExpT.DisplayMember = "Text"
        StarterExpT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        StarterExpT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        StarterExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StarterExpT.ForeColor = System.Drawing.Color.Blue
        StarterExpT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(StarterExpT, True)
        StarterExpT.ItemHeight = 16
        StarterExpT.Items.AddRange(New Object() {StarterExpOp1, StarterExpOp2, StarterExpOp3, StarterExpOp4, StarterExpOp5})
        StarterExpT.Location = New System.Drawing.Point(90, 130)
        StarterExpT.Name = "StarterExpT"
        StarterExpT.Size = New System.Drawing.Size(80, 22)
        StarterExpT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        eDSuperTooltip.SetSuperTooltip(StarterExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Starter", "dradaRio", resources.GetString("StarterExpT.SuperTooltip"), Nothing, CType(resources.GetObject("StarterExpT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        StarterExpT.TabIndex = 384
        StarterExpT.WatermarkColor = System.Drawing.Color.DarkGray
        StarterExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StarterExpT.WatermarkText = "Starter"
        '
        'StarterExpOp1
        '
        StarterExpOp1.Text = "DOL"
        '
        'StarterExpOp2
        '
        StarterExpOp2.Text = "STAR-DELTA"
        '
        'StarterExpOp3
        '
        StarterExpOp3.Text = "RESISTANCE"
        '
        'StarterExpOp4
        '
        StarterExpOp4.Text = "SOFT STARTER"
        '
        'StarterExpOp5
        '
        StarterExpOp5.Text = "VFD"
        '
        'RatingExpT
        '
        RatingExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        RatingExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        RatingExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        RatingExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        RatingExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        RatingExpT.DisplayFormat = "#####0.##"
        RatingExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        RatingExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RatingExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(RatingExpT, True)
        RatingExpT.Increment = 0.001R
        RatingExpT.Location = New System.Drawing.Point(90, 50)
        RatingExpT.MaxValue = 100000.0R
        RatingExpT.MinValue = 0.001R
        RatingExpT.Name = "RatingExpT"
        RatingExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(RatingExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Rating", "dradaRio", "Range 1 To 100000", Nothing, CType(resources.GetObject("RatingExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        RatingExpT.TabIndex = 378
        RatingExpT.Value = 100.0R
        RatingExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RatingExpT.WatermarkText = "Rating"
        '
        'LoadNameExpT
        '
        LoadNameExpT.Border.Class = "TextBoxBorder"
        LoadNameExpT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LoadNameExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        LoadNameExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadNameExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(LoadNameExpT, True)
        LoadNameExpT.Location = New System.Drawing.Point(90, 10)
        LoadNameExpT.Name = "LoadNameExpT"
        LoadNameExpT.PreventEnterBeep = True
        LoadNameExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(LoadNameExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Name", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadNameExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        LoadNameExpT.TabIndex = 374
        LoadNameExpT.Text = "LOAD1"
        LoadNameExpT.WatermarkColor = System.Drawing.Color.DarkGray
        LoadNameExpT.WatermarkText = "Load Name"
        '
        'UnitExpT
        '
        UnitExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        UnitExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        UnitExpT.DisplayMember = "Text"
        UnitExpT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        UnitExpT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        UnitExpT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        UnitExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnitExpT.ForeColor = System.Drawing.Color.Blue
        UnitExpT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(UnitExpT, True)
        UnitExpT.ItemHeight = 17
        UnitExpT.Items.AddRange(New Object() {UnitExpO1, UnitExpO2, UnitExpO3, UnitExpO4})
        UnitExpT.Location = New System.Drawing.Point(260, 50)
        UnitExpT.Name = "UnitExpT"
        UnitExpT.Size = New System.Drawing.Size(80, 23)
        UnitExpT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        eDSuperTooltip.SetSuperTooltip(UnitExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Unit", "dradaRio", "Message", Nothing, CType(resources.GetObject("UnitExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        UnitExpT.TabIndex = 380
        UnitExpT.WatermarkColor = System.Drawing.Color.DarkGray
        UnitExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnitExpT.WatermarkText = "Unit"
        '
        'UnitExpO1
        '
        UnitExpO1.Text = "KW"
        '
        'UnitExpO2
        '
        UnitExpO2.Text = "HP"
        '
        'UnitExpO3
        '
        UnitExpO3.Text = "KVA"
        '
        'UnitExpO4
        '
        UnitExpO4.Text = "AMP"
        '
        'EngineAmbientTempDFMT
        '
        EngineAmbientTempDFMT.BackgroundStyle.Class = "DateTimeInputBackground"
        EngineAmbientTempDFMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        EngineAmbientTempDFMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        EngineAmbientTempDFMT.Cursor = System.Windows.Forms.Cursors.IBeam
        EngineAmbientTempDFMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EngineAmbientTempDFMT.DisabledForeColor = System.Drawing.Color.Blue
        EngineAmbientTempDFMT.DisplayFormat = "0.##"
        EngineAmbientTempDFMT.Enabled = False
        EngineAmbientTempDFMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        EngineAmbientTempDFMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineAmbientTempDFMT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(EngineAmbientTempDFMT, True)
        EngineAmbientTempDFMT.Increment = 0.001R
        EngineAmbientTempDFMT.Location = New System.Drawing.Point(210, 10)
        EngineAmbientTempDFMT.MaxValue = 1.0R
        EngineAmbientTempDFMT.MinValue = 0.0R
        EngineAmbientTempDFMT.Name = "EngineAmbientTempDFMT"
        EngineAmbientTempDFMT.Size = New System.Drawing.Size(40, 22)
        eDSuperTooltip.SetSuperTooltip(EngineAmbientTempDFMT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("EngineAmbientTempDFMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        EngineAmbientTempDFMT.TabIndex = 652
        EngineAmbientTempDFMT.Value = 0.9R
        EngineAmbientTempDFMT.WatermarkColor = System.Drawing.Color.DarkGray
        EngineAmbientTempDFMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineAmbientTempDFMT.WatermarkText = "Ambient Temp DF"
        '
        'EngineOverallDFMT
        '
        EngineOverallDFMT.BackgroundStyle.Class = "DateTimeInputBackground"
        EngineOverallDFMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        EngineOverallDFMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        EngineOverallDFMT.Cursor = System.Windows.Forms.Cursors.IBeam
        EngineOverallDFMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EngineOverallDFMT.DisabledForeColor = System.Drawing.Color.Blue
        EngineOverallDFMT.DisplayFormat = "0.##"
        EngineOverallDFMT.Enabled = False
        EngineOverallDFMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        EngineOverallDFMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineOverallDFMT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(EngineOverallDFMT, True)
        EngineOverallDFMT.Increment = 0.001R
        EngineOverallDFMT.Location = New System.Drawing.Point(430, 40)
        EngineOverallDFMT.MaxValue = 1.0R
        EngineOverallDFMT.MinValue = 0.0R
        EngineOverallDFMT.Name = "EngineOverallDFMT"
        EngineOverallDFMT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(EngineOverallDFMT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("EngineOverallDFMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        EngineOverallDFMT.TabIndex = 651
        EngineOverallDFMT.Value = 0.9R
        EngineOverallDFMT.WatermarkColor = System.Drawing.Color.Blue
        EngineOverallDFMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineOverallDFMT.WatermarkText = "Engine DF"
        '
        'EngineAltitudeDFMT
        '
        EngineAltitudeDFMT.BackgroundStyle.Class = "DateTimeInputBackground"
        EngineAltitudeDFMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        EngineAltitudeDFMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        EngineAltitudeDFMT.Cursor = System.Windows.Forms.Cursors.IBeam
        EngineAltitudeDFMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EngineAltitudeDFMT.DisabledForeColor = System.Drawing.Color.Blue
        EngineAltitudeDFMT.DisplayFormat = "0.##"
        EngineAltitudeDFMT.Enabled = False
        EngineAltitudeDFMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        EngineAltitudeDFMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineAltitudeDFMT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(EngineAltitudeDFMT, True)
        EngineAltitudeDFMT.Increment = 0.001R
        EngineAltitudeDFMT.Location = New System.Drawing.Point(510, 10)
        EngineAltitudeDFMT.MaxValue = 1.0R
        EngineAltitudeDFMT.MinValue = 0.0R
        EngineAltitudeDFMT.Name = "EngineAltitudeDFMT"
        EngineAltitudeDFMT.Size = New System.Drawing.Size(40, 22)
        eDSuperTooltip.SetSuperTooltip(EngineAltitudeDFMT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("EngineAltitudeDFMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        EngineAltitudeDFMT.TabIndex = 649
        EngineAltitudeDFMT.Value = 0.9R
        EngineAltitudeDFMT.WatermarkColor = System.Drawing.Color.DarkGray
        EngineAltitudeDFMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineAltitudeDFMT.WatermarkText = "Ambient Temp DF"
        '
        'EngineEnclosureDFMT
        '
        EngineEnclosureDFMT.BackgroundStyle.Class = "DateTimeInputBackground"
        EngineEnclosureDFMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        EngineEnclosureDFMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        EngineEnclosureDFMT.Cursor = System.Windows.Forms.Cursors.IBeam
        EngineEnclosureDFMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EngineEnclosureDFMT.DisabledForeColor = System.Drawing.Color.Blue
        EngineEnclosureDFMT.DisplayFormat = "0.##"
        EngineEnclosureDFMT.Enabled = False
        EngineEnclosureDFMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        EngineEnclosureDFMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineEnclosureDFMT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(EngineEnclosureDFMT, True)
        EngineEnclosureDFMT.Increment = 0.001R
        EngineEnclosureDFMT.Location = New System.Drawing.Point(210, 40)
        EngineEnclosureDFMT.MaxValue = 1.0R
        EngineEnclosureDFMT.MinValue = 0.0R
        EngineEnclosureDFMT.Name = "EngineEnclosureDFMT"
        EngineEnclosureDFMT.Size = New System.Drawing.Size(40, 22)
        eDSuperTooltip.SetSuperTooltip(EngineEnclosureDFMT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("EngineEnclosureDFMT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        EngineEnclosureDFMT.TabIndex = 648
        EngineEnclosureDFMT.Value = 0.9R
        EngineEnclosureDFMT.WatermarkColor = System.Drawing.Color.DarkGray
        EngineEnclosureDFMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EngineEnclosureDFMT.WatermarkText = "Ambient Temp DF"
        '
        'QuantityExpT
        '
        QuantityExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        QuantityExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        QuantityExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        QuantityExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        QuantityExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        QuantityExpT.DisplayFormat = "0#"
        QuantityExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        QuantityExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        QuantityExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(QuantityExpT, True)
        QuantityExpT.Increment = 1.0R
        QuantityExpT.Location = New System.Drawing.Point(480, 10)
        QuantityExpT.MaxValue = 999.0R
        QuantityExpT.MinValue = 0.0R
        QuantityExpT.Name = "QuantityExpT"
        QuantityExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(QuantityExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Current", "dradaRio", "Starting Current Of Motor = x Times F.L. Current Of Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range : 0 To 7.2", Nothing, CType(resources.GetObject("QuantityExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        QuantityExpT.TabIndex = 631
        QuantityExpT.Value = 1.0R
        QuantityExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        QuantityExpT.WatermarkText = "NxFL Amp"
        '
        'LoadFactorExpT
        '
        LoadFactorExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        LoadFactorExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LoadFactorExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        LoadFactorExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        LoadFactorExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        LoadFactorExpT.DisplayFormat = "##0.###"
        LoadFactorExpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        LoadFactorExpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadFactorExpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(LoadFactorExpT, True)
        LoadFactorExpT.Increment = 0.1R
        LoadFactorExpT.Location = New System.Drawing.Point(90, 90)
        LoadFactorExpT.MaxValue = 100.0R
        LoadFactorExpT.MinValue = 0.0R
        LoadFactorExpT.Name = "LoadFactorExpT"
        LoadFactorExpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(LoadFactorExpT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("LoadFactorExpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        LoadFactorExpT.TabIndex = 633
        LoadFactorExpT.Value = 100.0R
        LoadFactorExpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadFactorExpT.WatermarkText = "Run PF"
        '
        'LoadDetailsAndSequenceHG
        '
        LoadDetailsAndSequenceHG.AllowButtonSpecToolTips = True
        LoadDetailsAndSequenceHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {SpreadSheetBS, AddDataBS, InsertDataBS, ChangeBS, DeleteBS})
        LoadDetailsAndSequenceHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        LoadDetailsAndSequenceHG.HeaderVisibleSecondary = False
        LoadDetailsAndSequenceHG.Location = New System.Drawing.Point(10, 270)
        LoadDetailsAndSequenceHG.Name = "LoadDetailsAndSequenceHG"
        '
        'LoadDetailsAndSequenceHG.Panel
        '
        LoadDetailsAndSequenceHG.Panel.Controls.Add(LoadDataGT)
        LoadDetailsAndSequenceHG.Size = New System.Drawing.Size(680, 270)
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.Width = 1
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoadDetailsAndSequenceHG.TabIndex = 3
        LoadDetailsAndSequenceHG.Tag = ""
        LoadDetailsAndSequenceHG.ValuesPrimary.Heading = "Load Details And Sequence (From First To Last Motor Starting)"
        LoadDetailsAndSequenceHG.ValuesPrimary.Image = Nothing
        LoadDetailsAndSequenceHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SpreadSheetBS
        '
        SpreadSheetBS.Image = CType(resources.GetObject("SpreadSheetBS.Image"), System.Drawing.Image)
        SpreadSheetBS.Text = "Spreadsheet"
        SpreadSheetBS.ToolTipBody = "Excel Like Table Entry"
        SpreadSheetBS.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        SpreadSheetBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        SpreadSheetBS.ToolTipTitle = "dradaRio"
        SpreadSheetBS.UniqueName = "CF2EEB2114264B7DBDAD264BC2A706AB"
        '
        'AddDataBS
        '
        AddDataBS.Image = CType(resources.GetObject("AddDataBS.Image"), System.Drawing.Image)
        AddDataBS.Text = "Add"
        AddDataBS.ToolTipBody = "Add Load Details"
        AddDataBS.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        AddDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        AddDataBS.ToolTipTitle = "dradaRio"
        AddDataBS.UniqueName = "02FEB238965E4AFBD1AA0C7659AFA162"
        '
        'InsertDataBS
        '
        InsertDataBS.Image = CType(resources.GetObject("InsertDataBS.Image"), System.Drawing.Image)
        InsertDataBS.Text = "Insert"
        InsertDataBS.ToolTipBody = "Insert Load Details"
        InsertDataBS.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        InsertDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        InsertDataBS.ToolTipTitle = "dradaRio"
        InsertDataBS.UniqueName = "B348E389F2D84F07B5A0D2DD5DA5D588"
        '
        'ChangeBS
        '
        ChangeBS.Image = CType(resources.GetObject("ChangeBS.Image"), System.Drawing.Image)
        ChangeBS.Text = "Change"
        ChangeBS.ToolTipBody = "Change Load Details"
        ChangeBS.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        ChangeBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        ChangeBS.ToolTipTitle = "dradaRio"
        ChangeBS.UniqueName = "3DCB6F0EB3C74A7ACD8B632F75C4FF72"
        '
        'DeleteBS
        '
        DeleteBS.Image = CType(resources.GetObject("DeleteBS.Image"), System.Drawing.Image)
        DeleteBS.Text = "Delete"
        DeleteBS.ToolTipBody = "Delete Load Details"
        DeleteBS.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        DeleteBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        DeleteBS.ToolTipTitle = "dradaRio"
        DeleteBS.UniqueName = "DA2C9AC1B12344A5E6BCB231AB84EA19"
        '
        'InputsG
        '
        InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        InputsG.HeaderVisibleSecondary = False
        InputsG.Location = New System.Drawing.Point(10, 10)
        InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        InputsG.Panel.Controls.Add(KryptonLabel24)
        InputsG.Panel.Controls.Add(KryptonLabel7)
        InputsG.Panel.Controls.Add(KryptonLabel5)
        InputsG.Panel.Controls.Add(KryptonLabel4)
        InputsG.Panel.Controls.Add(KryptonLabel3)
        InputsG.Panel.Controls.Add(KryptonLabel2)
        InputsG.Panel.Controls.Add(FanHPT)
        InputsG.Panel.Controls.Add(DutyT)
        InputsG.Panel.Controls.Add(Label12)
        InputsG.Panel.Controls.Add(Label1)
        InputsG.Panel.Controls.Add(Label5)
        InputsG.Panel.Controls.Add(Label10)
        InputsG.Panel.Controls.Add(PhaseT)
        InputsG.Panel.Controls.Add(FrequencyT)
        InputsG.Panel.Controls.Add(Label11)
        InputsG.Panel.Controls.Add(CouplingEffT)
        InputsG.Panel.Controls.Add(OperatingVoltageT)
        InputsG.Panel.Controls.Add(Label9)
        InputsG.Panel.Controls.Add(FuelT)
        InputsG.Panel.Controls.Add(Label6)
        InputsG.Panel.Controls.Add(SpeedT)
        InputsG.Panel.Controls.Add(Label32)
        InputsG.Panel.Controls.Add(Label7)
        InputsG.Panel.Controls.Add(Label2)
        InputsG.Panel.Controls.Add(HumidityT)
        InputsG.Panel.Controls.Add(InsulationT)
        InputsG.Size = New System.Drawing.Size(680, 150)
        InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InputsG.TabIndex = 1
        InputsG.Tag = ""
        InputsG.ValuesPrimary.Heading = "DG Set Configuration"
        InputsG.ValuesPrimary.Image = Nothing
        InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel24
        '
        KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel24.ForeColor = System.Drawing.Color.Black
        KryptonLabel24.Location = New System.Drawing.Point(200, 40)
        KryptonLabel24.Name = "KryptonLabel24"
        KryptonLabel24.Size = New System.Drawing.Size(32, 18)
        KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel24.TabIndex = 635
        KryptonLabel24.Values.Text = "Volt"
        '
        'KryptonLabel7
        '
        KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel7.ForeColor = System.Drawing.Color.Black
        KryptonLabel7.Location = New System.Drawing.Point(400, 100)
        KryptonLabel7.Name = "KryptonLabel7"
        KryptonLabel7.Size = New System.Drawing.Size(26, 18)
        KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel7.TabIndex = 634
        KryptonLabel7.Values.Text = "HP"
        '
        'KryptonLabel5
        '
        KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel5.ForeColor = System.Drawing.Color.Black
        KryptonLabel5.Location = New System.Drawing.Point(200, 70)
        KryptonLabel5.Name = "KryptonLabel5"
        KryptonLabel5.Size = New System.Drawing.Size(23, 18)
        KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel5.TabIndex = 632
        KryptonLabel5.Values.Text = "%"
        '
        'KryptonLabel4
        '
        KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel4.ForeColor = System.Drawing.Color.Black
        KryptonLabel4.Location = New System.Drawing.Point(610, 70)
        KryptonLabel4.Name = "KryptonLabel4"
        KryptonLabel4.Size = New System.Drawing.Size(25, 18)
        KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel4.TabIndex = 631
        KryptonLabel4.Values.Text = "Rh"
        '
        'KryptonLabel3
        '
        KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel3.ForeColor = System.Drawing.Color.Black
        KryptonLabel3.Location = New System.Drawing.Point(610, 40)
        KryptonLabel3.Name = "KryptonLabel3"
        KryptonLabel3.Size = New System.Drawing.Size(24, 18)
        KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel3.TabIndex = 630
        KryptonLabel3.Values.Text = "Hz"
        '
        'KryptonLabel2
        '
        KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel2.ForeColor = System.Drawing.Color.Black
        KryptonLabel2.Location = New System.Drawing.Point(610, 10)
        KryptonLabel2.Name = "KryptonLabel2"
        KryptonLabel2.Size = New System.Drawing.Size(35, 18)
        KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel2.TabIndex = 629
        KryptonLabel2.Values.Text = "RPM"
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Maroon
        Label1.Location = New System.Drawing.Point(200, 100)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(113, 18)
        Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.TabIndex = 382
        Label1.Values.Text = "Cooling Fan Rating"
        '
        'KryptonLabel6
        '
        KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel6.ForeColor = System.Drawing.Color.Black
        KryptonLabel6.Location = New System.Drawing.Point(650, 10)
        KryptonLabel6.Name = "KryptonLabel6"
        KryptonLabel6.Size = New System.Drawing.Size(29, 18)
        KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel6.TabIndex = 633
        KryptonLabel6.Values.Text = "Mtr"
        '
        'Label25
        '
        Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
