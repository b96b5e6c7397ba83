Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.RWServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RWServiceTT.DisplayFormat = "########0.########"
        Me.RWServiceTT.Enabled = False
        Me.RWServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RWServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RWServiceTT.Increment = 1.0R
        Me.RWServiceTT.Location = New System.Drawing.Point(10, 130)
        Me.RWServiceTT.MinValue = 0R
        Me.RWServiceTT.Name = "RWServiceTT"
        Me.RWServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RWServiceTT.TabIndex = 534
        Me.RWServiceTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RWServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RWServiceTT.WatermarkText = "N.A."
        '
        'R1ServiceTT
        '
        Me.R1ServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.R1ServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.R1ServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.R1ServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.R1ServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.R1ServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.R1ServiceTT.DisplayFormat = "########0.########"
        Me.R1ServiceTT.Enabled = False
        Me.R1ServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R1ServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.R1ServiceTT.Increment = 1.0R
        Me.R1ServiceTT.Location = New System.Drawing.Point(10, 190)
        Me.R1ServiceTT.MinValue = 0R
        Me.R1ServiceTT.Name = "R1ServiceTT"
        Me.R1ServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.R1ServiceTT.TabIndex = 536
        Me.R1ServiceTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.R1ServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.R1ServiceTT.WatermarkText = "N.A."
        '
        'RZServiceTT
        '
        Me.RZServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RZServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RZServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RZServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RZServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RZServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RZServiceTT.DisplayFormat = "########0.########"
        Me.RZServiceTT.Enabled = False
        Me.RZServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RZServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RZServiceTT.Increment = 1.0R
        Me.RZServiceTT.Location = New System.Drawing.Point(10, 160)
        Me.RZServiceTT.MinValue = 0R
        Me.RZServiceTT.Name = "RZServiceTT"
        Me.RZServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RZServiceTT.TabIndex = 535
        Me.RZServiceTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RZServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RZServiceTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup92
        '
        Me.KryptonHeaderGroup92.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup92.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup92.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup92.Name = "KryptonHeaderGroup92"
        '
        'KryptonHeaderGroup92.Panel
        '
        Me.KryptonHeaderGroup92.Panel.Controls.Add(Me.LabelX249)
        Me.KryptonHeaderGroup92.Panel.Controls.Add(Me.LabelX248)
        Me.KryptonHeaderGroup92.Size = New System.Drawing.Size(90, 90)
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup92.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup92.TabIndex = 689
        Me.KryptonHeaderGroup92.Tag = ""
        Me.KryptonHeaderGroup92.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup92.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup92.ValuesSecondary.Heading = "Values"
        '
        'LabelX249
        '
        Me.LabelX249.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX249.ForeColor = System.Drawing.Color.Black
        Me.LabelX249.Location = New System.Drawing.Point(10, 10)
        Me.LabelX249.Name = "LabelX249"
        Me.LabelX249.Size = New System.Drawing.Size(50, 18)
        Me.LabelX249.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX249.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX249.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX249.TabIndex = 437
        Me.LabelX249.Values.Text = "Eq. C.7"
        '
        'LabelX248
        '
        Me.LabelX248.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX248.ForeColor = System.Drawing.Color.Black
        Me.LabelX248.Location = New System.Drawing.Point(10, 40)
        Me.LabelX248.Name = "LabelX248"
        Me.LabelX248.Size = New System.Drawing.Size(50, 18)
        Me.LabelX248.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX248.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX248.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX248.TabIndex = 438
        Me.LabelX248.Values.Text = "Eq. C.8"
        '
        'KryptonHeaderGroup93
        '
        Me.KryptonHeaderGroup93.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup93.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup93.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup93.Name = "KryptonHeaderGroup93"
        '
        'KryptonHeaderGroup93.Panel
        '
        Me.KryptonHeaderGroup93.Panel.Controls.Add(Me.LabelX243)
        Me.KryptonHeaderGroup93.Panel.Controls.Add(Me.LabelX242)
        Me.KryptonHeaderGroup93.Size = New System.Drawing.Size(70, 90)
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup93.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup93.TabIndex = 688
        Me.KryptonHeaderGroup93.Tag = ""
        Me.KryptonHeaderGroup93.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup93.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup93.ValuesSecondary.Heading = "Values"
        '
        'LabelX243
        '
        Me.LabelX243.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX243.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX243.Location = New System.Drawing.Point(10, 10)
        Me.LabelX243.Name = "LabelX243"
        Me.LabelX243.Size = New System.Drawing.Size(26, 18)
        Me.LabelX243.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX243.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX243.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX243.TabIndex = 431
        Me.LabelX243.Values.Text = "D2"
        '
        'LabelX242
        '
        Me.LabelX242.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX242.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX242.Location = New System.Drawing.Point(10, 40)
        Me.LabelX242.Name = "LabelX242"
        Me.LabelX242.Size = New System.Drawing.Size(26, 18)
        Me.LabelX242.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX242.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX242.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX242.TabIndex = 432
        Me.LabelX242.Values.Text = "D3"
        '
        'KryptonHeaderGroup94
        '
        Me.KryptonHeaderGroup94.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup94.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup94.Location = New System.Drawing.Point(560, 10)
        Me.KryptonHeaderGroup94.Name = "KryptonHeaderGroup94"
        '
        'KryptonHeaderGroup94.Panel
        '
        Me.KryptonHeaderGroup94.Panel.Controls.Add(Me.D2ServiceTT)
        Me.KryptonHeaderGroup94.Panel.Controls.Add(Me.D3ServiceTT)
        Me.KryptonHeaderGroup94.Size = New System.Drawing.Size(150, 90)
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup94.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup94.TabIndex = 687
        Me.KryptonHeaderGroup94.Tag = ""
        Me.KryptonHeaderGroup94.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup94.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup94.ValuesSecondary.Heading = "Values"
        '
        'D2ServiceTT
        '
        Me.D2ServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.D2ServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D2ServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D2ServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D2ServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D2ServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D2ServiceTT.DisplayFormat = "########0.########"
        Me.D2ServiceTT.Enabled = False
        Me.D2ServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2ServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.D2ServiceTT.Increment = 1.0R
        Me.D2ServiceTT.Location = New System.Drawing.Point(10, 10)
        Me.D2ServiceTT.MinValue = 0R
        Me.D2ServiceTT.Name = "D2ServiceTT"
        Me.D2ServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.D2ServiceTT.TabIndex = 444
        Me.D2ServiceTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D2ServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D2ServiceTT.WatermarkText = "N.A."
        '
        'D3ServiceTT
        '
        Me.D3ServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.D3ServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D3ServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D3ServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D3ServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D3ServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D3ServiceTT.DisplayFormat = "########0.########"
        Me.D3ServiceTT.Enabled = False
        Me.D3ServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3ServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.D3ServiceTT.Increment = 1.0R
        Me.D3ServiceTT.Location = New System.Drawing.Point(10, 40)
        Me.D3ServiceTT.MinValue = 0R
        Me.D3ServiceTT.Name = "D3ServiceTT"
        Me.D3ServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.D3ServiceTT.TabIndex = 445
        Me.D3ServiceTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D3ServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D3ServiceTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup20
        '
        Me.KryptonHeaderGroup20.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup20.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup20.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup20.Name = "KryptonHeaderGroup20"
        '
        'KryptonHeaderGroup20.Panel
        '
        Me.KryptonHeaderGroup20.Panel.Controls.Add(Me.LabelX234)
        Me.KryptonHeaderGroup20.Panel.Controls.Add(Me.LabelX235)
        Me.KryptonHeaderGroup20.Size = New System.Drawing.Size(550, 90)
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup20.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup20.TabIndex = 686
        Me.KryptonHeaderGroup20.Tag = ""
        Me.KryptonHeaderGroup20.ValuesPrimary.Heading = "LOSS TO PUBLIC SERVICES-L2 "
        Me.KryptonHeaderGroup20.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup20.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX234
        '
        Me.LabelX234.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX234.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX234.Location = New System.Drawing.Point(10, 10)
        Me.LabelX234.Name = "LabelX234"
        Me.LabelX234.Size = New System.Drawing.Size(295, 18)
        Me.LabelX234.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX234.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX234.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX234.TabIndex = 421
        Me.LabelX234.Values.Text = "Loss in structure related to physical damage (LB,LV)"
        '
        'LabelX235
        '
        Me.LabelX235.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX235.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX235.Location = New System.Drawing.Point(10, 40)
        Me.LabelX235.Name = "LabelX235"
        Me.LabelX235.Size = New System.Drawing.Size(323, 18)
        Me.LabelX235.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX235.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX235.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX235.TabIndex = 422
        Me.LabelX235.Values.Text = "Loss related to failure of internal systems  (LC,LM,LW,LZ)"
        '
        'LosAssessmentHeritageTabTT
        '
        Me.LosAssessmentHeritageTabTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.CONCLUSIONHeritageTT)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup43)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup44)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup83)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup84)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup86)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup87)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup88)
        Me.LosAssessmentHeritageTabTT.Controls.Add(Me.KryptonHeaderGroup19)
        Me.LosAssessmentHeritageTabTT.Flags = 65534
        Me.LosAssessmentHeritageTabTT.LastVisibleSet = True
        Me.LosAssessmentHeritageTabTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.LosAssessmentHeritageTabTT.Name = "LosAssessmentHeritageTabTT"
        Me.LosAssessmentHeritageTabTT.Size = New System.Drawing.Size(877, 530)
        Me.LosAssessmentHeritageTabTT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.LosAssessmentHeritageTabTT.Text = "Loss Assessment"
        Me.LosAssessmentHeritageTabTT.TextDescription = ""
        Me.LosAssessmentHeritageTabTT.TextTitle = ""
        Me.LosAssessmentHeritageTabTT.ToolTipTitle = "Page ToolTip"
        Me.LosAssessmentHeritageTabTT.UniqueName = "FFB6EE72AC434A09828E37398921F86E"
        '
        'KryptonHeaderGroup43
        '
        Me.KryptonHeaderGroup43.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup43.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup43.Location = New System.Drawing.Point(780, 70)
        Me.KryptonHeaderGroup43.Name = "KryptonHeaderGroup43"
        '
        'KryptonHeaderGroup43.Panel
        '
        Me.KryptonHeaderGroup43.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonHeaderGroup43.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonHeaderGroup43.Panel.Controls.Add(Me.KryptonLabel55)
        Me.KryptonHeaderGroup43.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonHeaderGroup43.Size = New System.Drawing.Size(90, 190)
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup43.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup43.TabIndex = 686
        Me.KryptonHeaderGroup43.Tag = ""
        Me.KryptonHeaderGroup43.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup43.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup43.ValuesSecondary.Heading = "Values"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel50.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.TabIndex = 519
        Me.KryptonLabel50.Values.Text = "Eq. 7"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel52.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel52.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(51, 18)
        Me.KryptonLabel52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 527
        Me.KryptonLabel52.Values.Text = "Table 4"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel55.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 523
        Me.KryptonLabel55.Values.Text = "Eq. 11"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel58.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel58.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel58.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel58.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 526
        Me.KryptonLabel58.Values.Text = "Eq. 1"
        '
        'KryptonHeaderGroup44
        '
        Me.KryptonHeaderGroup44.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup44.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup44.Location = New System.Drawing.Point(710, 70)
        Me.KryptonHeaderGroup44.Name = "KryptonHeaderGroup44"
        '
        'KryptonHeaderGroup44.Panel
        '
        Me.KryptonHeaderGroup44.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonHeaderGroup44.Panel.Controls.Add(Me.KryptonLabel63)
        Me.KryptonHeaderGroup44.Panel.Controls.Add(Me.KryptonLabel64)
        Me.KryptonHeaderGroup44.Panel.Controls.Add(Me.KryptonLabel68)
        Me.KryptonHeaderGroup44.Size = New System.Drawing.Size(70, 190)
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup44.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup44.TabIndex = 685
        Me.KryptonHeaderGroup44.Tag = ""
        Me.KryptonHeaderGroup44.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup44.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup44.ValuesSecondary.Heading = "Values"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel60.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel60.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.TabIndex = 517
        Me.KryptonLabel60.Values.Text = "RT"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel63.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel63.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel63.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.TabIndex = 516
        Me.KryptonLabel63.Values.Text = "R1"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel64.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel64.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(26, 18)
        Me.KryptonLabel64.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel64.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.TabIndex = 513
        Me.KryptonLabel64.Values.Text = "RV"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel68.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel68.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.TabIndex = 509
        Me.KryptonLabel68.Values.Text = "RB"
        '
        'KryptonHeaderGroup83
        '
        Me.KryptonHeaderGroup83.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup83.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup83.Location = New System.Drawing.Point(10, 70)
        Me.KryptonHeaderGroup83.Name = "KryptonHeaderGroup83"
        '
        'KryptonHeaderGroup83.Panel
        '
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.RTOLHeritageTT)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.KryptonLabel69)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.KryptonLabel70)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.Line2)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.KryptonLabel72)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.KryptonLabel76)
        Me.KryptonHeaderGroup83.Panel.Controls.Add(Me.KryptonLabel79)
        Me.KryptonHeaderGroup83.Size = New System.Drawing.Size(551, 190)
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup83.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup83.TabIndex = 683
        Me.KryptonHeaderGroup83.Tag = ""
        Me.KryptonHeaderGroup83.ValuesPrimary.Heading = "RISK OF LOSS TO ECONOMY-L4"
        Me.KryptonHeaderGroup83.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup83.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel69.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel69.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(105, 18)
        Me.KryptonLabel69.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel69.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.TabIndex = 504
        Me.KryptonLabel69.Values.Text = "TOLERABLE RISK"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel70.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel70.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(85, 18)
        Me.KryptonLabel70.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel70.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.TabIndex = 506
        Me.KryptonLabel70.Values.Text = "CONCLUSION"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.Location = New System.Drawing.Point(0, 510)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(880, 1)
        Me.Line2.TabIndex = 541
        Me.Line2.Text = "Line2"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel72.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel72.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(321, 18)
        Me.KryptonLabel72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.TabIndex = 496
        Me.KryptonLabel72.Values.Text = "Physical damage to a structure - Flashes to the Structure"
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel76.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel76.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(316, 18)
        Me.KryptonLabel76.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel76.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.TabIndex = 500
        Me.KryptonLabel76.Values.Text = "Physical damage to structure - Flashes to Incoming Line"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel79.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel79.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(269, 18)
        Me.KryptonLabel79.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel79.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.TabIndex = 503
        Me.KryptonLabel79.Values.Text = "RISK OF LOSS OF HUMAN LIFE IN STRUCTURE"
        '
        'KryptonHeaderGroup84
        '
        Me.KryptonHeaderGroup84.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup84.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup84.Location = New System.Drawing.Point(560, 70)
        Me.KryptonHeaderGroup84.Name = "KryptonHeaderGroup84"
        '
        'KryptonHeaderGroup84.Panel
        '
        Me.KryptonHeaderGroup84.Panel.Controls.Add(Me.RBHeritageTT)
        Me.KryptonHeaderGroup84.Panel.Controls.Add(Me.RTHeritageTT)
        Me.KryptonHeaderGroup84.Panel.Controls.Add(Me.RVHeritageTT)
        Me.KryptonHeaderGroup84.Panel.Controls.Add(Me.R1HeritageTT)
        Me.KryptonHeaderGroup84.Size = New System.Drawing.Size(150, 190)
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup84.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup84.TabIndex = 684
        Me.KryptonHeaderGroup84.Tag = ""
        Me.KryptonHeaderGroup84.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup84.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup84.ValuesSecondary.Heading = "Values"
        '
        'RBHeritageTT
        '
        Me.RBHeritageTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RBHeritageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RBHeritageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RBHeritageTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RBHeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RBHeritageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RBHeritageTT.DisplayFormat = "########0.########"
        Me.RBHeritageTT.Enabled = False
        Me.RBHeritageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBHeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.RBHeritageTT.Increment = 1.0R
        Me.RBHeritageTT.Location = New System.Drawing.Point(10, 10)
        Me.RBHeritageTT.MinValue = 0R
        Me.RBHeritageTT.Name = "RBHeritageTT"
        Me.RBHeritageTT.Size = New System.Drawing.Size(130, 22)
        Me.RBHeritageTT.TabIndex = 529
        Me.RBHeritageTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RBHeritageTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RBHeritageTT.WatermarkText = "N.A."
        '
        'RTHeritageTT
        '
        Me.RTHeritageTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RTHeritageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RTHeritageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTHeritageTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RTHeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTHeritageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RTHeritageTT.DisplayFormat = "########0.########"
        Me.RTHeritageTT.Enabled = False
        Me.RTHeritageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTHeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.RTHeritageTT.Increment = 1.0R
    End Sub
End Class
