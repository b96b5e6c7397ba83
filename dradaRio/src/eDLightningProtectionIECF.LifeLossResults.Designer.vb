Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup18.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup18.TabIndex = 675
        Me.KryptonHeaderGroup18.Tag = ""
        Me.KryptonHeaderGroup18.ValuesPrimary.Heading = "RISK OF LOSS TO ECONOMY-L4"
        Me.KryptonHeaderGroup18.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup18.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX264
        '
        Me.LabelX264.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX264.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX264.Location = New System.Drawing.Point(10, 280)
        Me.LabelX264.Name = "LabelX264"
        Me.LabelX264.Size = New System.Drawing.Size(105, 18)
        Me.LabelX264.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX264.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX264.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX264.TabIndex = 504
        Me.LabelX264.Values.Text = "TOLERABLE RISK"
        '
        'LabelX265
        '
        Me.LabelX265.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX265.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX265.Location = New System.Drawing.Point(10, 312)
        Me.LabelX265.Name = "LabelX265"
        Me.LabelX265.Size = New System.Drawing.Size(85, 18)
        Me.LabelX265.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX265.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX265.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX265.TabIndex = 506
        Me.LabelX265.Values.Text = "CONCLUSION"
        '
        'Line42
        '
        Me.Line42.BackColor = System.Drawing.Color.Transparent
        Me.Line42.Location = New System.Drawing.Point(0, 510)
        Me.Line42.Name = "Line42"
        Me.Line42.Size = New System.Drawing.Size(880, 1)
        Me.Line42.TabIndex = 541
        Me.Line42.Text = "Line42"
        '
        'LabelX255
        '
        Me.LabelX255.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX255.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX255.Location = New System.Drawing.Point(10, 10)
        Me.LabelX255.Name = "LabelX255"
        Me.LabelX255.Size = New System.Drawing.Size(272, 18)
        Me.LabelX255.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX255.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX255.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX255.TabIndex = 495
        Me.LabelX255.Values.Text = "Injury to living beings - Flashes to the Structure"
        '
        'LabelX256
        '
        Me.LabelX256.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX256.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX256.Location = New System.Drawing.Point(10, 40)
        Me.LabelX256.Name = "LabelX256"
        Me.LabelX256.Size = New System.Drawing.Size(321, 18)
        Me.LabelX256.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX256.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX256.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX256.TabIndex = 496
        Me.LabelX256.Values.Text = "Physical damage to a structure - Flashes to the Structure"
        '
        'LabelX257
        '
        Me.LabelX257.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX257.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX257.Location = New System.Drawing.Point(10, 70)
        Me.LabelX257.Name = "LabelX257"
        Me.LabelX257.Size = New System.Drawing.Size(296, 18)
        Me.LabelX257.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX257.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX257.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX257.TabIndex = 497
        Me.LabelX257.Values.Text = "Failure of internal systems - Flashes to the Structure"
        '
        'LabelX258
        '
        Me.LabelX258.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX258.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX258.Location = New System.Drawing.Point(10, 100)
        Me.LabelX258.Name = "LabelX258"
        Me.LabelX258.Size = New System.Drawing.Size(290, 18)
        Me.LabelX258.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX258.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX258.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX258.TabIndex = 498
        Me.LabelX258.Values.Text = "Failure of internal systems - Flashes Near Structure"
        '
        'LabelX259
        '
        Me.LabelX259.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX259.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX259.Location = New System.Drawing.Point(10, 130)
        Me.LabelX259.Name = "LabelX259"
        Me.LabelX259.Size = New System.Drawing.Size(272, 18)
        Me.LabelX259.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX259.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX259.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX259.TabIndex = 499
        Me.LabelX259.Values.Text = "Injury to living being - Flashes to Incoming Line"
        '
        'LabelX260
        '
        Me.LabelX260.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX260.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX260.Location = New System.Drawing.Point(10, 160)
        Me.LabelX260.Name = "LabelX260"
        Me.LabelX260.Size = New System.Drawing.Size(316, 18)
        Me.LabelX260.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX260.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX260.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX260.TabIndex = 500
        Me.LabelX260.Values.Text = "Physical damage to structure - Flashes to Incoming Line"
        '
        'LabelX261
        '
        Me.LabelX261.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX261.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX261.Location = New System.Drawing.Point(10, 190)
        Me.LabelX261.Name = "LabelX261"
        Me.LabelX261.Size = New System.Drawing.Size(302, 18)
        Me.LabelX261.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX261.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX261.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX261.TabIndex = 501
        Me.LabelX261.Values.Text = "Failure of internal systems - Flashes to Incoming Line"
        '
        'LabelX262
        '
        Me.LabelX262.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX262.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX262.Location = New System.Drawing.Point(10, 220)
        Me.LabelX262.Name = "LabelX262"
        Me.LabelX262.Size = New System.Drawing.Size(287, 18)
        Me.LabelX262.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX262.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX262.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX262.TabIndex = 502
        Me.LabelX262.Values.Text = "Failure of internal systems - Flashes Near The Line"
        '
        'LabelX263
        '
        Me.LabelX263.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX263.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX263.Location = New System.Drawing.Point(10, 250)
        Me.LabelX263.Name = "LabelX263"
        Me.LabelX263.Size = New System.Drawing.Size(269, 18)
        Me.LabelX263.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX263.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX263.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX263.TabIndex = 503
        Me.LabelX263.Values.Text = "RISK OF LOSS OF HUMAN LIFE IN STRUCTURE"
        '
        'KryptonHeaderGroup97
        '
        Me.KryptonHeaderGroup97.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup97.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup97.Location = New System.Drawing.Point(560, 140)
        Me.KryptonHeaderGroup97.Name = "KryptonHeaderGroup97"
        '
        'KryptonHeaderGroup97.Panel
        '
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RALifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RBLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RCLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RTLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RMLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RULifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RVLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RWLifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.R1LifeTT)
        Me.KryptonHeaderGroup97.Panel.Controls.Add(Me.RZLifeTT)
        Me.KryptonHeaderGroup97.Size = New System.Drawing.Size(150, 370)
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup97.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup97.TabIndex = 676
        Me.KryptonHeaderGroup97.Tag = ""
        Me.KryptonHeaderGroup97.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup97.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup97.ValuesSecondary.Heading = "Values"
        '
        'RALifeTT
        '
        Me.RALifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RALifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RALifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RALifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RALifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RALifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RALifeTT.DisplayFormat = "########0.########"
        Me.RALifeTT.Enabled = False
        Me.RALifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RALifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RALifeTT.Increment = 1.0R
        Me.RALifeTT.Location = New System.Drawing.Point(10, 10)
        Me.RALifeTT.MinValue = 0.0R
        Me.RALifeTT.Name = "RALifeTT"
        Me.RALifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RALifeTT.TabIndex = 528
        Me.RALifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RALifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RALifeTT.WatermarkText = "N.A."
        '
        'RBLifeTT
        '
        Me.RBLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RBLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RBLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RBLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RBLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RBLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RBLifeTT.DisplayFormat = "########0.########"
        Me.RBLifeTT.Enabled = False
        Me.RBLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RBLifeTT.Increment = 1.0R
        Me.RBLifeTT.Location = New System.Drawing.Point(10, 40)
        Me.RBLifeTT.MinValue = 0.0R
        Me.RBLifeTT.Name = "RBLifeTT"
        Me.RBLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RBLifeTT.TabIndex = 529
        Me.RBLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RBLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RBLifeTT.WatermarkText = "N.A."
        '
        'RCLifeTT
        '
        Me.RCLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RCLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RCLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RCLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RCLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RCLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RCLifeTT.DisplayFormat = "########0.########"
        Me.RCLifeTT.Enabled = False
        Me.RCLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RCLifeTT.Increment = 1.0R
        Me.RCLifeTT.Location = New System.Drawing.Point(10, 70)
        Me.RCLifeTT.MinValue = 0.0R
        Me.RCLifeTT.Name = "RCLifeTT"
        Me.RCLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RCLifeTT.TabIndex = 530
        Me.RCLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RCLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RCLifeTT.WatermarkText = "N.A."
        '
        'RTLifeTT
        '
        Me.RTLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RTLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RTLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RTLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RTLifeTT.DisplayFormat = "########0.########"
        Me.RTLifeTT.Enabled = False
        Me.RTLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RTLifeTT.Increment = 1.0R
        Me.RTLifeTT.Location = New System.Drawing.Point(10, 280)
        Me.RTLifeTT.MinValue = 0.0R
        Me.RTLifeTT.Name = "RTLifeTT"
        Me.RTLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RTLifeTT.TabIndex = 537
        Me.RTLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RTLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RTLifeTT.WatermarkText = "N.A."
        '
        'RMLifeTT
        '
        Me.RMLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RMLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RMLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RMLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RMLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RMLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RMLifeTT.DisplayFormat = "########0.########"
        Me.RMLifeTT.Enabled = False
        Me.RMLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RMLifeTT.Increment = 1.0R
        Me.RMLifeTT.Location = New System.Drawing.Point(10, 100)
        Me.RMLifeTT.MinValue = 0.0R
        Me.RMLifeTT.Name = "RMLifeTT"
        Me.RMLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RMLifeTT.TabIndex = 531
        Me.RMLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RMLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RMLifeTT.WatermarkText = "N.A."
        '
        'RULifeTT
        '
        Me.RULifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RULifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RULifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RULifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RULifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RULifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RULifeTT.DisplayFormat = "########0.########"
        Me.RULifeTT.Enabled = False
        Me.RULifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RULifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RULifeTT.Increment = 1.0R
        Me.RULifeTT.Location = New System.Drawing.Point(10, 130)
        Me.RULifeTT.MinValue = 0.0R
        Me.RULifeTT.Name = "RULifeTT"
        Me.RULifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RULifeTT.TabIndex = 532
        Me.RULifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RULifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RULifeTT.WatermarkText = "N.A."
        '
        'RVLifeTT
        '
        Me.RVLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RVLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RVLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RVLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RVLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RVLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RVLifeTT.DisplayFormat = "########0.########"
        Me.RVLifeTT.Enabled = False
        Me.RVLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RVLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RVLifeTT.Increment = 1.0R
        Me.RVLifeTT.Location = New System.Drawing.Point(10, 160)
        Me.RVLifeTT.MinValue = 0.0R
        Me.RVLifeTT.Name = "RVLifeTT"
        Me.RVLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RVLifeTT.TabIndex = 533
        Me.RVLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RVLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RVLifeTT.WatermarkText = "N.A."
        '
        'RWLifeTT
        '
        Me.RWLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RWLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RWLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RWLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RWLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RWLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RWLifeTT.DisplayFormat = "########0.########"
        Me.RWLifeTT.Enabled = False
        Me.RWLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RWLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RWLifeTT.Increment = 1.0R
        Me.RWLifeTT.Location = New System.Drawing.Point(10, 190)
        Me.RWLifeTT.MinValue = 0.0R
        Me.RWLifeTT.Name = "RWLifeTT"
        Me.RWLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RWLifeTT.TabIndex = 534
        Me.RWLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RWLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RWLifeTT.WatermarkText = "N.A."
        '
        'R1LifeTT
        '
        Me.R1LifeTT.BackColor = System.Drawing.Color.Transparent
        Me.R1LifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.R1LifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.R1LifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.R1LifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.R1LifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.R1LifeTT.DisplayFormat = "########0.########"
        Me.R1LifeTT.Enabled = False
        Me.R1LifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R1LifeTT.ForeColor = System.Drawing.Color.Blue
        Me.R1LifeTT.Increment = 1.0R
        Me.R1LifeTT.Location = New System.Drawing.Point(10, 250)
        Me.R1LifeTT.MinValue = 0.0R
        Me.R1LifeTT.Name = "R1LifeTT"
        Me.R1LifeTT.Size = New System.Drawing.Size(130, 22)
        Me.R1LifeTT.TabIndex = 536
        Me.R1LifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.R1LifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.R1LifeTT.WatermarkText = "N.A."
        '
        'RZLifeTT
        '
        Me.RZLifeTT.BackColor = System.Drawing.Color.Transparent
        Me.RZLifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RZLifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RZLifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RZLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RZLifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RZLifeTT.DisplayFormat = "########0.########"
        Me.RZLifeTT.Enabled = False
        Me.RZLifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RZLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.RZLifeTT.Increment = 1.0R
        Me.RZLifeTT.Location = New System.Drawing.Point(10, 220)
        Me.RZLifeTT.MinValue = 0.0R
        Me.RZLifeTT.Name = "RZLifeTT"
        Me.RZLifeTT.Size = New System.Drawing.Size(130, 22)
        Me.RZLifeTT.TabIndex = 535
        Me.RZLifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RZLifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RZLifeTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup89
        '
        Me.KryptonHeaderGroup89.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup89.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup89.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup89.Name = "KryptonHeaderGroup89"
        '
        'KryptonHeaderGroup89.Panel
        '
        Me.KryptonHeaderGroup89.Panel.Controls.Add(Me.LabelX245)
        Me.KryptonHeaderGroup89.Panel.Controls.Add(Me.LabelX247)
        Me.KryptonHeaderGroup89.Panel.Controls.Add(Me.LabelX246)
        Me.KryptonHeaderGroup89.Size = New System.Drawing.Size(90, 130)
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup89.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup89.TabIndex = 674
        Me.KryptonHeaderGroup89.Tag = ""
        Me.KryptonHeaderGroup89.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup89.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup89.ValuesSecondary.Heading = "Values"
        '
        'LabelX245
        '
        Me.LabelX245.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX245.ForeColor = System.Drawing.Color.Black
        Me.LabelX245.Location = New System.Drawing.Point(10, 10)
        Me.LabelX245.Name = "LabelX245"
        Me.LabelX245.Size = New System.Drawing.Size(50, 18)
        Me.LabelX245.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX245.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX245.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX245.TabIndex = 434
        Me.LabelX245.Values.Text = "Eq. C.1"
        '
        'LabelX247
        '
        Me.LabelX247.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX247.ForeColor = System.Drawing.Color.Black
        Me.LabelX247.Location = New System.Drawing.Point(10, 70)
        Me.LabelX247.Name = "LabelX247"
        Me.LabelX247.Size = New System.Drawing.Size(50, 18)
        Me.LabelX247.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX247.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX247.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX247.TabIndex = 436
        Me.LabelX247.Values.Text = "Eq. C.4"
        '
        'LabelX246
        '
        Me.LabelX246.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX246.ForeColor = System.Drawing.Color.Black
        Me.LabelX246.Location = New System.Drawing.Point(10, 40)
        Me.LabelX246.Name = "LabelX246"
        Me.LabelX246.Size = New System.Drawing.Size(50, 18)
        Me.LabelX246.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX246.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX246.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX246.TabIndex = 435
        Me.LabelX246.Values.Text = "Eq. C.3"
        '
        'KryptonHeaderGroup90
        '
        Me.KryptonHeaderGroup90.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup90.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup90.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup90.Name = "KryptonHeaderGroup90"
        '
        'KryptonHeaderGroup90.Panel
        '
        Me.KryptonHeaderGroup90.Panel.Controls.Add(Me.LabelX239)
        Me.KryptonHeaderGroup90.Panel.Controls.Add(Me.LabelX241)
        Me.KryptonHeaderGroup90.Panel.Controls.Add(Me.LabelX240)
        Me.KryptonHeaderGroup90.Size = New System.Drawing.Size(70, 130)
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup90.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup90.TabIndex = 673
        Me.KryptonHeaderGroup90.Tag = ""
        Me.KryptonHeaderGroup90.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup90.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup90.ValuesSecondary.Heading = "Values"
        '
        'LabelX239
        '
        Me.LabelX239.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX239.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX239.Location = New System.Drawing.Point(10, 10)
        Me.LabelX239.Name = "LabelX239"
        Me.LabelX239.Size = New System.Drawing.Size(26, 18)
        Me.LabelX239.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX239.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX239.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX239.TabIndex = 428
        Me.LabelX239.Values.Text = "D1"
        '
        'LabelX241
        '
        Me.LabelX241.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX241.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX241.Location = New System.Drawing.Point(10, 70)
        Me.LabelX241.Name = "LabelX241"
        Me.LabelX241.Size = New System.Drawing.Size(26, 18)
        Me.LabelX241.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX241.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX241.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX241.TabIndex = 430
        Me.LabelX241.Values.Text = "D3"
        '
        'LabelX240
        '
        Me.LabelX240.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX240.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX240.Location = New System.Drawing.Point(10, 40)
        Me.LabelX240.Name = "LabelX240"
        Me.LabelX240.Size = New System.Drawing.Size(26, 18)
        Me.LabelX240.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX240.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX240.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX240.TabIndex = 429
        Me.LabelX240.Values.Text = "D2"
        '
        'KryptonHeaderGroup91
        '
        Me.KryptonHeaderGroup91.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup91.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup91.Location = New System.Drawing.Point(560, 10)
        Me.KryptonHeaderGroup91.Name = "KryptonHeaderGroup91"
        '
        'KryptonHeaderGroup91.Panel
        '
        Me.KryptonHeaderGroup91.Panel.Controls.Add(Me.D1LifeTT)
        Me.KryptonHeaderGroup91.Panel.Controls.Add(Me.D3LifeTT)
        Me.KryptonHeaderGroup91.Panel.Controls.Add(Me.D2LifeTT)
        Me.KryptonHeaderGroup91.Size = New System.Drawing.Size(150, 130)
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        DirectCast(Me.KryptonHeaderGroup91.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup91.TabIndex = 672
        Me.KryptonHeaderGroup91.Tag = ""
        Me.KryptonHeaderGroup91.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup91.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup91.ValuesSecondary.Heading = "Values"
        '
        'D1LifeTT
        '
        Me.D1LifeTT.BackColor = System.Drawing.Color.Transparent
        Me.D1LifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D1LifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D1LifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D1LifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D1LifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D1LifeTT.DisplayFormat = "########0.########"
        Me.D1LifeTT.Enabled = False
        Me.D1LifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1LifeTT.ForeColor = System.Drawing.Color.Blue
        Me.D1LifeTT.Increment = 1.0R
        Me.D1LifeTT.Location = New System.Drawing.Point(10, 10)
        Me.D1LifeTT.MinValue = 0.0R
        Me.D1LifeTT.Name = "D1LifeTT"
        Me.D1LifeTT.Size = New System.Drawing.Size(130, 22)
        Me.D1LifeTT.TabIndex = 441
        Me.D1LifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D1LifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D1LifeTT.WatermarkText = "N.A."
        '
        'D3LifeTT
        '
        Me.D3LifeTT.BackColor = System.Drawing.Color.Transparent
        Me.D3LifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D3LifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D3LifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D3LifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D3LifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D3LifeTT.DisplayFormat = "########0.########"
        Me.D3LifeTT.Enabled = False
        Me.D3LifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3LifeTT.ForeColor = System.Drawing.Color.Blue
        Me.D3LifeTT.Increment = 1.0R
        Me.D3LifeTT.Location = New System.Drawing.Point(10, 70)
        Me.D3LifeTT.MinValue = 0.0R
        Me.D3LifeTT.Name = "D3LifeTT"
        Me.D3LifeTT.Size = New System.Drawing.Size(130, 22)
        Me.D3LifeTT.TabIndex = 443
        Me.D3LifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D3LifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D3LifeTT.WatermarkText = "N.A."
        '
        'D2LifeTT
        '
        Me.D2LifeTT.BackColor = System.Drawing.Color.Transparent
        Me.D2LifeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D2LifeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D2LifeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D2LifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D2LifeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D2LifeTT.DisplayFormat = "########0.########"
        Me.D2LifeTT.Enabled = False
        Me.D2LifeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2LifeTT.ForeColor = System.Drawing.Color.Blue
        Me.D2LifeTT.Increment = 1.0R
        Me.D2LifeTT.Location = New System.Drawing.Point(10, 40)
        Me.D2LifeTT.MinValue = 0.0R
        Me.D2LifeTT.Name = "D2LifeTT"
        Me.D2LifeTT.Size = New System.Drawing.Size(130, 22)
        Me.D2LifeTT.TabIndex = 442
        Me.D2LifeTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D2LifeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D2LifeTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup21
        '
        Me.KryptonHeaderGroup21.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup21.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup21.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup21.Name = "KryptonHeaderGroup21"
        '
        'KryptonHeaderGroup21.Panel
        '
        Me.KryptonHeaderGroup21.Panel.Controls.Add(Me.LabelX230)
        Me.KryptonHeaderGroup21.Panel.Controls.Add(Me.LabelX232)
        Me.KryptonHeaderGroup21.Panel.Controls.Add(Me.LabelX231)
        Me.KryptonHeaderGroup21.Size = New System.Drawing.Size(550, 130)
        DirectCast(Me.KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomRight) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.BottomLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        DirectCast(Me.KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        DirectCast(Me.KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        DirectCast(Me.KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue

    End Sub
End Class
