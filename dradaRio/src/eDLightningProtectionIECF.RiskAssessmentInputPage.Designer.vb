Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.LabelX60.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX60.TabIndex = 383
        Me.LabelX60.Values.Text = "Protection Measures against Touch and Step Voltages  to human " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beings for flash to entering I/C line"
        '
        'LabelX61
        '
        Me.LabelX61.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX61.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX61.Location = New System.Drawing.Point(10, 70)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(279, 18)
        Me.LabelX61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX61.TabIndex = 384
        Me.LabelX61.Values.Text = "SPD System Installation at entering incoming line"
        '
        'LabelX62
        '
        Me.LabelX62.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX62.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX62.Location = New System.Drawing.Point(10, 100)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(237, 18)
        Me.LabelX62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX62.TabIndex = 385
        Me.LabelX62.Values.Text = "Routing, Shielding and Bonding Condition"
        '
        'KryptonHeaderGroup11
        '
        Me.KryptonHeaderGroup11.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup11.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup11.Location = New System.Drawing.Point(9, 440)
        Me.KryptonHeaderGroup11.Name = "KryptonHeaderGroup11"
        '
        'KryptonHeaderGroup11.Panel
        '
        Me.KryptonHeaderGroup11.Panel.Controls.Add(Me.LabelX64)
        Me.KryptonHeaderGroup11.Size = New System.Drawing.Size(401, 70)
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup11.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup11.TabIndex = 650
        Me.KryptonHeaderGroup11.Tag = ""
        Me.KryptonHeaderGroup11.ValuesPrimary.Heading = "FLASH NEAR I/C LINE"
        Me.KryptonHeaderGroup11.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup11.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX64
        '
        Me.LabelX64.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX64.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX64.Location = New System.Drawing.Point(10, 10)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(282, 18)
        Me.LabelX64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX64.TabIndex = 388
        Me.LabelX64.Values.Text = "Incoming line type and impulse withstand voltage"
        '
        'RiskAssessmentTabT
        '
        Me.RiskAssessmentTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup73)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup74)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup75)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup76)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup69)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup70)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup71)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup72)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup65)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup66)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup67)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup68)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup61)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup62)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup63)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup64)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup8)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup12)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup13)
        Me.RiskAssessmentTabT.Controls.Add(Me.KryptonHeaderGroup14)
        Me.RiskAssessmentTabT.Flags = 65534
        Me.RiskAssessmentTabT.LastVisibleSet = True
        Me.RiskAssessmentTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RiskAssessmentTabT.Name = "RiskAssessmentTabT"
        Me.RiskAssessmentTabT.Size = New System.Drawing.Size(877, 530)
        Me.RiskAssessmentTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.RiskAssessmentTabT.Text = "Risk Assessment"
        Me.RiskAssessmentTabT.TextTitle = ""
        Me.RiskAssessmentTabT.ToolTipTitle = "Page ToolTip"
        Me.RiskAssessmentTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'KryptonHeaderGroup73
        '
        Me.KryptonHeaderGroup73.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup73.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup73.Location = New System.Drawing.Point(780, 400)
        Me.KryptonHeaderGroup73.Name = "KryptonHeaderGroup73"
        '
        'KryptonHeaderGroup73.Panel
        '
        Me.KryptonHeaderGroup73.Panel.Controls.Add(Me.eDKLEquipmentID6)
        Me.KryptonHeaderGroup73.Panel.Controls.Add(Me.eDKLEquipmentID7)
        Me.KryptonHeaderGroup73.Panel.Controls.Add(Me.eDKLEquipmentID8)
        Me.KryptonHeaderGroup73.Size = New System.Drawing.Size(86, 120)
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup73.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup73.TabIndex = 671
        Me.KryptonHeaderGroup73.Tag = ""
        Me.KryptonHeaderGroup73.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup73.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup73.ValuesSecondary.Heading = "Values"
        '
        'eDKLEquipmentID6
        '
        Me.eDKLEquipmentID6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID6.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID6.Location = New System.Drawing.Point(10, 10)
        Me.eDKLEquipmentID6.Name = "eDKLEquipmentID6"
        Me.eDKLEquipmentID6.Size = New System.Drawing.Size(69, 18)
        Me.eDKLEquipmentID6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID6.TabIndex = 457
        Me.eDKLEquipmentID6.Values.Text = "Table C.12"
        '
        'eDKLEquipmentID7
        '
        Me.eDKLEquipmentID7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID7.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID7.Location = New System.Drawing.Point(10, 40)
        Me.eDKLEquipmentID7.Name = "eDKLEquipmentID7"
        Me.eDKLEquipmentID7.Size = New System.Drawing.Size(69, 18)
        Me.eDKLEquipmentID7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID7.TabIndex = 458
        Me.eDKLEquipmentID7.Values.Text = "Table C.12"
        '
        'eDKLEquipmentID8
        '
        Me.eDKLEquipmentID8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID8.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID8.Location = New System.Drawing.Point(10, 70)
        Me.eDKLEquipmentID8.Name = "eDKLEquipmentID8"
        Me.eDKLEquipmentID8.Size = New System.Drawing.Size(69, 18)
        Me.eDKLEquipmentID8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID8.TabIndex = 459
        Me.eDKLEquipmentID8.Values.Text = "Table C.12"
        '
        'KryptonHeaderGroup74
        '
        Me.KryptonHeaderGroup74.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup74.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup74.Location = New System.Drawing.Point(710, 400)
        Me.KryptonHeaderGroup74.Name = "KryptonHeaderGroup74"
        '
        'KryptonHeaderGroup74.Panel
        '
        Me.KryptonHeaderGroup74.Panel.Controls.Add(Me.eDKLRevisionNo5)
        Me.KryptonHeaderGroup74.Panel.Controls.Add(Me.eDKLRevisionNo7)
        Me.KryptonHeaderGroup74.Panel.Controls.Add(Me.eDKLRevisionNo6)
        Me.KryptonHeaderGroup74.Size = New System.Drawing.Size(70, 120)
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup74.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup74.TabIndex = 670
        Me.KryptonHeaderGroup74.Tag = ""
        Me.KryptonHeaderGroup74.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup74.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup74.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionNo5
        '
        Me.eDKLRevisionNo5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo5.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo5.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionNo5.Name = "eDKLRevisionNo5"
        Me.eDKLRevisionNo5.Size = New System.Drawing.Size(31, 18)
        Me.eDKLRevisionNo5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo5.TabIndex = 444
        Me.eDKLRevisionNo5.Values.Text = "LT4"
        '
        'eDKLRevisionNo7
        '
        Me.eDKLRevisionNo7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo7.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo7.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRevisionNo7.Name = "eDKLRevisionNo7"
        Me.eDKLRevisionNo7.Size = New System.Drawing.Size(32, 18)
        Me.eDKLRevisionNo7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo7.TabIndex = 446
        Me.eDKLRevisionNo7.Values.Text = "LO4"
        '
        'eDKLRevisionNo6
        '
        Me.eDKLRevisionNo6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo6.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo6.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRevisionNo6.Name = "eDKLRevisionNo6"
        Me.eDKLRevisionNo6.Size = New System.Drawing.Size(30, 18)
        Me.eDKLRevisionNo6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo6.TabIndex = 445
        Me.eDKLRevisionNo6.Values.Text = "LF4"
        '
        'KryptonHeaderGroup75
        '
        Me.KryptonHeaderGroup75.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup75.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup75.Location = New System.Drawing.Point(610, 400)
        Me.KryptonHeaderGroup75.Name = "KryptonHeaderGroup75"
        '
        'KryptonHeaderGroup75.Panel
        '
        Me.KryptonHeaderGroup75.Panel.Controls.Add(Me.LT4)
        Me.KryptonHeaderGroup75.Panel.Controls.Add(Me.LO4)
        Me.KryptonHeaderGroup75.Panel.Controls.Add(Me.LF4)
        Me.KryptonHeaderGroup75.Size = New System.Drawing.Size(100, 120)
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup75.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup75.TabIndex = 669
        Me.KryptonHeaderGroup75.Tag = ""
        Me.KryptonHeaderGroup75.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup75.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup75.ValuesSecondary.Heading = "Values"
        '
        'LT4
        '
        Me.LT4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LT4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LT4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LT4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LT4.DisabledBackColor = System.Drawing.Color.Silver
        Me.LT4.DisabledForeColor = System.Drawing.Color.Blue
        Me.LT4.DisplayFormat = "### ### ##0.00000"
        Me.LT4.Enabled = False
        Me.LT4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT4.ForeColor = System.Drawing.Color.Blue
        Me.LT4.Increment = 1.0R
        Me.LT4.Location = New System.Drawing.Point(10, 10)
        Me.LT4.Name = "LT4"
        Me.LT4.Size = New System.Drawing.Size(80, 22)
        Me.LT4.TabIndex = 431
        Me.LT4.Value = 1.0R
        Me.LT4.WatermarkColor = System.Drawing.Color.Blue
        '
        'LO4
        '
        Me.LO4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LO4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LO4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LO4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LO4.DisabledBackColor = System.Drawing.Color.Silver
        Me.LO4.DisabledForeColor = System.Drawing.Color.Blue
        Me.LO4.DisplayFormat = "### ### ##0.00000"
        Me.LO4.Enabled = False
        Me.LO4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO4.ForeColor = System.Drawing.Color.Blue
        Me.LO4.Increment = 1.0R
        Me.LO4.Location = New System.Drawing.Point(10, 70)
        Me.LO4.Name = "LO4"
        Me.LO4.Size = New System.Drawing.Size(80, 22)
        Me.LO4.TabIndex = 433
        Me.LO4.Value = 1.0R
        Me.LO4.WatermarkColor = System.Drawing.Color.Blue
        '
        'LF4
        '
        Me.LF4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LF4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LF4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LF4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LF4.DisabledBackColor = System.Drawing.Color.Silver
        Me.LF4.DisabledForeColor = System.Drawing.Color.Blue
        Me.LF4.DisplayFormat = "### ### ##0.00000"
        Me.LF4.Enabled = False
        Me.LF4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4.ForeColor = System.Drawing.Color.Blue
        Me.LF4.Increment = 1.0R
        Me.LF4.Location = New System.Drawing.Point(10, 40)
        Me.LF4.Name = "LF4"
        Me.LF4.Size = New System.Drawing.Size(80, 22)
        Me.LF4.TabIndex = 432
        Me.LF4.Value = 1.0R
        Me.LF4.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonHeaderGroup76
        '
        Me.KryptonHeaderGroup76.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup76.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup76.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup76.Location = New System.Drawing.Point(410, 400)
        Me.KryptonHeaderGroup76.Name = "KryptonHeaderGroup76"
        '
        'KryptonHeaderGroup76.Panel
        '
        Me.KryptonHeaderGroup76.Panel.Controls.Add(Me.LT4T)
        Me.KryptonHeaderGroup76.Panel.Controls.Add(Me.LF4T)
        Me.KryptonHeaderGroup76.Panel.Controls.Add(Me.LO4T)
        Me.KryptonHeaderGroup76.Size = New System.Drawing.Size(200, 120)
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup76.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup76.TabIndex = 668
        Me.KryptonHeaderGroup76.Tag = ""
        Me.KryptonHeaderGroup76.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup76.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup76.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup69
        '
        Me.KryptonHeaderGroup69.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup69.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup69.Location = New System.Drawing.Point(780, 340)
        Me.KryptonHeaderGroup69.Name = "KryptonHeaderGroup69"
        '
        'KryptonHeaderGroup69.Panel
        '
        Me.KryptonHeaderGroup69.Panel.Controls.Add(Me.eDKLEquipmentID5)
        Me.KryptonHeaderGroup69.Size = New System.Drawing.Size(86, 60)
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup69.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup69.TabIndex = 667
        Me.KryptonHeaderGroup69.Tag = ""
        Me.KryptonHeaderGroup69.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup69.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup69.ValuesSecondary.Heading = "Values"
        '
        'eDKLEquipmentID5
        '
        Me.eDKLEquipmentID5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID5.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID5.Location = New System.Drawing.Point(10, 10)
        Me.eDKLEquipmentID5.Name = "eDKLEquipmentID5"
        Me.eDKLEquipmentID5.Size = New System.Drawing.Size(69, 18)
        Me.eDKLEquipmentID5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID5.TabIndex = 456
        Me.eDKLEquipmentID5.Values.Text = "Table C.10"
        '
        'KryptonHeaderGroup70
        '
        Me.KryptonHeaderGroup70.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup70.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup70.Location = New System.Drawing.Point(710, 340)
        Me.KryptonHeaderGroup70.Name = "KryptonHeaderGroup70"
        '
        'KryptonHeaderGroup70.Panel
        '
        Me.KryptonHeaderGroup70.Panel.Controls.Add(Me.eDKLRevisionNo4)
        Me.KryptonHeaderGroup70.Size = New System.Drawing.Size(70, 60)
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup70.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup70.TabIndex = 666
        Me.KryptonHeaderGroup70.Tag = ""
        Me.KryptonHeaderGroup70.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup70.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup70.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionNo4
        '
        Me.eDKLRevisionNo4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo4.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo4.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionNo4.Name = "eDKLRevisionNo4"
        Me.eDKLRevisionNo4.Size = New System.Drawing.Size(30, 18)
        Me.eDKLRevisionNo4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo4.TabIndex = 443
        Me.eDKLRevisionNo4.Values.Text = "LF3"
        '
        'KryptonHeaderGroup71
        '
        Me.KryptonHeaderGroup71.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup71.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup71.Location = New System.Drawing.Point(610, 340)
        Me.KryptonHeaderGroup71.Name = "KryptonHeaderGroup71"
        '
        'KryptonHeaderGroup71.Panel
        '
        Me.KryptonHeaderGroup71.Panel.Controls.Add(Me.LF3)
        Me.KryptonHeaderGroup71.Size = New System.Drawing.Size(100, 60)
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup71.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup71.TabIndex = 665
        Me.KryptonHeaderGroup71.Tag = ""
        Me.KryptonHeaderGroup71.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup71.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup71.ValuesSecondary.Heading = "Values"
        '
        'LF3
        '
        Me.LF3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LF3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LF3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LF3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LF3.DisabledBackColor = System.Drawing.Color.Silver
        Me.LF3.DisabledForeColor = System.Drawing.Color.Blue
        Me.LF3.DisplayFormat = "### ### ##0.00000"
        Me.LF3.Enabled = False
        Me.LF3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3.ForeColor = System.Drawing.Color.Blue
        Me.LF3.Increment = 1.0R
        Me.LF3.Location = New System.Drawing.Point(10, 10)
        Me.LF3.Name = "LF3"
        Me.LF3.Size = New System.Drawing.Size(80, 22)
        Me.LF3.TabIndex = 430
        Me.LF3.Value = 1.0R
        Me.LF3.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonHeaderGroup72
        '
        Me.KryptonHeaderGroup72.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup72.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup72.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup72.Location = New System.Drawing.Point(410, 340)
        Me.KryptonHeaderGroup72.Name = "KryptonHeaderGroup72"
        '
        'KryptonHeaderGroup72.Panel
        '
        Me.KryptonHeaderGroup72.Panel.Controls.Add(Me.LF3T)
        Me.KryptonHeaderGroup72.Size = New System.Drawing.Size(200, 60)
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup72.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup72.TabIndex = 664
        Me.KryptonHeaderGroup72.Tag = ""
        Me.KryptonHeaderGroup72.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup72.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup72.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup65
        '
        Me.KryptonHeaderGroup65.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup65.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup65.Location = New System.Drawing.Point(780, 250)
        Me.KryptonHeaderGroup65.Name = "KryptonHeaderGroup65"
        '
        'KryptonHeaderGroup65.Panel
        '
        Me.KryptonHeaderGroup65.Panel.Controls.Add(Me.eDKLEquipmentID3)
        Me.KryptonHeaderGroup65.Panel.Controls.Add(Me.eDKLEquipmentID4)
        Me.KryptonHeaderGroup65.Size = New System.Drawing.Size(86, 90)
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup65.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup65.TabIndex = 663
        Me.KryptonHeaderGroup65.Tag = ""
        Me.KryptonHeaderGroup65.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup65.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup65.ValuesSecondary.Heading = "Values"
        '
        'eDKLEquipmentID3
        '
        Me.eDKLEquipmentID3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID3.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID3.Location = New System.Drawing.Point(10, 10)
        Me.eDKLEquipmentID3.Name = "eDKLEquipmentID3"
        Me.eDKLEquipmentID3.Size = New System.Drawing.Size(62, 18)
        Me.eDKLEquipmentID3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID3.TabIndex = 454
        Me.eDKLEquipmentID3.Values.Text = "Table C.8"
        '
        'eDKLEquipmentID4
        '
        Me.eDKLEquipmentID4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID4.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID4.Location = New System.Drawing.Point(10, 40)
        Me.eDKLEquipmentID4.Name = "eDKLEquipmentID4"
        Me.eDKLEquipmentID4.Size = New System.Drawing.Size(62, 18)
        Me.eDKLEquipmentID4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID4.TabIndex = 455
        Me.eDKLEquipmentID4.Values.Text = "Table C.8"
        '
        'KryptonHeaderGroup66
        '
        Me.KryptonHeaderGroup66.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup66.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup66.Location = New System.Drawing.Point(710, 250)
        Me.KryptonHeaderGroup66.Name = "KryptonHeaderGroup66"
        '
        'KryptonHeaderGroup66.Panel
        '
        Me.KryptonHeaderGroup66.Panel.Controls.Add(Me.eDKLRevisionNo2)
        Me.KryptonHeaderGroup66.Panel.Controls.Add(Me.eDKLRevisionNo3)
        Me.KryptonHeaderGroup66.Size = New System.Drawing.Size(70, 90)
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup66.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup66.TabIndex = 662
        Me.KryptonHeaderGroup66.Tag = ""
        Me.KryptonHeaderGroup66.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup66.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup66.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionNo2
        '
        Me.eDKLRevisionNo2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo2.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo2.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionNo2.Name = "eDKLRevisionNo2"
        Me.eDKLRevisionNo2.Size = New System.Drawing.Size(30, 18)
        Me.eDKLRevisionNo2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo2.TabIndex = 441
        Me.eDKLRevisionNo2.Values.Text = "LF2"
        '
        'eDKLRevisionNo3
        '
        Me.eDKLRevisionNo3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo3.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo3.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRevisionNo3.Name = "eDKLRevisionNo3"
        Me.eDKLRevisionNo3.Size = New System.Drawing.Size(32, 18)
        Me.eDKLRevisionNo3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo3.TabIndex = 442
        Me.eDKLRevisionNo3.Values.Text = "LO2"
        '
        'KryptonHeaderGroup67
        '
        Me.KryptonHeaderGroup67.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonHeaderGroup67.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup67.Location = New System.Drawing.Point(610, 250)
        Me.KryptonHeaderGroup67.Name = "KryptonHeaderGroup67"
        '
        'KryptonHeaderGroup67.Panel
        '
        Me.KryptonHeaderGroup67.Panel.Controls.Add(Me.LF2)
        Me.KryptonHeaderGroup67.Panel.Controls.Add(Me.LO2)
        Me.KryptonHeaderGroup67.Size = New System.Drawing.Size(100, 90)
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
    End Sub
End Class
