Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'ADTT
        '
        Me.ADTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ADTT.DisplayFormat = "########0.########"
        Me.ADTT.Enabled = False
        Me.ADTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADTT.ForeColor = System.Drawing.Color.Blue
        Me.ADTT.Increment = 1.0R
        Me.ADTT.Location = New System.Drawing.Point(10, 50)
        Me.ADTT.Name = "ADTT"
        Me.ADTT.Size = New System.Drawing.Size(130, 22)
        Me.ADTT.TabIndex = 477
        Me.ADTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.ADTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'NITT
        '
        Me.NITT.BackColor = System.Drawing.Color.Transparent
        Me.NITT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NITT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NITT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NITT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NITT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NITT.DisplayFormat = "########0.########"
        Me.NITT.Enabled = False
        Me.NITT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NITT.ForeColor = System.Drawing.Color.Blue
        Me.NITT.Increment = 1.0R
        Me.NITT.Location = New System.Drawing.Point(10, 450)
        Me.NITT.Name = "NITT"
        Me.NITT.Size = New System.Drawing.Size(130, 22)
        Me.NITT.TabIndex = 486
        Me.NITT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.NITT.WatermarkColor = System.Drawing.Color.Blue
        '
        'NDTT
        '
        Me.NDTT.BackColor = System.Drawing.Color.Transparent
        Me.NDTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NDTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NDTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NDTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NDTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NDTT.DisplayFormat = "########0.########"
        Me.NDTT.Enabled = False
        Me.NDTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NDTT.ForeColor = System.Drawing.Color.Blue
        Me.NDTT.Increment = 1.0R
        Me.NDTT.Location = New System.Drawing.Point(10, 130)
        Me.NDTT.Name = "NDTT"
        Me.NDTT.Size = New System.Drawing.Size(130, 22)
        Me.NDTT.TabIndex = 478
        Me.NDTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.NDTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'AITT
        '
        Me.AITT.BackColor = System.Drawing.Color.Transparent
        Me.AITT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AITT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AITT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AITT.DisabledBackColor = System.Drawing.Color.Silver
        Me.AITT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AITT.DisplayFormat = "########0.########"
        Me.AITT.Enabled = False
        Me.AITT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AITT.ForeColor = System.Drawing.Color.Blue
        Me.AITT.Increment = 1.0R
        Me.AITT.Location = New System.Drawing.Point(10, 410)
        Me.AITT.Name = "AITT"
        Me.AITT.Size = New System.Drawing.Size(130, 22)
        Me.AITT.TabIndex = 485
        Me.AITT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.AITT.WatermarkColor = System.Drawing.Color.Blue
        '
        'ADJTT
        '
        Me.ADJTT.BackColor = System.Drawing.Color.Transparent
        Me.ADJTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ADJTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ADJTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ADJTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.ADJTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ADJTT.DisplayFormat = "########0.########"
        Me.ADJTT.Enabled = False
        Me.ADJTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADJTT.ForeColor = System.Drawing.Color.Blue
        Me.ADJTT.Increment = 1.0R
        Me.ADJTT.Location = New System.Drawing.Point(10, 170)
        Me.ADJTT.Name = "ADJTT"
        Me.ADJTT.Size = New System.Drawing.Size(130, 22)
        Me.ADJTT.TabIndex = 479
        Me.ADJTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.ADJTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'NLTT
        '
        Me.NLTT.BackColor = System.Drawing.Color.Transparent
        Me.NLTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NLTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NLTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NLTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NLTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NLTT.DisplayFormat = "########0.########"
        Me.NLTT.Enabled = False
        Me.NLTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLTT.ForeColor = System.Drawing.Color.Blue
        Me.NLTT.Increment = 1.0R
        Me.NLTT.Location = New System.Drawing.Point(10, 370)
        Me.NLTT.Name = "NLTT"
        Me.NLTT.Size = New System.Drawing.Size(130, 22)
        Me.NLTT.TabIndex = 484
        Me.NLTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.NLTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'NDJTT
        '
        Me.NDJTT.BackColor = System.Drawing.Color.Transparent
        Me.NDJTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NDJTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NDJTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NDJTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NDJTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NDJTT.DisplayFormat = "########0.########"
        Me.NDJTT.Enabled = False
        Me.NDJTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NDJTT.ForeColor = System.Drawing.Color.Blue
        Me.NDJTT.Increment = 1.0R
        Me.NDJTT.Location = New System.Drawing.Point(10, 210)
        Me.NDJTT.Name = "NDJTT"
        Me.NDJTT.Size = New System.Drawing.Size(130, 22)
        Me.NDJTT.TabIndex = 480
        Me.NDJTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.NDJTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'ALTT
        '
        Me.ALTT.BackColor = System.Drawing.Color.Transparent
        Me.ALTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.ALTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTT.DisplayFormat = "########0.########"
        Me.ALTT.Enabled = False
        Me.ALTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTT.ForeColor = System.Drawing.Color.Blue
        Me.ALTT.Increment = 1.0R
        Me.ALTT.Location = New System.Drawing.Point(10, 330)
        Me.ALTT.Name = "ALTT"
        Me.ALTT.Size = New System.Drawing.Size(130, 22)
        Me.ALTT.TabIndex = 483
        Me.ALTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.ALTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'AMTT
        '
        Me.AMTT.BackColor = System.Drawing.Color.Transparent
        Me.AMTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AMTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AMTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AMTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.AMTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AMTT.DisplayFormat = "########0.########"
        Me.AMTT.Enabled = False
        Me.AMTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMTT.ForeColor = System.Drawing.Color.Blue
        Me.AMTT.Increment = 1.0R
        Me.AMTT.Location = New System.Drawing.Point(10, 250)
        Me.AMTT.Name = "AMTT"
        Me.AMTT.Size = New System.Drawing.Size(130, 22)
        Me.AMTT.TabIndex = 481
        Me.AMTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.AMTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'NMTT
        '
        Me.NMTT.BackColor = System.Drawing.Color.Transparent
        Me.NMTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NMTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NMTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NMTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NMTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NMTT.DisplayFormat = "########0.########"
        Me.NMTT.Enabled = False
        Me.NMTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMTT.ForeColor = System.Drawing.Color.Blue
        Me.NMTT.Increment = 1.0R
        Me.NMTT.Location = New System.Drawing.Point(10, 290)
        Me.NMTT.Name = "NMTT"
        Me.NMTT.Size = New System.Drawing.Size(130, 22)
        Me.NMTT.TabIndex = 482
        Me.NMTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.NMTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonHeaderGroup78
        '
        Me.KryptonHeaderGroup78.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup78.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup78.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup78.Name = "KryptonHeaderGroup78"
        '
        'KryptonHeaderGroup78.Panel
        '
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX174)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX182)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX181)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX183)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX180)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX184)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX179)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX178)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX177)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX176)
        Me.KryptonHeaderGroup78.Panel.Controls.Add(Me.LabelX175)
        Me.KryptonHeaderGroup78.Size = New System.Drawing.Size(70, 510)
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup78.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup78.TabIndex = 661
        Me.KryptonHeaderGroup78.Tag = ""
        Me.KryptonHeaderGroup78.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup78.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup78.ValuesSecondary.Heading = "Values"
        '
        'LabelX174
        '
        Me.LabelX174.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX174.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX174.Location = New System.Drawing.Point(10, 10)
        Me.LabelX174.Name = "LabelX174"
        Me.LabelX174.Size = New System.Drawing.Size(27, 18)
        Me.LabelX174.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX174.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX174.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX174.TabIndex = 456
        Me.LabelX174.Values.Text = "NG"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 492
        Me.KryptonLabel9.Values.Text = "AD'"
        '
        'LabelX182
        '
        Me.LabelX182.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX182.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX182.Location = New System.Drawing.Point(10, 370)
        Me.LabelX182.Name = "LabelX182"
        Me.LabelX182.Size = New System.Drawing.Size(25, 18)
        Me.LabelX182.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX182.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX182.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX182.TabIndex = 464
        Me.LabelX182.Values.Text = "NL"
        '
        'LabelX181
        '
        Me.LabelX181.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX181.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX181.Location = New System.Drawing.Point(10, 330)
        Me.LabelX181.Name = "LabelX181"
        Me.LabelX181.Size = New System.Drawing.Size(24, 18)
        Me.LabelX181.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX181.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX181.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX181.TabIndex = 463
        Me.LabelX181.Values.Text = "AL"
        '
        'LabelX183
        '
        Me.LabelX183.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX183.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX183.Location = New System.Drawing.Point(10, 410)
        Me.LabelX183.Name = "LabelX183"
        Me.LabelX183.Size = New System.Drawing.Size(23, 18)
        Me.LabelX183.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX183.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX183.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX183.TabIndex = 465
        Me.LabelX183.Values.Text = "AI"
        '
        'LabelX180
        '
        Me.LabelX180.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX180.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX180.Location = New System.Drawing.Point(10, 290)
        Me.LabelX180.Name = "LabelX180"
        Me.LabelX180.Size = New System.Drawing.Size(28, 18)
        Me.LabelX180.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX180.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX180.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX180.TabIndex = 462
        Me.LabelX180.Values.Text = "NM"
        '
        'LabelX184
        '
        Me.LabelX184.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX184.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX184.Location = New System.Drawing.Point(10, 450)
        Me.LabelX184.Name = "LabelX184"
        Me.LabelX184.Size = New System.Drawing.Size(23, 18)
        Me.LabelX184.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX184.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX184.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX184.TabIndex = 466
        Me.LabelX184.Values.Text = "NI"
        '
        'LabelX179
        '
        Me.LabelX179.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX179.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX179.Location = New System.Drawing.Point(10, 250)
        Me.LabelX179.Name = "LabelX179"
        Me.LabelX179.Size = New System.Drawing.Size(27, 18)
        Me.LabelX179.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX179.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX179.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX179.TabIndex = 461
        Me.LabelX179.Values.Text = "AM"
        '
        'LabelX178
        '
        Me.LabelX178.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX178.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX178.Location = New System.Drawing.Point(10, 210)
        Me.LabelX178.Name = "LabelX178"
        Me.LabelX178.Size = New System.Drawing.Size(32, 18)
        Me.LabelX178.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX178.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX178.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX178.TabIndex = 460
        Me.LabelX178.Values.Text = "NDJ"
        '
        'LabelX177
        '
        Me.LabelX177.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX177.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX177.Location = New System.Drawing.Point(10, 170)
        Me.LabelX177.Name = "LabelX177"
        Me.LabelX177.Size = New System.Drawing.Size(31, 18)
        Me.LabelX177.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX177.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX177.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX177.TabIndex = 459
        Me.LabelX177.Values.Text = "ADJ"
        '
        'LabelX176
        '
        Me.LabelX176.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX176.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX176.Location = New System.Drawing.Point(10, 130)
        Me.LabelX176.Name = "LabelX176"
        Me.LabelX176.Size = New System.Drawing.Size(27, 18)
        Me.LabelX176.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX176.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX176.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX176.TabIndex = 458
        Me.LabelX176.Values.Text = "ND"
        '
        'LabelX175
        '
        Me.LabelX175.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX175.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX175.Location = New System.Drawing.Point(10, 50)
        Me.LabelX175.Name = "LabelX175"
        Me.LabelX175.Size = New System.Drawing.Size(26, 18)
        Me.LabelX175.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX175.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX175.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX175.TabIndex = 457
        Me.LabelX175.Values.Text = "AD"
        '
        'ProbabilityAssessmentTabTT
        '
        Me.ProbabilityAssessmentTabTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ProbabilityAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup80)
        Me.ProbabilityAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup16)
        Me.ProbabilityAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup81)
        Me.ProbabilityAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup82)
        Me.ProbabilityAssessmentTabTT.Flags = 65534
        Me.ProbabilityAssessmentTabTT.LastVisibleSet = True
        Me.ProbabilityAssessmentTabTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ProbabilityAssessmentTabTT.Name = "ProbabilityAssessmentTabTT"
        Me.ProbabilityAssessmentTabTT.Size = New System.Drawing.Size(877, 530)
        Me.ProbabilityAssessmentTabTT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.ProbabilityAssessmentTabTT.Text = "Probability Assessment"
        Me.ProbabilityAssessmentTabTT.TextDescription = ""
        Me.ProbabilityAssessmentTabTT.TextTitle = ""
        Me.ProbabilityAssessmentTabTT.ToolTipTitle = "Page ToolTip"
        Me.ProbabilityAssessmentTabTT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'KryptonHeaderGroup80
        '
        Me.KryptonHeaderGroup80.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup80.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup80.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup80.Name = "KryptonHeaderGroup80"
        '
        'KryptonHeaderGroup80.Panel
        '
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX216)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX217)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX218)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX219)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX220)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX221)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX223)
        Me.KryptonHeaderGroup80.Panel.Controls.Add(Me.LabelX222)
        Me.KryptonHeaderGroup80.Size = New System.Drawing.Size(90, 460)
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup80.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup80.TabIndex = 662
        Me.KryptonHeaderGroup80.Tag = ""
        Me.KryptonHeaderGroup80.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup80.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup80.ValuesSecondary.Heading = "Values"
        '
        'LabelX216
        '
        Me.LabelX216.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX216.ForeColor = System.Drawing.Color.Black
        Me.LabelX216.Location = New System.Drawing.Point(10, 10)
        Me.LabelX216.Name = "LabelX216"
        Me.LabelX216.Size = New System.Drawing.Size(50, 18)
        Me.LabelX216.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX216.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX216.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX216.TabIndex = 430
        Me.LabelX216.Values.Text = "Eq. B.1"
        '
        'LabelX217
        '
        Me.LabelX217.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX217.ForeColor = System.Drawing.Color.Black
        Me.LabelX217.Location = New System.Drawing.Point(10, 60)
        Me.LabelX217.Name = "LabelX217"
        Me.LabelX217.Size = New System.Drawing.Size(50, 18)
        Me.LabelX217.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX217.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX217.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX217.TabIndex = 431
        Me.LabelX217.Values.Text = "Eq. B.2"
        '
        'LabelX218
        '
        Me.LabelX218.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX218.ForeColor = System.Drawing.Color.Black
        Me.LabelX218.Location = New System.Drawing.Point(10, 110)
        Me.LabelX218.Name = "LabelX218"
        Me.LabelX218.Size = New System.Drawing.Size(50, 18)
        Me.LabelX218.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX218.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX218.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX218.TabIndex = 432
        Me.LabelX218.Values.Text = "Eq. B.4"
        '
        'LabelX219
        '
        Me.LabelX219.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX219.ForeColor = System.Drawing.Color.Black
        Me.LabelX219.Location = New System.Drawing.Point(10, 160)
        Me.LabelX219.Name = "LabelX219"
        Me.LabelX219.Size = New System.Drawing.Size(50, 18)
        Me.LabelX219.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX219.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX219.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX219.TabIndex = 433
        Me.LabelX219.Values.Text = "Eq. B.3"
        '
        'LabelX220
        '
        Me.LabelX220.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX220.ForeColor = System.Drawing.Color.Black
        Me.LabelX220.Location = New System.Drawing.Point(10, 210)
        Me.LabelX220.Name = "LabelX220"
        Me.LabelX220.Size = New System.Drawing.Size(50, 18)
        Me.LabelX220.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX220.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX220.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX220.TabIndex = 434
        Me.LabelX220.Values.Text = "Eq. B.8"
        '
        'LabelX221
        '
        Me.LabelX221.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX221.ForeColor = System.Drawing.Color.Black
        Me.LabelX221.Location = New System.Drawing.Point(10, 260)
        Me.LabelX221.Name = "LabelX221"
        Me.LabelX221.Size = New System.Drawing.Size(50, 18)
        Me.LabelX221.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX221.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX221.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX221.TabIndex = 435
        Me.LabelX221.Values.Text = "Eq. B.9"
        '
        'LabelX223
        '
        Me.LabelX223.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX223.ForeColor = System.Drawing.Color.Black
        Me.LabelX223.Location = New System.Drawing.Point(10, 360)
        Me.LabelX223.Name = "LabelX223"
        Me.LabelX223.Size = New System.Drawing.Size(56, 18)
        Me.LabelX223.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX223.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX223.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX223.TabIndex = 437
        Me.LabelX223.Values.Text = "Eq. B.11"
        '
        'LabelX222
        '
        Me.LabelX222.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX222.ForeColor = System.Drawing.Color.Black
        Me.LabelX222.Location = New System.Drawing.Point(10, 310)
        Me.LabelX222.Name = "LabelX222"
        Me.LabelX222.Size = New System.Drawing.Size(56, 18)
        Me.LabelX222.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX222.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX222.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX222.TabIndex = 436
        Me.LabelX222.Values.Text = "Eq. B.10"
        '
        'KryptonHeaderGroup16
        '
        Me.KryptonHeaderGroup16.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup16.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup16.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup16.Name = "KryptonHeaderGroup16"
        '
        'KryptonHeaderGroup16.Panel
        '
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX200)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX201)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX202)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX203)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX204)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX205)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX206)
        Me.KryptonHeaderGroup16.Panel.Controls.Add(Me.LabelX207)
        Me.KryptonHeaderGroup16.Size = New System.Drawing.Size(550, 460)
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup16.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup16.TabIndex = 654
        Me.KryptonHeaderGroup16.Tag = ""
        Me.KryptonHeaderGroup16.ValuesPrimary.Heading = "PROBABILITY ASSESSMENT"
        Me.KryptonHeaderGroup16.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup16.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX200
        '
        Me.LabelX200.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX200.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX200.Location = New System.Drawing.Point(10, 10)
        Me.LabelX200.Name = "LabelX200"
        Me.LabelX200.Size = New System.Drawing.Size(477, 18)
        Me.LabelX200.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX200.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX200.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX200.TabIndex = 414
        Me.LabelX200.Values.Text = "Probability that a flash TO structure will cause injury to living beings by elec" & _
    "tric shock"
        '
        'LabelX201
        '
        Me.LabelX201.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX201.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX201.Location = New System.Drawing.Point(10, 60)
        Me.LabelX201.Name = "LabelX201"
        Me.LabelX201.Size = New System.Drawing.Size(406, 18)
        Me.LabelX201.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX201.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX201.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX201.TabIndex = 415
        Me.LabelX201.Values.Text = "Probability that a flash TO structure will cause failure of internal systems"
        '
        'LabelX202
        '
        Me.LabelX202.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX202.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX202.Location = New System.Drawing.Point(10, 110)
        Me.LabelX202.Name = "LabelX202"
        Me.LabelX202.Size = New System.Drawing.Size(329, 18)
        Me.LabelX202.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX202.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX202.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX202.TabIndex = 416
        Me.LabelX202.Values.Text = "Shielding Wiring and Withstand Voltage of Internal system"
        '
        'LabelX203
        '
        Me.LabelX203.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX203.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX203.Location = New System.Drawing.Point(10, 160)
        Me.LabelX203.Name = "LabelX203"
        Me.LabelX203.Size = New System.Drawing.Size(421, 18)
        Me.LabelX203.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX203.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX203.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX203.TabIndex = 417
        Me.LabelX203.Values.Text = "Probability that a flash NEAR structure will cause failure of internal systems"
        '
        'LabelX204
        '
        Me.LabelX204.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX204.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX204.Location = New System.Drawing.Point(10, 210)
        Me.LabelX204.Name = "LabelX204"
        Me.LabelX204.Size = New System.Drawing.Size(447, 18)
        Me.LabelX204.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX204.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX204.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX204.TabIndex = 418
        Me.LabelX204.Values.Text = "Probability that a flash TO line will cause injury to living beings by electric s" & _
    "hock"
        '
        'LabelX205
        '
        Me.LabelX205.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX205.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX205.Location = New System.Drawing.Point(10, 260)
        Me.LabelX205.Name = "LabelX205"
        Me.LabelX205.Size = New System.Drawing.Size(424, 18)
        Me.LabelX205.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX205.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX205.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX205.TabIndex = 419
        Me.LabelX205.Values.Text = "Probability of physical damage to a structure - flashes TO a connnected line"
        '
        'LabelX206
        '
        Me.LabelX206.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX206.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX206.Location = New System.Drawing.Point(10, 310)
        Me.LabelX206.Name = "LabelX206"
        Me.LabelX206.Size = New System.Drawing.Size(379, 18)
        Me.LabelX206.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX206.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX206.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX206.TabIndex = 420
        Me.LabelX206.Values.Text = "Probability of failure of internal systems - flashes TO connected line"
        '
        'LabelX207
        '
        Me.LabelX207.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX207.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX207.Location = New System.Drawing.Point(10, 360)
        Me.LabelX207.Name = "LabelX207"
        Me.LabelX207.Size = New System.Drawing.Size(393, 18)
        Me.LabelX207.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX207.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX207.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX207.TabIndex = 421
        Me.LabelX207.Values.Text = "Probability of failure of internal systems - flashes NEAR connected line"
        '
        'KryptonHeaderGroup81
        '
        Me.KryptonHeaderGroup81.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup81.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup81.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup81.Name = "KryptonHeaderGroup81"
        '
        'KryptonHeaderGroup81.Panel
        '
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX208)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX213)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX212)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX215)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX211)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX214)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX210)
        Me.KryptonHeaderGroup81.Panel.Controls.Add(Me.LabelX209)
    End Sub

End Class
