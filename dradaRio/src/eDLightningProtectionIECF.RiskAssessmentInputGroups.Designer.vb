Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup67.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup67.TabIndex = 661
        Me.KryptonHeaderGroup67.Tag = ""
        Me.KryptonHeaderGroup67.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup67.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup67.ValuesSecondary.Heading = "Values"
        Me.LF2.BackColor = System.Drawing.Color.Transparent
        Me.LF2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LF2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LF2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LF2.DisabledBackColor = System.Drawing.Color.Silver
        Me.LF2.DisabledForeColor = System.Drawing.Color.Blue
        Me.LF2.DisplayFormat = "### ### ##0.00000"
        Me.LF2.Enabled = False
        Me.LF2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF2.ForeColor = System.Drawing.Color.Blue
        Me.LF2.Increment = 1.0R
        Me.LF2.Location = New System.Drawing.Point(10, 10)
        Me.LF2.Name = "LF2"
        Me.LF2.Size = New System.Drawing.Size(80, 22)
        Me.LF2.TabIndex = 428
        Me.LF2.Value = 1.0R
        Me.LF2.WatermarkColor = System.Drawing.Color.Blue
        Me.LO2.BackColor = System.Drawing.Color.Transparent
        Me.LO2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LO2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LO2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LO2.DisabledBackColor = System.Drawing.Color.Silver
        Me.LO2.DisabledForeColor = System.Drawing.Color.Blue
        Me.LO2.DisplayFormat = "### ### ##0.00000"
        Me.LO2.Enabled = False
        Me.LO2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO2.ForeColor = System.Drawing.Color.Blue
        Me.LO2.Increment = 1.0R
        Me.LO2.Location = New System.Drawing.Point(10, 40)
        Me.LO2.Name = "LO2"
        Me.LO2.Size = New System.Drawing.Size(80, 22)
        Me.LO2.TabIndex = 429
        Me.LO2.Value = 1.0R
        Me.LO2.WatermarkColor = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup68.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup68.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup68.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup68.Location = New System.Drawing.Point(410, 250)
        Me.KryptonHeaderGroup68.Name = "KryptonHeaderGroup68"
        Me.KryptonHeaderGroup68.Panel.Controls.Add(Me.LF2T)
        Me.KryptonHeaderGroup68.Panel.Controls.Add(Me.LO2T)
        Me.KryptonHeaderGroup68.Size = New System.Drawing.Size(200, 90)
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup68.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup68.TabIndex = 660
        Me.KryptonHeaderGroup68.Tag = ""
        Me.KryptonHeaderGroup68.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup68.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup68.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonHeaderGroup61.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup61.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup61.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup61.Name = "KryptonHeaderGroup61"
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLDesignedBy9)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLDesignedBy7)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLDesignedBy6)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLEquipmentID1)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLEquipmentID0)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLDesignedBy8)
        Me.KryptonHeaderGroup61.Panel.Controls.Add(Me.eDKLEquipmentID2)
        Me.KryptonHeaderGroup61.Size = New System.Drawing.Size(86, 240)
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup61.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup61.TabIndex = 659
        Me.KryptonHeaderGroup61.Tag = ""
        Me.KryptonHeaderGroup61.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup61.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup61.ValuesSecondary.Heading = "Values"
        Me.eDKLDesignedBy9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy9.ForeColor = System.Drawing.Color.Black
        Me.eDKLDesignedBy9.Location = New System.Drawing.Point(10, 10)
        Me.eDKLDesignedBy9.Name = "eDKLDesignedBy9"
        Me.eDKLDesignedBy9.Size = New System.Drawing.Size(62, 18)
        Me.eDKLDesignedBy9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedBy9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedBy9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy9.TabIndex = 448
        Me.eDKLDesignedBy9.Values.Text = "Table C.2"
        Me.eDKLDesignedBy7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy7.ForeColor = System.Drawing.Color.Black
        Me.eDKLDesignedBy7.Location = New System.Drawing.Point(10, 130)
        Me.eDKLDesignedBy7.Name = "eDKLDesignedBy7"
        Me.eDKLDesignedBy7.Size = New System.Drawing.Size(62, 18)
        Me.eDKLDesignedBy7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedBy7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedBy7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy7.TabIndex = 451
        Me.eDKLDesignedBy7.Values.Text = "Table C.4"
        Me.eDKLDesignedBy6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy6.ForeColor = System.Drawing.Color.Black
        Me.eDKLDesignedBy6.Location = New System.Drawing.Point(10, 100)
        Me.eDKLDesignedBy6.Name = "eDKLDesignedBy6"
        Me.eDKLDesignedBy6.Size = New System.Drawing.Size(62, 18)
        Me.eDKLDesignedBy6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedBy6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedBy6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy6.TabIndex = 450
        Me.eDKLDesignedBy6.Values.Text = "Table C.3"
        Me.eDKLEquipmentID1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID1.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID1.Location = New System.Drawing.Point(10, 160)
        Me.eDKLEquipmentID1.Name = "eDKLEquipmentID1"
        Me.eDKLEquipmentID1.Size = New System.Drawing.Size(62, 18)
        Me.eDKLEquipmentID1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID1.TabIndex = 452
        Me.eDKLEquipmentID1.Values.Text = "Table C.5"
        Me.eDKLEquipmentID0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID0.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID0.Location = New System.Drawing.Point(10, 70)
        Me.eDKLEquipmentID0.Name = "eDKLEquipmentID0"
        Me.eDKLEquipmentID0.Size = New System.Drawing.Size(62, 18)
        Me.eDKLEquipmentID0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID0.TabIndex = 449
        Me.eDKLEquipmentID0.Values.Text = "Table C.2"
        Me.eDKLDesignedBy8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy8.ForeColor = System.Drawing.Color.Black
        Me.eDKLDesignedBy8.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy8.Name = "eDKLDesignedBy8"
        Me.eDKLDesignedBy8.Size = New System.Drawing.Size(62, 18)
        Me.eDKLDesignedBy8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedBy8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedBy8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy8.TabIndex = 447
        Me.eDKLDesignedBy8.Values.Text = "Table C.2"
        Me.eDKLEquipmentID2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID2.ForeColor = System.Drawing.Color.Black
        Me.eDKLEquipmentID2.Location = New System.Drawing.Point(10, 190)
        Me.eDKLEquipmentID2.Name = "eDKLEquipmentID2"
        Me.eDKLEquipmentID2.Size = New System.Drawing.Size(62, 18)
        Me.eDKLEquipmentID2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLEquipmentID2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLEquipmentID2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID2.TabIndex = 453
        Me.eDKLEquipmentID2.Values.Text = "Table C.6"
        Me.KryptonHeaderGroup62.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup62.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup62.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup62.Name = "KryptonHeaderGroup62"
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLDesignedID5)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLRevisionNo0)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLDesignedID9)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLRevisionNo1)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLDesignedID8)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLDesignedID7)
        Me.KryptonHeaderGroup62.Panel.Controls.Add(Me.eDKLDesignedID6)
        Me.KryptonHeaderGroup62.Size = New System.Drawing.Size(70, 240)
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup62.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup62.TabIndex = 658
        Me.KryptonHeaderGroup62.Tag = ""
        Me.KryptonHeaderGroup62.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup62.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup62.ValuesSecondary.Heading = "Values"
        Me.eDKLDesignedID5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID5.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLDesignedID5.Location = New System.Drawing.Point(10, 10)
        Me.eDKLDesignedID5.Name = "eDKLDesignedID5"
        Me.eDKLDesignedID5.Size = New System.Drawing.Size(31, 18)
        Me.eDKLDesignedID5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedID5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedID5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID5.TabIndex = 434
        Me.eDKLDesignedID5.Values.Text = "LT1"
        Me.eDKLRevisionNo0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo0.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo0.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo0.Name = "eDKLRevisionNo0"
        Me.eDKLRevisionNo0.Size = New System.Drawing.Size(25, 18)
        Me.eDKLRevisionNo0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo0.TabIndex = 439
        Me.eDKLRevisionNo0.Values.Text = "RF"
        Me.eDKLDesignedID9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID9.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLDesignedID9.Location = New System.Drawing.Point(10, 130)
        Me.eDKLDesignedID9.Name = "eDKLDesignedID9"
        Me.eDKLDesignedID9.Size = New System.Drawing.Size(25, 18)
        Me.eDKLDesignedID9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedID9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedID9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID9.TabIndex = 438
        Me.eDKLDesignedID9.Values.Text = "RP"
        Me.eDKLRevisionNo1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo1.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRevisionNo1.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRevisionNo1.Name = "eDKLRevisionNo1"
        Me.eDKLRevisionNo1.Size = New System.Drawing.Size(26, 18)
        Me.eDKLRevisionNo1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo1.TabIndex = 440
        Me.eDKLRevisionNo1.Values.Text = "HZ"
        Me.eDKLDesignedID8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID8.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLDesignedID8.Location = New System.Drawing.Point(10, 100)
        Me.eDKLDesignedID8.Name = "eDKLDesignedID8"
        Me.eDKLDesignedID8.Size = New System.Drawing.Size(25, 18)
        Me.eDKLDesignedID8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedID8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedID8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID8.TabIndex = 437
        Me.eDKLDesignedID8.Values.Text = "RT"
        Me.eDKLDesignedID7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID7.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLDesignedID7.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID7.Name = "eDKLDesignedID7"
        Me.eDKLDesignedID7.Size = New System.Drawing.Size(32, 18)
        Me.eDKLDesignedID7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedID7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedID7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID7.TabIndex = 436
        Me.eDKLDesignedID7.Values.Text = "LO1"
        Me.eDKLDesignedID6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID6.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLDesignedID6.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedID6.Name = "eDKLDesignedID6"
        Me.eDKLDesignedID6.Size = New System.Drawing.Size(30, 18)
        Me.eDKLDesignedID6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedID6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedID6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID6.TabIndex = 435
        Me.eDKLDesignedID6.Values.Text = "LF1"
        Me.KryptonHeaderGroup63.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup63.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup63.Location = New System.Drawing.Point(610, 10)
        Me.KryptonHeaderGroup63.Name = "KryptonHeaderGroup63"
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.LT1)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.HZ)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.RF)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.RP)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.RT)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.LO1)
        Me.KryptonHeaderGroup63.Panel.Controls.Add(Me.LF1)
        Me.KryptonHeaderGroup63.Size = New System.Drawing.Size(100, 240)
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup63.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup63.TabIndex = 657
        Me.KryptonHeaderGroup63.Tag = ""
        Me.KryptonHeaderGroup63.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup63.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup63.ValuesSecondary.Heading = "Values"
        Me.LT1.BackColor = System.Drawing.Color.Transparent
        Me.LT1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LT1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LT1.DisabledBackColor = System.Drawing.Color.Silver
        Me.LT1.DisabledForeColor = System.Drawing.Color.Blue
        Me.LT1.DisplayFormat = "### ### ##0.00000"
        Me.LT1.Enabled = False
        Me.LT1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT1.ForeColor = System.Drawing.Color.Blue
        Me.LT1.Increment = 1.0R
        Me.LT1.Location = New System.Drawing.Point(10, 10)
        Me.LT1.Name = "LT1"
        Me.LT1.Size = New System.Drawing.Size(80, 22)
        Me.LT1.TabIndex = 421
        Me.LT1.Value = 1.0R
        Me.LT1.WatermarkColor = System.Drawing.Color.Blue
        Me.HZ.BackColor = System.Drawing.Color.Transparent
        Me.HZ.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HZ.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HZ.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HZ.DisabledBackColor = System.Drawing.Color.Silver
        Me.HZ.DisabledForeColor = System.Drawing.Color.Blue
        Me.HZ.DisplayFormat = "### ### ##0.00000"
        Me.HZ.Enabled = False
        Me.HZ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HZ.ForeColor = System.Drawing.Color.Blue
        Me.HZ.Increment = 1.0R
        Me.HZ.Location = New System.Drawing.Point(10, 190)
        Me.HZ.Name = "HZ"
        Me.HZ.Size = New System.Drawing.Size(80, 22)
        Me.HZ.TabIndex = 427
        Me.HZ.Value = 1.0R
        Me.HZ.WatermarkColor = System.Drawing.Color.Blue
        Me.RF.BackColor = System.Drawing.Color.Transparent
        Me.RF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RF.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RF.DisabledBackColor = System.Drawing.Color.Silver
        Me.RF.DisabledForeColor = System.Drawing.Color.Blue
        Me.RF.DisplayFormat = "### ### ##0.00000"
        Me.RF.Enabled = False
        Me.RF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RF.ForeColor = System.Drawing.Color.Blue
        Me.RF.Increment = 1.0R
        Me.RF.Location = New System.Drawing.Point(10, 160)
        Me.RF.Name = "RF"
        Me.RF.Size = New System.Drawing.Size(80, 22)
        Me.RF.TabIndex = 426
        Me.RF.Value = 1.0R
        Me.RF.WatermarkColor = System.Drawing.Color.Blue
        Me.RP.BackColor = System.Drawing.Color.Transparent
        Me.RP.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RP.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RP.DisabledBackColor = System.Drawing.Color.Silver
        Me.RP.DisabledForeColor = System.Drawing.Color.Blue
        Me.RP.DisplayFormat = "### ### ##0.00000"
        Me.RP.Enabled = False
        Me.RP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP.ForeColor = System.Drawing.Color.Blue
        Me.RP.Increment = 1.0R
        Me.RP.Location = New System.Drawing.Point(10, 130)
        Me.RP.Name = "RP"
        Me.RP.Size = New System.Drawing.Size(80, 22)
        Me.RP.TabIndex = 425
        Me.RP.Value = 1.0R
        Me.RP.WatermarkColor = System.Drawing.Color.Blue
        Me.RT.BackColor = System.Drawing.Color.Transparent
        Me.RT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RT.DisplayFormat = "### ### ##0.00000"
        Me.RT.Enabled = False
        Me.RT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RT.ForeColor = System.Drawing.Color.Blue
        Me.RT.Increment = 1.0R
        Me.RT.Location = New System.Drawing.Point(10, 100)
        Me.RT.Name = "RT"
        Me.RT.Size = New System.Drawing.Size(80, 22)
        Me.RT.TabIndex = 424
        Me.RT.Value = 1.0R
        Me.RT.WatermarkColor = System.Drawing.Color.Blue
        Me.LO1.BackColor = System.Drawing.Color.Transparent
        Me.LO1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LO1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LO1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LO1.DisabledBackColor = System.Drawing.Color.Silver
        Me.LO1.DisabledForeColor = System.Drawing.Color.Blue
        Me.LO1.DisplayFormat = "### ### ##0.00000"
        Me.LO1.Enabled = False
        Me.LO1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO1.ForeColor = System.Drawing.Color.Blue
        Me.LO1.Increment = 1.0R
        Me.LO1.Location = New System.Drawing.Point(10, 70)
        Me.LO1.Name = "LO1"
        Me.LO1.Size = New System.Drawing.Size(80, 22)
        Me.LO1.TabIndex = 423
        Me.LO1.Value = 1.0R
        Me.LO1.WatermarkColor = System.Drawing.Color.Blue
        Me.LF1.BackColor = System.Drawing.Color.Transparent
        Me.LF1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LF1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LF1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LF1.DisabledBackColor = System.Drawing.Color.Silver
        Me.LF1.DisabledForeColor = System.Drawing.Color.Blue
        Me.LF1.DisplayFormat = "### ### ##0.00000"
        Me.LF1.Enabled = False
        Me.LF1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF1.ForeColor = System.Drawing.Color.Blue
        Me.LF1.Increment = 1.0R
        Me.LF1.Location = New System.Drawing.Point(10, 40)
        Me.LF1.Name = "LF1"
        Me.LF1.Size = New System.Drawing.Size(80, 22)
        Me.LF1.TabIndex = 422
        Me.LF1.Value = 1.0R
        Me.LF1.WatermarkColor = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup64.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup64.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup64.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup64.Location = New System.Drawing.Point(410, 10)
        Me.KryptonHeaderGroup64.Name = "KryptonHeaderGroup64"
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.LT1T)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.LF1T)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.LO1T)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.RTT)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.RPT)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.RFT)
        Me.KryptonHeaderGroup64.Panel.Controls.Add(Me.HZT)
        Me.KryptonHeaderGroup64.Size = New System.Drawing.Size(200, 240)
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup64.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup64.TabIndex = 656
        Me.KryptonHeaderGroup64.Tag = ""
        Me.KryptonHeaderGroup64.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup64.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup64.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonHeaderGroup8.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup8.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup8.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup8.Name = "KryptonHeaderGroup8"
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX70)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX71)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX72)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX73)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX74)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX75)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.LabelX76)
        Me.KryptonHeaderGroup8.Size = New System.Drawing.Size(400, 240)
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup8.TabIndex = 648
        Me.KryptonHeaderGroup8.Tag = ""
        Me.KryptonHeaderGroup8.ValuesPrimary.Heading = "RISK OF LOSS TO HUMAN LIFE-L1"
        Me.KryptonHeaderGroup8.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup8.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.LabelX70.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX70.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX70.Location = New System.Drawing.Point(10, 10)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(251, 18)
        Me.LabelX70.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX70.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX70.TabIndex = 394
        Me.LabelX70.Values.Text = "Loss of Human Life - Type of Structure (D1)"
        Me.LabelX71.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX71.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX71.Location = New System.Drawing.Point(10, 40)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(373, 18)
        Me.LabelX71.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX71.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX71.TabIndex = 395
        Me.LabelX71.Values.Text = "Loss of Physical Demage to the structure  - Type of Structure (D2)"
        Me.LabelX72.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX72.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX72.Location = New System.Drawing.Point(10, 70)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(342, 18)
        Me.LabelX72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.TabIndex = 396
        Me.LabelX72.Values.Text = "Loss of Internal System of structure - Type of Structure (D3)"
        Me.LabelX73.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX73.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX73.Location = New System.Drawing.Point(10, 100)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(320, 18)
        Me.LabelX73.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX73.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX73.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX73.TabIndex = 397
        Me.LabelX73.Values.Text = "Reduction Factor - Type of Floor Surface of the structure"
        Me.LabelX74.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX74.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX74.Location = New System.Drawing.Point(10, 130)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(394, 18)
        Me.LabelX74.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX74.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX74.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX74.TabIndex = 398
        Me.LabelX74.Values.Text = "Reduction Factor - Provision Against Consequences of Fire in structure"
        Me.LabelX75.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX75.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX75.Location = New System.Drawing.Point(10, 160)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(313, 18)
        Me.LabelX75.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX75.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX75.TabIndex = 399
        Me.LabelX75.Values.Text = "Reduction Factor - Rise of Fire or explosion of structure"
        Me.LabelX76.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX76.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX76.Location = New System.Drawing.Point(10, 190)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(290, 18)
        Me.LabelX76.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX76.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX76.TabIndex = 400
        Me.LabelX76.Values.Text = "Increment Factor - Special Hazards inside structure"
        Me.KryptonHeaderGroup12.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.KryptonHeaderGroup12.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup12.Location = New System.Drawing.Point(9, 250)
        Me.KryptonHeaderGroup12.Name = "KryptonHeaderGroup12"
        Me.KryptonHeaderGroup12.Panel.Controls.Add(Me.LabelX79)
        Me.KryptonHeaderGroup12.Panel.Controls.Add(Me.LabelX78)
        Me.KryptonHeaderGroup12.Size = New System.Drawing.Size(401, 90)
        Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
    End Sub

End Class
