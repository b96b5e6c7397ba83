Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltageDropDPTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel46)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel45)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel41)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltImbalancePTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltImbalanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label61)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label65)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label62)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.YPhReceivingTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label66)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label55)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.DCResistanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label67)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.YPhVoltDropTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label64)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.InductanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltageDropTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label51)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label63)
        Me.VoltageDropCalculationsG.Size = New System.Drawing.Size(810, 165)
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropCalculationsG.TabIndex = 588
        Me.VoltageDropCalculationsG.Tag = ""
        Me.VoltageDropCalculationsG.ValuesPrimary.Heading = "Voltage Drop Calculations"
        Me.VoltageDropCalculationsG.ValuesPrimary.Image = Nothing
        Me.VoltageDropCalculationsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel44.Location = New System.Drawing.Point(210, 40)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(47, 33)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 462
        Me.KryptonLabel44.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'VDCT
        '
        Me.VDCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VDCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VDCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VDCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VDCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VDCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VDCT.Enabled = False
        Me.VDCT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VDCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VDCT.ForeColor = System.Drawing.Color.Blue
        Me.VDCT.Increment = 0.001R
        Me.VDCT.Location = New System.Drawing.Point(250, 110)
        Me.VDCT.Name = "VDCT"
        Me.VDCT.Size = New System.Drawing.Size(550, 23)
        Me.VDCT.TabIndex = 472
        Me.VDCT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.VDCT.WatermarkColor = System.Drawing.Color.Red
        Me.VDCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VDCT.WatermarkText = "CT"
        '
        'ACResistanceTT
        '
        Me.ACResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ACResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ACResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACResistanceTT.DisplayFormat = "#####0.###"
        Me.ACResistanceTT.Enabled = False
        Me.ACResistanceTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ACResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.ACResistanceTT.Increment = 0.001R
        Me.ACResistanceTT.Location = New System.Drawing.Point(130, 10)
        Me.ACResistanceTT.Name = "ACResistanceTT"
        Me.ACResistanceTT.Size = New System.Drawing.Size(80, 23)
        Me.ACResistanceTT.TabIndex = 373
        Me.ACResistanceTT.Value = 10.0R
        Me.ACResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACResistanceTT.WatermarkText = "Busbar Length"
        '
        'RBPhReceivingTT
        '
        Me.RBPhReceivingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RBPhReceivingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RBPhReceivingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RBPhReceivingTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RBPhReceivingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RBPhReceivingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RBPhReceivingTT.DisplayFormat = "#####0.###"
        Me.RBPhReceivingTT.Enabled = False
        Me.RBPhReceivingTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.RBPhReceivingTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBPhReceivingTT.ForeColor = System.Drawing.Color.Blue
        Me.RBPhReceivingTT.Increment = 0.001R
        Me.RBPhReceivingTT.Location = New System.Drawing.Point(130, 70)
        Me.RBPhReceivingTT.Name = "RBPhReceivingTT"
        Me.RBPhReceivingTT.Size = New System.Drawing.Size(80, 23)
        Me.RBPhReceivingTT.TabIndex = 454
        Me.RBPhReceivingTT.Value = 10.0R
        Me.RBPhReceivingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RBPhReceivingTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBPhReceivingTT.WatermarkText = "Busbar Length"
        '
        'ImpedanceTT
        '
        Me.ImpedanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ImpedanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ImpedanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ImpedanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ImpedanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ImpedanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ImpedanceTT.DisplayFormat = "#####0.###"
        Me.ImpedanceTT.Enabled = False
        Me.ImpedanceTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ImpedanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceTT.ForeColor = System.Drawing.Color.Blue
        Me.ImpedanceTT.Increment = 0.001R
        Me.ImpedanceTT.Location = New System.Drawing.Point(130, 40)
        Me.ImpedanceTT.Name = "ImpedanceTT"
        Me.ImpedanceTT.Size = New System.Drawing.Size(80, 23)
        Me.ImpedanceTT.TabIndex = 448
        Me.ImpedanceTT.Value = 10.0R
        Me.ImpedanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ImpedanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel53.Location = New System.Drawing.Point(720, 70)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(18, 18)
        Me.KryptonLabel53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.TabIndex = 471
        Me.KryptonLabel53.Values.Text = "V"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel52.Location = New System.Drawing.Point(440, 40)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(18, 18)
        Me.KryptonLabel52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 470
        Me.KryptonLabel52.Values.Text = "V"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(790, 70)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 466
        Me.KryptonLabel48.Values.Text = "%"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel51.Location = New System.Drawing.Point(210, 70)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(18, 18)
        Me.KryptonLabel51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 469
        Me.KryptonLabel51.Values.Text = "V"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel50.Location = New System.Drawing.Point(440, 70)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(18, 18)
        Me.KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.TabIndex = 468
        Me.KryptonLabel50.Values.Text = "V"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel49.Location = New System.Drawing.Point(720, 40)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(18, 18)
        Me.KryptonLabel49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.TabIndex = 467
        Me.KryptonLabel49.Values.Text = "V"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel47.Location = New System.Drawing.Point(500, 40)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 465
        Me.KryptonLabel47.Values.Text = "%"
        '
        'VoltageDropDPTT
        '
        Me.VoltageDropDPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageDropDPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageDropDPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageDropDPTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VoltageDropDPTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageDropDPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageDropDPTT.DisplayFormat = "#####0.###"
        Me.VoltageDropDPTT.Enabled = False
        Me.VoltageDropDPTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VoltageDropDPTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropDPTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageDropDPTT.Increment = 0.001R
        Me.VoltageDropDPTT.Location = New System.Drawing.Point(460, 40)
        Me.VoltageDropDPTT.Name = "VoltageDropDPTT"
        Me.VoltageDropDPTT.Size = New System.Drawing.Size(40, 23)
        Me.VoltageDropDPTT.TabIndex = 460
        Me.VoltageDropDPTT.Value = 10.0R
        Me.VoltageDropDPTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageDropDPTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropDPTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel46.Location = New System.Drawing.Point(440, 10)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(47, 33)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.TabIndex = 464
        Me.KryptonLabel46.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel45.Location = New System.Drawing.Point(720, 10)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(47, 33)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.TabIndex = 463
        Me.KryptonLabel45.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel41.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(47, 33)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 461
        Me.KryptonLabel41.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'VoltImbalancePTT
        '
        Me.VoltImbalancePTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltImbalancePTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltImbalancePTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltImbalancePTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VoltImbalancePTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltImbalancePTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltImbalancePTT.DisplayFormat = "#####0.###"
        Me.VoltImbalancePTT.Enabled = False
        Me.VoltImbalancePTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VoltImbalancePTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltImbalancePTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltImbalancePTT.Increment = 0.001R
        Me.VoltImbalancePTT.Location = New System.Drawing.Point(740, 70)
        Me.VoltImbalancePTT.Name = "VoltImbalancePTT"
        Me.VoltImbalancePTT.Size = New System.Drawing.Size(50, 23)
        Me.VoltImbalancePTT.TabIndex = 459
        Me.VoltImbalancePTT.Value = 10.0R
        Me.VoltImbalancePTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltImbalancePTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltImbalancePTT.WatermarkText = "Busbar Length"
        '
        'VoltImbalanceTT
        '
        Me.VoltImbalanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltImbalanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltImbalanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltImbalanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VoltImbalanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltImbalanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltImbalanceTT.DisplayFormat = "#####0.###"
        Me.VoltImbalanceTT.Enabled = False
        Me.VoltImbalanceTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VoltImbalanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltImbalanceTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltImbalanceTT.Increment = 0.001R
        Me.VoltImbalanceTT.Location = New System.Drawing.Point(640, 70)
        Me.VoltImbalanceTT.Name = "VoltImbalanceTT"
        Me.VoltImbalanceTT.Size = New System.Drawing.Size(80, 23)
        Me.VoltImbalanceTT.TabIndex = 458
        Me.VoltImbalanceTT.Value = 10.0R
        Me.VoltImbalanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltImbalanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltImbalanceTT.WatermarkText = "Busbar Length"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(10, 10)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(87, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 372
        Me.Label61.Values.Text = "AC Resistance"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Maroon
        Me.Label65.Location = New System.Drawing.Point(520, 70)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(96, 18)
        Me.Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.TabIndex = 457
        Me.Label65.Values.Text = "Volt. Imbalance"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(520, 10)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(71, 18)
        Me.Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.TabIndex = 380
        Me.Label62.Values.Text = "Inductance"
        '
        'YPhReceivingTT
        '
        Me.YPhReceivingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.YPhReceivingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YPhReceivingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.YPhReceivingTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YPhReceivingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YPhReceivingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.YPhReceivingTT.DisplayFormat = "#####0.###"
        Me.YPhReceivingTT.Enabled = False
        Me.YPhReceivingTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.YPhReceivingTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhReceivingTT.ForeColor = System.Drawing.Color.Blue
        Me.YPhReceivingTT.Increment = 0.001R
        Me.YPhReceivingTT.Location = New System.Drawing.Point(360, 70)
        Me.YPhReceivingTT.Name = "YPhReceivingTT"
        Me.YPhReceivingTT.Size = New System.Drawing.Size(80, 23)
        Me.YPhReceivingTT.TabIndex = 456
        Me.YPhReceivingTT.Value = 10.0R
        Me.YPhReceivingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.YPhReceivingTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhReceivingTT.WatermarkText = "Busbar Length"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(260, 70)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(91, 33)
        Me.Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.TabIndex = 455
        Me.Label66.Values.Text = "Y Ph Receiving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Voltage"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Maroon
        Me.Label55.Location = New System.Drawing.Point(260, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(88, 18)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.TabIndex = 374
        Me.Label55.Values.Text = "DC Resistance"
        '
        'DCResistanceTT
        '
        Me.DCResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DCResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DCResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCResistanceTT.DisplayFormat = "#####0.###"
        Me.DCResistanceTT.Enabled = False
        Me.DCResistanceTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.DCResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.DCResistanceTT.Increment = 0.001R
        Me.DCResistanceTT.Location = New System.Drawing.Point(360, 10)
        Me.DCResistanceTT.Name = "DCResistanceTT"
        Me.DCResistanceTT.Size = New System.Drawing.Size(80, 23)
        Me.DCResistanceTT.TabIndex = 375
        Me.DCResistanceTT.Value = 10.0R
        Me.DCResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DCResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCResistanceTT.WatermarkText = "Busbar Length"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Maroon
        Me.Label67.Location = New System.Drawing.Point(10, 70)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(99, 33)
        Me.Label67.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label67.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.TabIndex = 453
        Me.Label67.Values.Text = "RB Ph Receiving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Voltage"
        '
        'YPhVoltDropTT
        '
        Me.YPhVoltDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.YPhVoltDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YPhVoltDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.YPhVoltDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YPhVoltDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YPhVoltDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.YPhVoltDropTT.DisplayFormat = "#####0.###"
        Me.YPhVoltDropTT.Enabled = False
        Me.YPhVoltDropTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.YPhVoltDropTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhVoltDropTT.ForeColor = System.Drawing.Color.Blue
        Me.YPhVoltDropTT.Increment = 0.001R
        Me.YPhVoltDropTT.Location = New System.Drawing.Point(640, 40)
        Me.YPhVoltDropTT.Name = "YPhVoltDropTT"
        Me.YPhVoltDropTT.Size = New System.Drawing.Size(80, 23)
        Me.YPhVoltDropTT.TabIndex = 452
        Me.YPhVoltDropTT.Value = 10.0R
        Me.YPhVoltDropTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.YPhVoltDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhVoltDropTT.WatermarkText = "Busbar Length"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(520, 40)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(94, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 451
        Me.Label64.Values.Text = "Y Ph Volt. Drop"
        '
        'InductanceTT
        '
        Me.InductanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InductanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InductanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InductanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InductanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InductanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InductanceTT.DisplayFormat = "#####0.###"
        Me.InductanceTT.Enabled = False
        Me.InductanceTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.InductanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InductanceTT.ForeColor = System.Drawing.Color.Blue
        Me.InductanceTT.Increment = 0.001R
        Me.InductanceTT.Location = New System.Drawing.Point(640, 10)
        Me.InductanceTT.Name = "InductanceTT"
        Me.InductanceTT.Size = New System.Drawing.Size(80, 23)
        Me.InductanceTT.TabIndex = 446
        Me.InductanceTT.Value = 10.0R
        Me.InductanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InductanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InductanceTT.WatermarkText = "Busbar Length"
        '
        'VoltageDropTT
        '
        Me.VoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageDropTT.DisplayFormat = "#####0.###"
        Me.VoltageDropTT.Enabled = False
        Me.VoltageDropTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageDropTT.Increment = 0.001R
        Me.VoltageDropTT.Location = New System.Drawing.Point(360, 40)
        Me.VoltageDropTT.Name = "VoltageDropTT"
        Me.VoltageDropTT.Size = New System.Drawing.Size(80, 23)
        Me.VoltageDropTT.TabIndex = 450
        Me.VoltageDropTT.Value = 10.0R
        Me.VoltageDropTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropTT.WatermarkText = "Busbar Length"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(10, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(71, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 447
        Me.Label51.Values.Text = "Impedance"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(260, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(82, 18)
        Me.Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.TabIndex = 449
        Me.Label63.Values.Text = "Voltage Drop"
        '
        'ShorCircuitSuitabilityG
        '
        Me.ShorCircuitSuitabilityG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ShorCircuitSuitabilityG.HeaderVisibleSecondary = False
        Me.ShorCircuitSuitabilityG.Location = New System.Drawing.Point(10, 210)
        Me.ShorCircuitSuitabilityG.Name = "ShorCircuitSuitabilityG"
        '
        'ShorCircuitSuitabilityG.Panel
        '
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.SCCT)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.FinalTempRiseTT)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.ElectrodynamicForceTT)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.KryptonLabel42)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label58)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.KryptonLabel40)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label59)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label54)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label60)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.BBSectionForceTT)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label56)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.Label57)
        Me.ShorCircuitSuitabilityG.Panel.Controls.Add(Me.BendingStressTT)
        Me.ShorCircuitSuitabilityG.Size = New System.Drawing.Size(810, 90)
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ShorCircuitSuitabilityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShorCircuitSuitabilityG.TabIndex = 587
        Me.ShorCircuitSuitabilityG.Tag = ""
        Me.ShorCircuitSuitabilityG.ValuesPrimary.Heading = "Short Circuit Suitability"
        Me.ShorCircuitSuitabilityG.ValuesPrimary.Image = Nothing
        Me.ShorCircuitSuitabilityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SCCT
        '
        Me.SCCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SCCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SCCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCT.Enabled = False
        Me.SCCT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.SCCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCT.ForeColor = System.Drawing.Color.Blue
        Me.SCCT.Increment = 0.001R
        Me.SCCT.Location = New System.Drawing.Point(250, 40)
        Me.SCCT.Name = "SCCT"
        Me.SCCT.Size = New System.Drawing.Size(550, 23)
        Me.SCCT.TabIndex = 464
        Me.SCCT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
    End Sub

End Class
