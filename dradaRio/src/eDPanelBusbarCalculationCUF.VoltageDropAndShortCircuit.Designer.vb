Partial Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ACResistanceTT
        '
        ACResistanceTT.DisplayFormat = "#######0.######"
        ACResistanceTT.Enabled = False
        ACResistanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        ACResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACResistanceTT.ForeColor = System.Drawing.Color.Blue
        ACResistanceTT.Increment = 0.001R
        ACResistanceTT.Location = New System.Drawing.Point(130, 10)
        ACResistanceTT.Name = "ACResistanceTT"
        ACResistanceTT.Size = New System.Drawing.Size(80, 22)
        ACResistanceTT.TabIndex = 373
        ACResistanceTT.Value = 10
        ACResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        ACResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACResistanceTT.WatermarkText = "Busbar Length"
        '
        'RBPhReceivingTT
        '
        RBPhReceivingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        RBPhReceivingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        RBPhReceivingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        RBPhReceivingTT.Cursor = System.Windows.Forms.Cursors.IBeam
        RBPhReceivingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        RBPhReceivingTT.DisabledForeColor = System.Drawing.Color.Blue
        RBPhReceivingTT.DisplayFormat = "#######0.##"
        RBPhReceivingTT.Enabled = False
        RBPhReceivingTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        RBPhReceivingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RBPhReceivingTT.ForeColor = System.Drawing.Color.Blue
        RBPhReceivingTT.Increment = 0.001R
        RBPhReceivingTT.Location = New System.Drawing.Point(130, 70)
        RBPhReceivingTT.Name = "RBPhReceivingTT"
        RBPhReceivingTT.Size = New System.Drawing.Size(80, 22)
        RBPhReceivingTT.TabIndex = 454
        RBPhReceivingTT.Value = 10
        RBPhReceivingTT.WatermarkColor = System.Drawing.Color.DarkGray
        RBPhReceivingTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RBPhReceivingTT.WatermarkText = "Busbar Length"
        '
        'ImpedanceTT
        '
        ImpedanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        ImpedanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ImpedanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        ImpedanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        ImpedanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ImpedanceTT.DisabledForeColor = System.Drawing.Color.Blue
        ImpedanceTT.DisplayFormat = "#######0.######"
        ImpedanceTT.Enabled = False
        ImpedanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        ImpedanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImpedanceTT.ForeColor = System.Drawing.Color.Blue
        ImpedanceTT.Increment = 0.001R
        ImpedanceTT.Location = New System.Drawing.Point(130, 40)
        ImpedanceTT.Name = "ImpedanceTT"
        ImpedanceTT.Size = New System.Drawing.Size(80, 22)
        ImpedanceTT.TabIndex = 448
        ImpedanceTT.Value = 10
        ImpedanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        ImpedanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImpedanceTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel53
        '
        KryptonLabel53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel53.ForeColor = System.Drawing.Color.Black
        KryptonLabel53.Location = New System.Drawing.Point(720, 70)
        KryptonLabel53.Name = "KryptonLabel53"
        KryptonLabel53.Size = New System.Drawing.Size(18, 18)
        KryptonLabel53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel53.TabIndex = 471
        KryptonLabel53.Values.Text = "V"
        '
        'KryptonLabel52
        '
        KryptonLabel52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel52.ForeColor = System.Drawing.Color.Black
        KryptonLabel52.Location = New System.Drawing.Point(440, 40)
        KryptonLabel52.Name = "KryptonLabel52"
        KryptonLabel52.Size = New System.Drawing.Size(18, 18)
        KryptonLabel52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel52.TabIndex = 470
        KryptonLabel52.Values.Text = "V"
        '
        'KryptonLabel48
        '
        KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel48.ForeColor = System.Drawing.Color.Black
        KryptonLabel48.Location = New System.Drawing.Point(780, 70)
        KryptonLabel48.Name = "KryptonLabel48"
        KryptonLabel48.Size = New System.Drawing.Size(23, 18)
        KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel48.TabIndex = 466
        KryptonLabel48.Values.Text = "%"
        '
        'KryptonLabel51
        '
        KryptonLabel51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel51.ForeColor = System.Drawing.Color.Black
        KryptonLabel51.Location = New System.Drawing.Point(220, 70)
        KryptonLabel51.Name = "KryptonLabel51"
        KryptonLabel51.Size = New System.Drawing.Size(18, 18)
        KryptonLabel51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel51.TabIndex = 469
        KryptonLabel51.Values.Text = "V"
        '
        'KryptonLabel50
        '
        KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel50.ForeColor = System.Drawing.Color.Black
        KryptonLabel50.Location = New System.Drawing.Point(440, 70)
        KryptonLabel50.Name = "KryptonLabel50"
        KryptonLabel50.Size = New System.Drawing.Size(18, 18)
        KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel50.TabIndex = 468
        KryptonLabel50.Values.Text = "V"
        '
        'KryptonLabel49
        '
        KryptonLabel49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel49.ForeColor = System.Drawing.Color.Black
        KryptonLabel49.Location = New System.Drawing.Point(720, 40)
        KryptonLabel49.Name = "KryptonLabel49"
        KryptonLabel49.Size = New System.Drawing.Size(18, 18)
        KryptonLabel49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel49.TabIndex = 467
        KryptonLabel49.Values.Text = "V"
        '
        'KryptonLabel47
        '
        KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel47.ForeColor = System.Drawing.Color.Black
        KryptonLabel47.Location = New System.Drawing.Point(500, 40)
        KryptonLabel47.Name = "KryptonLabel47"
        KryptonLabel47.Size = New System.Drawing.Size(23, 18)
        KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel47.TabIndex = 465
        KryptonLabel47.Values.Text = "%"
        '
        'VoltageDropDPTT
        '
        VoltageDropDPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        VoltageDropDPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        VoltageDropDPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        VoltageDropDPTT.Cursor = System.Windows.Forms.Cursors.IBeam
        VoltageDropDPTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VoltageDropDPTT.DisabledForeColor = System.Drawing.Color.Blue
        VoltageDropDPTT.DisplayFormat = "#######0.##"
        VoltageDropDPTT.Enabled = False
        VoltageDropDPTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        VoltageDropDPTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageDropDPTT.ForeColor = System.Drawing.Color.Blue
        VoltageDropDPTT.Increment = 0.001R
        VoltageDropDPTT.Location = New System.Drawing.Point(460, 40)
        VoltageDropDPTT.Name = "VoltageDropDPTT"
        VoltageDropDPTT.Size = New System.Drawing.Size(40, 22)
        VoltageDropDPTT.TabIndex = 460
        VoltageDropDPTT.Value = 10
        VoltageDropDPTT.WatermarkColor = System.Drawing.Color.DarkGray
        VoltageDropDPTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageDropDPTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel46
        '
        KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel46.ForeColor = System.Drawing.Color.Black
        KryptonLabel46.Location = New System.Drawing.Point(440, 10)
        KryptonLabel46.Name = "KryptonLabel46"
        KryptonLabel46.Size = New System.Drawing.Size(47, 33)
        KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel46.TabIndex = 464
        KryptonLabel46.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'KryptonLabel45
        '
        KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel45.ForeColor = System.Drawing.Color.Black
        KryptonLabel45.Location = New System.Drawing.Point(720, 10)
        KryptonLabel45.Name = "KryptonLabel45"
        KryptonLabel45.Size = New System.Drawing.Size(47, 33)
        KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel45.TabIndex = 463
        KryptonLabel45.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'KryptonLabel41
        '
        KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel41.ForeColor = System.Drawing.Color.Black
        KryptonLabel41.Location = New System.Drawing.Point(210, 10)
        KryptonLabel41.Name = "KryptonLabel41"
        KryptonLabel41.Size = New System.Drawing.Size(47, 33)
        KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel41.TabIndex = 461
        KryptonLabel41.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'VoltImbalancePTT
        '
        VoltImbalancePTT.BackgroundStyle.Class = "DateTimeInputBackground"
        VoltImbalancePTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        VoltImbalancePTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        VoltImbalancePTT.Cursor = System.Windows.Forms.Cursors.IBeam
        VoltImbalancePTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VoltImbalancePTT.DisabledForeColor = System.Drawing.Color.Blue
        VoltImbalancePTT.DisplayFormat = "#######0.##"
        VoltImbalancePTT.Enabled = False
        VoltImbalancePTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        VoltImbalancePTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltImbalancePTT.ForeColor = System.Drawing.Color.Blue
        VoltImbalancePTT.Increment = 0.001R
        VoltImbalancePTT.Location = New System.Drawing.Point(740, 70)
        VoltImbalancePTT.Name = "VoltImbalancePTT"
        VoltImbalancePTT.Size = New System.Drawing.Size(40, 22)
        VoltImbalancePTT.TabIndex = 459
        VoltImbalancePTT.Value = 10
        VoltImbalancePTT.WatermarkColor = System.Drawing.Color.DarkGray
        VoltImbalancePTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltImbalancePTT.WatermarkText = "Busbar Length"
        '
        'VoltImbalanceTT
        '
        VoltImbalanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        VoltImbalanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        VoltImbalanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        VoltImbalanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        VoltImbalanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VoltImbalanceTT.DisabledForeColor = System.Drawing.Color.Blue
        VoltImbalanceTT.DisplayFormat = "#######0.##"
        VoltImbalanceTT.Enabled = False
        VoltImbalanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        VoltImbalanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltImbalanceTT.ForeColor = System.Drawing.Color.Blue
        VoltImbalanceTT.Increment = 0.001R
        VoltImbalanceTT.Location = New System.Drawing.Point(640, 70)
        VoltImbalanceTT.Name = "VoltImbalanceTT"
        VoltImbalanceTT.Size = New System.Drawing.Size(80, 22)
        VoltImbalanceTT.TabIndex = 458
        VoltImbalanceTT.Value = 10
        VoltImbalanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        VoltImbalanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltImbalanceTT.WatermarkText = "Busbar Length"
        '
        'Label61
        '
        Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.Maroon
        Label61.Location = New System.Drawing.Point(10, 10)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(87, 18)
        Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.TabIndex = 372
        Label61.Values.Text = "AC Resistance"
        '
        'Label65
        '
        Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.Color.Maroon
        Label65.Location = New System.Drawing.Point(520, 70)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(96, 18)
        Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.TabIndex = 457
        Label65.Values.Text = "Volt. Imbalance"
        '
        'Label62
        '
        Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.Maroon
        Label62.Location = New System.Drawing.Point(520, 10)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(71, 18)
        Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.TabIndex = 380
        Label62.Values.Text = "Inductance"
        '
        'YPhReceivingTT
        '
        YPhReceivingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        YPhReceivingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        YPhReceivingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        YPhReceivingTT.Cursor = System.Windows.Forms.Cursors.IBeam
        YPhReceivingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        YPhReceivingTT.DisabledForeColor = System.Drawing.Color.Blue
        YPhReceivingTT.DisplayFormat = "#######0.##"
        YPhReceivingTT.Enabled = False
        YPhReceivingTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        YPhReceivingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YPhReceivingTT.ForeColor = System.Drawing.Color.Blue
        YPhReceivingTT.Increment = 0.001R
        YPhReceivingTT.Location = New System.Drawing.Point(360, 70)
        YPhReceivingTT.Name = "YPhReceivingTT"
        YPhReceivingTT.Size = New System.Drawing.Size(80, 22)
        YPhReceivingTT.TabIndex = 456
        YPhReceivingTT.Value = 10
        YPhReceivingTT.WatermarkColor = System.Drawing.Color.DarkGray
        YPhReceivingTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YPhReceivingTT.WatermarkText = "Busbar Length"
        '
        'Label66
        '
        Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.ForeColor = System.Drawing.Color.Maroon
        Label66.Location = New System.Drawing.Point(260, 70)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(91, 33)
        Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.TabIndex = 455
        Label66.Values.Text = "Y Ph Receiving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Voltage"
        '
        'Label55
        '
        Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.Maroon
        Label55.Location = New System.Drawing.Point(260, 10)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(88, 18)
        Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.TabIndex = 374
        Label55.Values.Text = "DC Resistance"
        '
        'DCResistanceTT
        '
        DCResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        DCResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DCResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        DCResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        DCResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DCResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        DCResistanceTT.DisplayFormat = "#######0.######"
        DCResistanceTT.Enabled = False
        DCResistanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        DCResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DCResistanceTT.ForeColor = System.Drawing.Color.Blue
        DCResistanceTT.Increment = 0.001R
        DCResistanceTT.Location = New System.Drawing.Point(360, 10)
        DCResistanceTT.Name = "DCResistanceTT"
        DCResistanceTT.Size = New System.Drawing.Size(80, 22)
        DCResistanceTT.TabIndex = 375
        DCResistanceTT.Value = 10
        DCResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        DCResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DCResistanceTT.WatermarkText = "Busbar Length"
        '
        'Label67
        '
        Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.ForeColor = System.Drawing.Color.Maroon
        Label67.Location = New System.Drawing.Point(10, 70)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(99, 33)
        Label67.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label67.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.TabIndex = 453
        Label67.Values.Text = "RB Ph Receiving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Voltage"
        '
        'YPhVoltDropTT
        '
        YPhVoltDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        YPhVoltDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        YPhVoltDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        YPhVoltDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        YPhVoltDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        YPhVoltDropTT.DisabledForeColor = System.Drawing.Color.Blue
        YPhVoltDropTT.DisplayFormat = "#######0.######"
        YPhVoltDropTT.Enabled = False
        YPhVoltDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        YPhVoltDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YPhVoltDropTT.ForeColor = System.Drawing.Color.Blue
        YPhVoltDropTT.Increment = 0.001R
        YPhVoltDropTT.Location = New System.Drawing.Point(640, 40)
        YPhVoltDropTT.Name = "YPhVoltDropTT"
        YPhVoltDropTT.Size = New System.Drawing.Size(80, 22)
        YPhVoltDropTT.TabIndex = 452
        YPhVoltDropTT.Value = 10
        YPhVoltDropTT.WatermarkColor = System.Drawing.Color.DarkGray
        YPhVoltDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YPhVoltDropTT.WatermarkText = "Busbar Length"
        '
        'Label64
        '
        Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.Maroon
        Label64.Location = New System.Drawing.Point(520, 40)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(94, 18)
        Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.TabIndex = 451
        Label64.Values.Text = "Y Ph Volt. Drop"
        '
        'InductanceTT
        '
        InductanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        InductanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        InductanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        InductanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        InductanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        InductanceTT.DisabledForeColor = System.Drawing.Color.Blue
        InductanceTT.DisplayFormat = "#######0.######"
        InductanceTT.Enabled = False
        InductanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        InductanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InductanceTT.ForeColor = System.Drawing.Color.Blue
        InductanceTT.Increment = 0.001R
        InductanceTT.Location = New System.Drawing.Point(640, 10)
        InductanceTT.Name = "InductanceTT"
        InductanceTT.Size = New System.Drawing.Size(80, 22)
        InductanceTT.TabIndex = 446
        InductanceTT.Value = 10
        InductanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        InductanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InductanceTT.WatermarkText = "Busbar Length"
        '
        'VoltageDropTT
        '
        VoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        VoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        VoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        VoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        VoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        VoltageDropTT.DisplayFormat = "#######0.##"
        VoltageDropTT.Enabled = False
        VoltageDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        VoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageDropTT.ForeColor = System.Drawing.Color.Blue
        VoltageDropTT.Increment = 0.001R
        VoltageDropTT.Location = New System.Drawing.Point(360, 40)
        VoltageDropTT.Name = "VoltageDropTT"
        VoltageDropTT.Size = New System.Drawing.Size(80, 22)
        VoltageDropTT.TabIndex = 450
        VoltageDropTT.Value = 10
        VoltageDropTT.WatermarkColor = System.Drawing.Color.DarkGray
        VoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VoltageDropTT.WatermarkText = "Busbar Length"
        '
        'Label51
        '
        Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.Color.Maroon
        Label51.Location = New System.Drawing.Point(10, 40)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(71, 18)
        Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.TabIndex = 447
        Label51.Values.Text = "Impedance"
        '
        'Label63
        '
        Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Maroon
        Label63.Location = New System.Drawing.Point(260, 40)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(82, 18)
        Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.TabIndex = 449
        Label63.Values.Text = "Voltage Drop"
        '
        'ShorCircuitSuitabilityG
        '
        ShorCircuitSuitabilityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        ShorCircuitSuitabilityG.HeaderVisibleSecondary = False
        ShorCircuitSuitabilityG.Location = New System.Drawing.Point(10, 220)
        ShorCircuitSuitabilityG.Name = "ShorCircuitSuitabilityG"
        '
        'ShorCircuitSuitabilityG.Panel
        '
        ShorCircuitSuitabilityG.Panel.Controls.Add(SCCT)
        ShorCircuitSuitabilityG.Panel.Controls.Add(FinalTempRiseTT)
        ShorCircuitSuitabilityG.Panel.Controls.Add(ElectrodynamicForceTT)
        ShorCircuitSuitabilityG.Panel.Controls.Add(KryptonLabel42)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label58)
        ShorCircuitSuitabilityG.Panel.Controls.Add(KryptonLabel40)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label59)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label54)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label60)
        ShorCircuitSuitabilityG.Panel.Controls.Add(BBSectionForceTT)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label56)
        ShorCircuitSuitabilityG.Panel.Controls.Add(Label57)
        ShorCircuitSuitabilityG.Panel.Controls.Add(BendingStressTT)
        ShorCircuitSuitabilityG.Size = New System.Drawing.Size(810, 95)
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.Rounding = 0
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.Width = 1
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShorCircuitSuitabilityG.TabIndex = 587
        ShorCircuitSuitabilityG.Tag = ""
        ShorCircuitSuitabilityG.ValuesPrimary.Heading = "Short Circuit Suitability"
        ShorCircuitSuitabilityG.ValuesPrimary.Image = Nothing
        ShorCircuitSuitabilityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SCCT
        '
        SCCT.BackgroundStyle.Class = "DateTimeInputBackground"
        SCCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        SCCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        SCCT.Cursor = System.Windows.Forms.Cursors.IBeam
        SCCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        SCCT.DisabledForeColor = System.Drawing.Color.Blue
        SCCT.Enabled = False
        SCCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        SCCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SCCT.ForeColor = System.Drawing.Color.Blue
        SCCT.Increment = 0.001R
        SCCT.Location = New System.Drawing.Point(250, 40)
        SCCT.Name = "SCCT"
        SCCT.Size = New System.Drawing.Size(550, 23)
        SCCT.TabIndex = 464
        SCCT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Center
        SCCT.WatermarkColor = System.Drawing.Color.Red
        SCCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SCCT.WatermarkText = "CT"
        '
        'FinalTempRiseTT
        '
        FinalTempRiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        FinalTempRiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        FinalTempRiseTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        FinalTempRiseTT.Cursor = System.Windows.Forms.Cursors.IBeam
        FinalTempRiseTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        FinalTempRiseTT.DisabledForeColor = System.Drawing.Color.Blue
        FinalTempRiseTT.DisplayFormat = "#######0.##"
        FinalTempRiseTT.Enabled = False
        FinalTempRiseTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        FinalTempRiseTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FinalTempRiseTT.ForeColor = System.Drawing.Color.Blue
        FinalTempRiseTT.Increment = 0.001R
        FinalTempRiseTT.Location = New System.Drawing.Point(130, 40)
        FinalTempRiseTT.Name = "FinalTempRiseTT"
        FinalTempRiseTT.Size = New System.Drawing.Size(80, 22)
        FinalTempRiseTT.TabIndex = 448
        FinalTempRiseTT.Value = 10
        FinalTempRiseTT.WatermarkColor = System.Drawing.Color.DarkGray
        FinalTempRiseTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FinalTempRiseTT.WatermarkText = "Busbar Length"
        '
        'ElectrodynamicForceTT
        '
        ElectrodynamicForceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        ElectrodynamicForceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        ElectrodynamicForceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        ElectrodynamicForceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        ElectrodynamicForceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ElectrodynamicForceTT.DisabledForeColor = System.Drawing.Color.Blue
        ElectrodynamicForceTT.DisplayFormat = "#######0.###"
        ElectrodynamicForceTT.Enabled = False
        ElectrodynamicForceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        ElectrodynamicForceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ElectrodynamicForceTT.ForeColor = System.Drawing.Color.Blue
        ElectrodynamicForceTT.Increment = 0.001R
        ElectrodynamicForceTT.Location = New System.Drawing.Point(130, 10)
        ElectrodynamicForceTT.Name = "ElectrodynamicForceTT"
        ElectrodynamicForceTT.Size = New System.Drawing.Size(80, 22)
        ElectrodynamicForceTT.TabIndex = 373
        ElectrodynamicForceTT.Value = 10
        ElectrodynamicForceTT.WatermarkColor = System.Drawing.Color.DarkGray
        ElectrodynamicForceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ElectrodynamicForceTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel42
        '
        KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel42.ForeColor = System.Drawing.Color.Black
        KryptonLabel42.Location = New System.Drawing.Point(220, 40)
        KryptonLabel42.Name = "KryptonLabel42"
        KryptonLabel42.Size = New System.Drawing.Size(24, 18)
        KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel42.TabIndex = 462
        KryptonLabel42.Values.Text = "°C"
        '
        'Label58
        '
        Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.Maroon
        Label58.Location = New System.Drawing.Point(260, 10)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(91, 18)
        Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.TabIndex = 374
        Label58.Values.Text = "Bending Stress"
        '
        'KryptonLabel40
        '
        KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel40.ForeColor = System.Drawing.Color.Black
        KryptonLabel40.Location = New System.Drawing.Point(210, 10)
        KryptonLabel40.Name = "KryptonLabel40"
        KryptonLabel40.Size = New System.Drawing.Size(45, 18)
        KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonLabel40.TabIndex = 454
        KryptonLabel40.Values.Text = "N/Mtr."
        '
        'Label59
        '
        Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.Maroon
        Label59.Location = New System.Drawing.Point(10, 10)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(93, 33)
    End Sub

End Class
