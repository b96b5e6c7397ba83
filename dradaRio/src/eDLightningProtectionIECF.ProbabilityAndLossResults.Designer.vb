Partial Public Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Remarque : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'KryptonHeaderGroup81
        '
        Me.KryptonHeaderGroup81.Size = New System.Drawing.Size(70, 460)
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup81.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup81.TabIndex = 661
        Me.KryptonHeaderGroup81.Tag = ""
        Me.KryptonHeaderGroup81.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup81.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup81.ValuesSecondary.Heading = "Values"
        '
        'LabelX208
        '
        Me.LabelX208.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX208.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX208.Location = New System.Drawing.Point(10, 10)
        Me.LabelX208.Name = "LabelX208"
        Me.LabelX208.Size = New System.Drawing.Size(25, 18)
        Me.LabelX208.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX208.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX208.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX208.TabIndex = 422
        Me.LabelX208.Values.Text = "PA"
        '
        'LabelX213
        '
        Me.LabelX213.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX213.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX213.Location = New System.Drawing.Point(10, 260)
        Me.LabelX213.Name = "LabelX213"
        Me.LabelX213.Size = New System.Drawing.Size(25, 18)
        Me.LabelX213.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX213.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX213.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX213.TabIndex = 427
        Me.LabelX213.Values.Text = "PV"
        '
        'LabelX212
        '
        Me.LabelX212.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX212.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX212.Location = New System.Drawing.Point(10, 210)
        Me.LabelX212.Name = "LabelX212"
        Me.LabelX212.Size = New System.Drawing.Size(25, 18)
        Me.LabelX212.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX212.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX212.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX212.TabIndex = 426
        Me.LabelX212.Values.Text = "PU"
        '
        'LabelX215
        '
        Me.LabelX215.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX215.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX215.Location = New System.Drawing.Point(10, 310)
        Me.LabelX215.Name = "LabelX215"
        Me.LabelX215.Size = New System.Drawing.Size(28, 18)
        Me.LabelX215.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX215.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX215.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX215.TabIndex = 428
        Me.LabelX215.Values.Text = "PW"
        '
        'LabelX211
        '
        Me.LabelX211.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX211.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX211.Location = New System.Drawing.Point(10, 160)
        Me.LabelX211.Name = "LabelX211"
        Me.LabelX211.Size = New System.Drawing.Size(27, 18)
        Me.LabelX211.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX211.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX211.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX211.TabIndex = 425
        Me.LabelX211.Values.Text = "PM"
        '
        'LabelX214
        '
        Me.LabelX214.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX214.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX214.Location = New System.Drawing.Point(10, 360)
        Me.LabelX214.Name = "LabelX214"
        Me.LabelX214.Size = New System.Drawing.Size(24, 18)
        Me.LabelX214.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX214.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX214.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX214.TabIndex = 429
        Me.LabelX214.Values.Text = "PZ"
        '
        'LabelX210
        '
        Me.LabelX210.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX210.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX210.Location = New System.Drawing.Point(10, 110)
        Me.LabelX210.Name = "LabelX210"
        Me.LabelX210.Size = New System.Drawing.Size(34, 18)
        Me.LabelX210.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX210.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX210.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX210.TabIndex = 424
        Me.LabelX210.Values.Text = "PMS"
        '
        'LabelX209
        '
        Me.LabelX209.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX209.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX209.Location = New System.Drawing.Point(10, 60)
        Me.LabelX209.Name = "LabelX209"
        Me.LabelX209.Size = New System.Drawing.Size(25, 18)
        Me.LabelX209.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX209.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX209.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX209.TabIndex = 423
        Me.LabelX209.Values.Text = "PC"
        '
        'KryptonHeaderGroup82
        '
        Me.KryptonHeaderGroup82.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonHeaderGroup82.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup82.Location = New System.Drawing.Point(560, 10)
        Me.KryptonHeaderGroup82.Name = "KryptonHeaderGroup82"
        '
        'KryptonHeaderGroup82.Panel
        '
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PATT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PZTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PCTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PMSTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PWTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PMTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PUTT)
        Me.KryptonHeaderGroup82.Panel.Controls.Add(Me.PVTT)
        Me.KryptonHeaderGroup82.Size = New System.Drawing.Size(150, 460)
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup82.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup82.TabIndex = 660
        Me.KryptonHeaderGroup82.Tag = ""
        Me.KryptonHeaderGroup82.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup82.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup82.ValuesSecondary.Heading = "Values"
        '
        'PATT
        '
        Me.PATT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PATT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PATT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PATT.DisplayFormat = "########0.########"
        Me.PATT.Enabled = False
        Me.PATT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PATT.ForeColor = System.Drawing.Color.Blue
        Me.PATT.Increment = 1.0R
        Me.PATT.Location = New System.Drawing.Point(10, 10)
        Me.PATT.Name = "PATT"
        Me.PATT.Size = New System.Drawing.Size(130, 23)
        Me.PATT.TabIndex = 439
        Me.PATT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PATT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PZTT
        '
        Me.PZTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PZTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PZTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PZTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PZTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PZTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PZTT.DisplayFormat = "########0.########"
        Me.PZTT.Enabled = False
        Me.PZTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PZTT.ForeColor = System.Drawing.Color.Blue
        Me.PZTT.Increment = 1.0R
        Me.PZTT.Location = New System.Drawing.Point(10, 360)
        Me.PZTT.Name = "PZTT"
        Me.PZTT.Size = New System.Drawing.Size(130, 23)
        Me.PZTT.TabIndex = 446
        Me.PZTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PZTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PCTT
        '
        Me.PCTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PCTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PCTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PCTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCTT.DisplayFormat = "########0.########"
        Me.PCTT.Enabled = False
        Me.PCTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTT.ForeColor = System.Drawing.Color.Blue
        Me.PCTT.Increment = 1.0R
        Me.PCTT.Location = New System.Drawing.Point(10, 60)
        Me.PCTT.Name = "PCTT"
        Me.PCTT.Size = New System.Drawing.Size(130, 23)
        Me.PCTT.TabIndex = 440
        Me.PCTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PCTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PMSTT
        '
        Me.PMSTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PMSTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PMSTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMSTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PMSTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PMSTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PMSTT.DisplayFormat = "########0.########"
        Me.PMSTT.Enabled = False
        Me.PMSTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMSTT.ForeColor = System.Drawing.Color.Blue
        Me.PMSTT.Increment = 1.0R
        Me.PMSTT.Location = New System.Drawing.Point(10, 110)
        Me.PMSTT.Name = "PMSTT"
        Me.PMSTT.Size = New System.Drawing.Size(130, 23)
        Me.PMSTT.TabIndex = 441
        Me.PMSTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PMSTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PWTT
        '
        Me.PWTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PWTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PWTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PWTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PWTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PWTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PWTT.DisplayFormat = "########0.########"
        Me.PWTT.Enabled = False
        Me.PWTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWTT.ForeColor = System.Drawing.Color.Blue
        Me.PWTT.Increment = 1.0R
        Me.PWTT.Location = New System.Drawing.Point(10, 310)
        Me.PWTT.Name = "PWTT"
        Me.PWTT.Size = New System.Drawing.Size(130, 23)
        Me.PWTT.TabIndex = 445
        Me.PWTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PWTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PMTT
        '
        Me.PMTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PMTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PMTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PMTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PMTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PMTT.DisplayFormat = "########0.########"
        Me.PMTT.Enabled = False
        Me.PMTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMTT.ForeColor = System.Drawing.Color.Blue
        Me.PMTT.Increment = 1.0R
        Me.PMTT.Location = New System.Drawing.Point(10, 160)
        Me.PMTT.Name = "PMTT"
        Me.PMTT.Size = New System.Drawing.Size(130, 23)
        Me.PMTT.TabIndex = 442
        Me.PMTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PMTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PUTT
        '
        Me.PUTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PUTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PUTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PUTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PUTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PUTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PUTT.DisplayFormat = "########0.########"
        Me.PUTT.Enabled = False
        Me.PUTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PUTT.ForeColor = System.Drawing.Color.Blue
        Me.PUTT.Increment = 1.0R
        Me.PUTT.Location = New System.Drawing.Point(10, 210)
        Me.PUTT.Name = "PUTT"
        Me.PUTT.Size = New System.Drawing.Size(130, 23)
        Me.PUTT.TabIndex = 443
        Me.PUTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PUTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'PVTT
        '
        Me.PVTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PVTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PVTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PVTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.PVTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PVTT.DisplayFormat = "########0.########"
        Me.PVTT.Enabled = False
        Me.PVTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVTT.ForeColor = System.Drawing.Color.Blue
        Me.PVTT.Increment = 1.0R
        Me.PVTT.Location = New System.Drawing.Point(10, 260)
        Me.PVTT.Name = "PVTT"
        Me.PVTT.Size = New System.Drawing.Size(130, 23)
        Me.PVTT.TabIndex = 444
        Me.PVTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.PVTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'LosAssessmentLifeTabTT
        '
        Me.LosAssessmentLifeTabTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.CONCLUSIONLifeTT)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup95)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup96)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup18)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup97)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup89)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup90)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup91)
        Me.LosAssessmentLifeTabTT.Controls.Add(Me.KryptonHeaderGroup21)
        Me.LosAssessmentLifeTabTT.Flags = 65534
        Me.LosAssessmentLifeTabTT.LastVisibleSet = True
        Me.LosAssessmentLifeTabTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.LosAssessmentLifeTabTT.Name = "LosAssessmentLifeTabTT"
        Me.LosAssessmentLifeTabTT.Size = New System.Drawing.Size(877, 530)
        Me.LosAssessmentLifeTabTT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.LosAssessmentLifeTabTT.Text = "Loss Assessment"
        Me.LosAssessmentLifeTabTT.TextDescription = ""
        Me.LosAssessmentLifeTabTT.TextTitle = ""
        Me.LosAssessmentLifeTabTT.ToolTipTitle = "Page ToolTip"
        Me.LosAssessmentLifeTabTT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'KryptonHeaderGroup95
        '
        Me.KryptonHeaderGroup95.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonHeaderGroup95.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup95.Location = New System.Drawing.Point(780, 140)
        Me.KryptonHeaderGroup95.Name = "KryptonHeaderGroup95"
        '
        'KryptonHeaderGroup95.Panel
        '
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX276)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX277)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX278)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX285)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX279)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX280)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX281)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX282)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX283)
        Me.KryptonHeaderGroup95.Panel.Controls.Add(Me.LabelX284)
        Me.KryptonHeaderGroup95.Size = New System.Drawing.Size(90, 370)
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup95.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup95.TabIndex = 678
        Me.KryptonHeaderGroup95.Tag = ""
        Me.KryptonHeaderGroup95.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup95.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup95.ValuesSecondary.Heading = "Values"
        '
        'LabelX276
        '
        Me.LabelX276.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX276.ForeColor = System.Drawing.Color.Black
        Me.LabelX276.Location = New System.Drawing.Point(10, 10)
        Me.LabelX276.Name = "LabelX276"
        Me.LabelX276.Size = New System.Drawing.Size(39, 18)
        Me.LabelX276.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX276.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX276.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX276.TabIndex = 518
        Me.LabelX276.Values.Text = "Eq. 6"
        '
        'LabelX277
        '
        Me.LabelX277.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX277.ForeColor = System.Drawing.Color.Black
        Me.LabelX277.Location = New System.Drawing.Point(10, 40)
        Me.LabelX277.Name = "LabelX277"
        Me.LabelX277.Size = New System.Drawing.Size(39, 18)
        Me.LabelX277.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX277.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX277.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX277.TabIndex = 519
        Me.LabelX277.Values.Text = "Eq. 7"
        '
        'LabelX278
        '
        Me.LabelX278.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX278.ForeColor = System.Drawing.Color.Black
        Me.LabelX278.Location = New System.Drawing.Point(10, 70)
        Me.LabelX278.Name = "LabelX278"
        Me.LabelX278.Size = New System.Drawing.Size(39, 18)
        Me.LabelX278.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX278.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX278.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX278.TabIndex = 520
        Me.LabelX278.Values.Text = "Eq. 8"
        '
        'LabelX285
        '
        Me.LabelX285.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX285.ForeColor = System.Drawing.Color.Black
        Me.LabelX285.Location = New System.Drawing.Point(10, 280)
        Me.LabelX285.Name = "LabelX285"
        Me.LabelX285.Size = New System.Drawing.Size(51, 18)
        Me.LabelX285.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX285.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX285.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX285.TabIndex = 527
        Me.LabelX285.Values.Text = "Table 4"
        '
        'LabelX279
        '
        Me.LabelX279.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX279.ForeColor = System.Drawing.Color.Black
        Me.LabelX279.Location = New System.Drawing.Point(10, 100)
        Me.LabelX279.Name = "LabelX279"
        Me.LabelX279.Size = New System.Drawing.Size(39, 18)
        Me.LabelX279.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX279.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX279.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX279.TabIndex = 521
        Me.LabelX279.Values.Text = "Eq. 9"
        '
        'LabelX280
        '
        Me.LabelX280.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX280.ForeColor = System.Drawing.Color.Black
        Me.LabelX280.Location = New System.Drawing.Point(10, 130)
        Me.LabelX280.Name = "LabelX280"
        Me.LabelX280.Size = New System.Drawing.Size(45, 18)
        Me.LabelX280.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX280.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX280.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX280.TabIndex = 522
        Me.LabelX280.Values.Text = "Eq. 10"
        '
        'LabelX281
        '
        Me.LabelX281.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX281.ForeColor = System.Drawing.Color.Black
        Me.LabelX281.Location = New System.Drawing.Point(10, 160)
        Me.LabelX281.Name = "LabelX281"
        Me.LabelX281.Size = New System.Drawing.Size(45, 18)
        Me.LabelX281.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX281.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX281.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX281.TabIndex = 523
        Me.LabelX281.Values.Text = "Eq. 11"
        '
        'LabelX282
        '
        Me.LabelX282.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX282.ForeColor = System.Drawing.Color.Black
        Me.LabelX282.Location = New System.Drawing.Point(10, 190)
        Me.LabelX282.Name = "LabelX282"
        Me.LabelX282.Size = New System.Drawing.Size(45, 18)
        Me.LabelX282.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX282.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX282.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX282.TabIndex = 524
        Me.LabelX282.Values.Text = "Eq. 12"
        '
        'LabelX283
        '
        Me.LabelX283.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX283.ForeColor = System.Drawing.Color.Black
        Me.LabelX283.Location = New System.Drawing.Point(10, 220)
        Me.LabelX283.Name = "LabelX283"
        Me.LabelX283.Size = New System.Drawing.Size(45, 18)
        Me.LabelX283.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX283.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX283.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX283.TabIndex = 525
        Me.LabelX283.Values.Text = "Eq. 13"
        '
        'LabelX284
        '
        Me.LabelX284.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX284.ForeColor = System.Drawing.Color.Black
        Me.LabelX284.Location = New System.Drawing.Point(10, 250)
        Me.LabelX284.Name = "LabelX284"
        Me.LabelX284.Size = New System.Drawing.Size(39, 18)
        Me.LabelX284.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX284.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX284.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX284.TabIndex = 526
        Me.LabelX284.Values.Text = "Eq. 1"
        '
        'KryptonHeaderGroup96
        '
        Me.KryptonHeaderGroup96.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonHeaderGroup96.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup96.Location = New System.Drawing.Point(710, 140)
        Me.KryptonHeaderGroup96.Name = "KryptonHeaderGroup96"
        '
        'KryptonHeaderGroup96.Panel
        '
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX266)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX275)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX273)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX272)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX274)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX271)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX270)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX269)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX268)
        Me.KryptonHeaderGroup96.Panel.Controls.Add(Me.LabelX267)
        Me.KryptonHeaderGroup96.Size = New System.Drawing.Size(70, 370)
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup96.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup96.TabIndex = 677
        Me.KryptonHeaderGroup96.Tag = ""
        Me.KryptonHeaderGroup96.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup96.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup96.ValuesSecondary.Heading = "Values"
        '
        'LabelX266
        '
        Me.LabelX266.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX266.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX266.Location = New System.Drawing.Point(10, 10)
        Me.LabelX266.Name = "LabelX266"
        Me.LabelX266.Size = New System.Drawing.Size(26, 18)
        Me.LabelX266.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX266.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX266.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX266.TabIndex = 508
        Me.LabelX266.Values.Text = "RA"
        '
        'LabelX275
        '
        Me.LabelX275.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX275.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX275.Location = New System.Drawing.Point(10, 280)
        Me.LabelX275.Name = "LabelX275"
        Me.LabelX275.Size = New System.Drawing.Size(25, 18)
        Me.LabelX275.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX275.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX275.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX275.TabIndex = 517
        Me.LabelX275.Values.Text = "RT"
        '
        'LabelX273
        '
        Me.LabelX273.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX273.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX273.Location = New System.Drawing.Point(10, 220)
        Me.LabelX273.Name = "LabelX273"
        Me.LabelX273.Size = New System.Drawing.Size(25, 18)
        Me.LabelX273.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX273.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX273.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX273.TabIndex = 515
        Me.LabelX273.Values.Text = "RZ"
        '
        'LabelX272
        '
        Me.LabelX272.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX272.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX272.Location = New System.Drawing.Point(10, 190)
        Me.LabelX272.Name = "LabelX272"
        Me.LabelX272.Size = New System.Drawing.Size(29, 18)
        Me.LabelX272.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX272.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX272.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX272.TabIndex = 514
        Me.LabelX272.Values.Text = "RW"
        '
        'LabelX274
        '
        Me.LabelX274.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX274.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX274.Location = New System.Drawing.Point(10, 250)
        Me.LabelX274.Name = "LabelX274"
        Me.LabelX274.Size = New System.Drawing.Size(25, 18)
        Me.LabelX274.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX274.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX274.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX274.TabIndex = 516
        Me.LabelX274.Values.Text = "R1"
        '
        'LabelX271
        '
        Me.LabelX271.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX271.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX271.Location = New System.Drawing.Point(10, 160)
        Me.LabelX271.Name = "LabelX271"
        Me.LabelX271.Size = New System.Drawing.Size(26, 18)
        Me.LabelX271.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX271.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX271.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX271.TabIndex = 513
        Me.LabelX271.Values.Text = "RV"
        '
        'LabelX270
        '
        Me.LabelX270.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX270.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX270.Location = New System.Drawing.Point(10, 130)
        Me.LabelX270.Name = "LabelX270"
        Me.LabelX270.Size = New System.Drawing.Size(26, 18)
        Me.LabelX270.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX270.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX270.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX270.TabIndex = 512
        Me.LabelX270.Values.Text = "RU"
        '
        'LabelX269
        '
        Me.LabelX269.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX269.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX269.Location = New System.Drawing.Point(10, 100)
        Me.LabelX269.Name = "LabelX269"
        Me.LabelX269.Size = New System.Drawing.Size(28, 18)
        Me.LabelX269.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX269.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX269.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX269.TabIndex = 511
        Me.LabelX269.Values.Text = "RM"
        '
        'LabelX268
        '
        Me.LabelX268.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX268.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX268.Location = New System.Drawing.Point(10, 70)
        Me.LabelX268.Name = "LabelX268"
        Me.LabelX268.Size = New System.Drawing.Size(26, 18)
        Me.LabelX268.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX268.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX268.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX268.TabIndex = 510
        Me.LabelX268.Values.Text = "RC"
        '
        'LabelX267
        '
        Me.LabelX267.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX267.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX267.Location = New System.Drawing.Point(10, 40)
        Me.LabelX267.Name = "LabelX267"
        Me.LabelX267.Size = New System.Drawing.Size(25, 18)
        Me.LabelX267.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX267.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX267.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX267.TabIndex = 509
        Me.LabelX267.Values.Text = "RB"
        '
        'KryptonHeaderGroup18
        '
        Me.KryptonHeaderGroup18.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonHeaderGroup18.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup18.Location = New System.Drawing.Point(10, 140)
        Me.KryptonHeaderGroup18.Name = "KryptonHeaderGroup18"
        '
        'KryptonHeaderGroup18.Panel
        '
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.RTOLLifeTT)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX264)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX265)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.Line42)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX255)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX256)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX257)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX258)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX259)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX260)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX261)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX262)
        Me.KryptonHeaderGroup18.Panel.Controls.Add(Me.LabelX263)
        Me.KryptonHeaderGroup18.Size = New System.Drawing.Size(551, 370)
    End Sub
End Class
