Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(273, 18)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 347
        Me.eDKLEquipmentID.Values.Text = "No. of Possible endangered Persons in Structure"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 100)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(241, 18)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 348
        Me.eDKLDesignedBy.Values.Text = "Expected Total no. of Persons in Structure"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(218, 18)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 349
        Me.eDKLRevisionDate.Values.Text = "Operation hours of Structure / Annum"
        '
        'EnveromentalInflTabT
        '
        Me.EnveromentalInflTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup99)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup100)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup101)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup102)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup103)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup37)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup38)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup39)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup40)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup33)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup34)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup35)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup36)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup5)
        Me.EnveromentalInflTabT.Controls.Add(Me.KryptonHeaderGroup6)
        Me.EnveromentalInflTabT.Flags = 65534
        Me.EnveromentalInflTabT.LastVisibleSet = True
        Me.EnveromentalInflTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.EnveromentalInflTabT.Name = "EnveromentalInflTabT"
        Me.EnveromentalInflTabT.Size = New System.Drawing.Size(877, 530)
        Me.EnveromentalInflTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.EnveromentalInflTabT.Text = "Enveromental Influence"
        Me.EnveromentalInflTabT.TextDescription = ""
        Me.EnveromentalInflTabT.TextTitle = ""
        Me.EnveromentalInflTabT.ToolTipTitle = "Page ToolTip"
        Me.EnveromentalInflTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'KryptonHeaderGroup99
        '
        Me.KryptonHeaderGroup99.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup99.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup99.Location = New System.Drawing.Point(780, 390)
        Me.KryptonHeaderGroup99.Name = "KryptonHeaderGroup99"
        '
        'KryptonHeaderGroup99.Panel
        '
        Me.KryptonHeaderGroup99.Panel.Controls.Add(Me.eDKLRevisionDate3)
        Me.KryptonHeaderGroup99.Panel.Controls.Add(Me.eDKLRevisionDate2)
        Me.KryptonHeaderGroup99.Size = New System.Drawing.Size(86, 100)
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup99.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup99.TabIndex = 672
        Me.KryptonHeaderGroup99.Tag = ""
        Me.KryptonHeaderGroup99.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup99.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup99.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionDate3
        '
        Me.eDKLRevisionDate3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate3.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate3.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionDate3.Name = "eDKLRevisionDate3"
        Me.eDKLRevisionDate3.Size = New System.Drawing.Size(50, 18)
        Me.eDKLRevisionDate3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate3.TabIndex = 412
        Me.eDKLRevisionDate3.Values.Text = "Eq. B.5"
        '
        'eDKLRevisionDate2
        '
        Me.eDKLRevisionDate2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate2.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate2.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRevisionDate2.Name = "eDKLRevisionDate2"
        Me.eDKLRevisionDate2.Size = New System.Drawing.Size(50, 18)
        Me.eDKLRevisionDate2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate2.TabIndex = 413
        Me.eDKLRevisionDate2.Values.Text = "Eq. B.6"
        '
        'KryptonHeaderGroup100
        '
        Me.KryptonHeaderGroup100.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup100.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup100.Location = New System.Drawing.Point(710, 390)
        Me.KryptonHeaderGroup100.Name = "KryptonHeaderGroup100"
        '
        'KryptonHeaderGroup100.Panel
        '
        Me.KryptonHeaderGroup100.Panel.Controls.Add(Me.eDKLProjectName8)
        Me.KryptonHeaderGroup100.Panel.Controls.Add(Me.eDKLProjectName7)
        Me.KryptonHeaderGroup100.Size = New System.Drawing.Size(70, 100)
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup100.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup100.TabIndex = 671
        Me.KryptonHeaderGroup100.Tag = ""
        Me.KryptonHeaderGroup100.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup100.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup100.ValuesSecondary.Heading = "Values"
        '
        'eDKLProjectName8
        '
        Me.eDKLProjectName8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName8.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLProjectName8.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName8.Name = "eDKLProjectName8"
        Me.eDKLProjectName8.Size = New System.Drawing.Size(31, 18)
        Me.eDKLProjectName8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLProjectName8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLProjectName8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName8.TabIndex = 401
        Me.eDKLProjectName8.Values.Text = "KS1"
        '
        'eDKLProjectName7
        '
        Me.eDKLProjectName7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName7.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLProjectName7.Location = New System.Drawing.Point(10, 40)
        Me.eDKLProjectName7.Name = "eDKLProjectName7"
        Me.eDKLProjectName7.Size = New System.Drawing.Size(31, 18)
        Me.eDKLProjectName7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLProjectName7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLProjectName7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName7.TabIndex = 402
        Me.eDKLProjectName7.Values.Text = "KS2"
        '
        'KryptonHeaderGroup101
        '
        Me.KryptonHeaderGroup101.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup101.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup101.Location = New System.Drawing.Point(610, 390)
        Me.KryptonHeaderGroup101.Name = "KryptonHeaderGroup101"
        '
        'KryptonHeaderGroup101.Panel
        '
        Me.KryptonHeaderGroup101.Panel.Controls.Add(Me.KS1)
        Me.KryptonHeaderGroup101.Panel.Controls.Add(Me.KS2)
        Me.KryptonHeaderGroup101.Size = New System.Drawing.Size(100, 100)
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup101.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup101.TabIndex = 670
        Me.KryptonHeaderGroup101.Tag = ""
        Me.KryptonHeaderGroup101.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup101.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup101.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup102
        '
        Me.KryptonHeaderGroup102.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup102.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup102.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup102.Location = New System.Drawing.Point(410, 390)
        Me.KryptonHeaderGroup102.Name = "KryptonHeaderGroup102"
        '
        'KryptonHeaderGroup102.Panel
        '
        Me.KryptonHeaderGroup102.Panel.Controls.Add(Me.KS1T)
        Me.KryptonHeaderGroup102.Panel.Controls.Add(Me.KS2T)
        Me.KryptonHeaderGroup102.Size = New System.Drawing.Size(200, 100)
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup102.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup102.TabIndex = 669
        Me.KryptonHeaderGroup102.Tag = ""
        Me.KryptonHeaderGroup102.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup102.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup102.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup103
        '
        Me.KryptonHeaderGroup103.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup103.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup103.Location = New System.Drawing.Point(10, 390)
        Me.KryptonHeaderGroup103.Name = "KryptonHeaderGroup103"
        '
        'KryptonHeaderGroup103.Panel
        '
        Me.KryptonHeaderGroup103.Panel.Controls.Add(Me.LabelX33)
        Me.KryptonHeaderGroup103.Panel.Controls.Add(Me.LabelX38)
        Me.KryptonHeaderGroup103.Size = New System.Drawing.Size(400, 100)
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup103.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup103.TabIndex = 668
        Me.KryptonHeaderGroup103.Tag = ""
        Me.KryptonHeaderGroup103.ValuesPrimary.Heading = "Specific Condition "
        Me.KryptonHeaderGroup103.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup103.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX33
        '
        Me.LabelX33.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX33.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX33.Location = New System.Drawing.Point(10, 10)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(170, 18)
        Me.LabelX33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.TabIndex = 363
        Me.LabelX33.Values.Text = "Internal Wiring Factor - KS1T"
        '
        'LabelX38
        '
        Me.LabelX38.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX38.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX38.Location = New System.Drawing.Point(10, 40)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(124, 18)
        Me.LabelX38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX38.TabIndex = 364
        Me.LabelX38.Values.Text = "Wiring Factor - KS2T"
        '
        'KryptonHeaderGroup37
        '
        Me.KryptonHeaderGroup37.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup37.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup37.Location = New System.Drawing.Point(780, 230)
        Me.KryptonHeaderGroup37.Name = "KryptonHeaderGroup37"
        '
        'KryptonHeaderGroup37.Panel
        '
        Me.KryptonHeaderGroup37.Panel.Controls.Add(Me.eDKLRevisionDate4)
        Me.KryptonHeaderGroup37.Panel.Controls.Add(Me.eDKLRemarks2)
        Me.KryptonHeaderGroup37.Panel.Controls.Add(Me.eDKLRemarks1)
        Me.KryptonHeaderGroup37.Panel.Controls.Add(Me.eDKLRemarks0)
        Me.KryptonHeaderGroup37.Size = New System.Drawing.Size(86, 160)
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup37.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup37.TabIndex = 663
        Me.KryptonHeaderGroup37.Tag = ""
        Me.KryptonHeaderGroup37.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup37.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup37.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionDate4
        '
        Me.eDKLRevisionDate4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate4.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate4.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRevisionDate4.Name = "eDKLRevisionDate4"
        Me.eDKLRevisionDate4.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate4.TabIndex = 414
        Me.eDKLRevisionDate4.Values.Text = "Table A.1"
        '
        'eDKLRemarks2
        '
        Me.eDKLRemarks2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks2.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks2.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRemarks2.Name = "eDKLRemarks2"
        Me.eDKLRemarks2.Size = New System.Drawing.Size(38, 18)
        Me.eDKLRemarks2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks2.TabIndex = 404
        Me.eDKLRemarks2.Values.Text = "LADJ"
        '
        'eDKLRemarks1
        '
        Me.eDKLRemarks1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks1.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks1.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRemarks1.Name = "eDKLRemarks1"
        Me.eDKLRemarks1.Size = New System.Drawing.Size(43, 18)
        Me.eDKLRemarks1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks1.TabIndex = 405
        Me.eDKLRemarks1.Values.Text = "WADJ"
        '
        'eDKLRemarks0
        '
        Me.eDKLRemarks0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks0.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks0.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRemarks0.Name = "eDKLRemarks0"
        Me.eDKLRemarks0.Size = New System.Drawing.Size(40, 18)
        Me.eDKLRemarks0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks0.TabIndex = 406
        Me.eDKLRemarks0.Values.Text = "HADJ"
        '
        'KryptonHeaderGroup38
        '
        Me.KryptonHeaderGroup38.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup38.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup38.Location = New System.Drawing.Point(710, 230)
        Me.KryptonHeaderGroup38.Name = "KryptonHeaderGroup38"
        '
        'KryptonHeaderGroup38.Panel
        '
        Me.KryptonHeaderGroup38.Panel.Controls.Add(Me.eDKLRemarks3)
        Me.KryptonHeaderGroup38.Panel.Controls.Add(Me.eDKLProjectName1)
        Me.KryptonHeaderGroup38.Panel.Controls.Add(Me.LabelX89)
        Me.KryptonHeaderGroup38.Panel.Controls.Add(Me.eDKLProjectName0)
        Me.KryptonHeaderGroup38.Size = New System.Drawing.Size(70, 160)
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup38.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup38.TabIndex = 662
        Me.KryptonHeaderGroup38.Tag = ""
        Me.KryptonHeaderGroup38.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup38.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup38.ValuesSecondary.Heading = "Values"
        '
        'eDKLRemarks3
        '
        Me.eDKLRemarks3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks3.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks3.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRemarks3.Name = "eDKLRemarks3"
        Me.eDKLRemarks3.Size = New System.Drawing.Size(31, 18)
        Me.eDKLRemarks3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks3.TabIndex = 407
        Me.eDKLRemarks3.Values.Text = "CDJ"
        '
        'eDKLProjectName1
        '
        Me.eDKLProjectName1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName1.ForeColor = System.Drawing.Color.Black
        Me.eDKLProjectName1.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName1.Name = "eDKLProjectName1"
        Me.eDKLProjectName1.Size = New System.Drawing.Size(32, 18)
        Me.eDKLProjectName1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLProjectName1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLProjectName1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName1.TabIndex = 392
        Me.eDKLProjectName1.Values.Text = "Mtr."
        '
        'LabelX89
        '
        Me.LabelX89.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX89.ForeColor = System.Drawing.Color.Black
        Me.LabelX89.Location = New System.Drawing.Point(10, 70)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(32, 18)
        Me.LabelX89.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX89.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX89.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX89.TabIndex = 394
        Me.LabelX89.Values.Text = "Mtr."
        '
        'eDKLProjectName0
        '
        Me.eDKLProjectName0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName0.ForeColor = System.Drawing.Color.Black
        Me.eDKLProjectName0.Location = New System.Drawing.Point(10, 40)
        Me.eDKLProjectName0.Name = "eDKLProjectName0"
        Me.eDKLProjectName0.Size = New System.Drawing.Size(32, 18)
        Me.eDKLProjectName0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLProjectName0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLProjectName0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName0.TabIndex = 393
        Me.eDKLProjectName0.Values.Text = "Mtr."
        '
        'KryptonHeaderGroup39
        '
        Me.KryptonHeaderGroup39.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup39.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup39.Location = New System.Drawing.Point(610, 230)
        Me.KryptonHeaderGroup39.Name = "KryptonHeaderGroup39"
        '
        'KryptonHeaderGroup39.Panel
        '
        Me.KryptonHeaderGroup39.Panel.Controls.Add(Me.CDJ)
        Me.KryptonHeaderGroup39.Size = New System.Drawing.Size(100, 160)
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup39.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup39.TabIndex = 661
        Me.KryptonHeaderGroup39.Tag = ""
        Me.KryptonHeaderGroup39.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup39.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup39.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup40
        '
        Me.KryptonHeaderGroup40.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup40.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup40.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup40.Location = New System.Drawing.Point(410, 230)
        Me.KryptonHeaderGroup40.Name = "KryptonHeaderGroup40"
        '
        'KryptonHeaderGroup40.Panel
        '
        Me.KryptonHeaderGroup40.Panel.Controls.Add(Me.CDJT)
        Me.KryptonHeaderGroup40.Panel.Controls.Add(Me.LADJ)
        Me.KryptonHeaderGroup40.Panel.Controls.Add(Me.HADJ)
        Me.KryptonHeaderGroup40.Panel.Controls.Add(Me.WADJ)
        Me.KryptonHeaderGroup40.Size = New System.Drawing.Size(200, 160)
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup40.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup40.TabIndex = 660
        Me.KryptonHeaderGroup40.Tag = ""
        Me.KryptonHeaderGroup40.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup40.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup40.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup33
        '
        Me.KryptonHeaderGroup33.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup33.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup33.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup33.Name = "KryptonHeaderGroup33"
        '
        'KryptonHeaderGroup33.Panel
        '
        Me.KryptonHeaderGroup33.Panel.Controls.Add(Me.eDKLRevisionNo8)
        Me.KryptonHeaderGroup33.Panel.Controls.Add(Me.eDKLRevisionNo9)
        Me.KryptonHeaderGroup33.Panel.Controls.Add(Me.eDKLRevisionDate0)
        Me.KryptonHeaderGroup33.Panel.Controls.Add(Me.eDKLRevisionDate1)
        Me.KryptonHeaderGroup33.Size = New System.Drawing.Size(86, 220)
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup33.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup33.TabIndex = 659
        Me.KryptonHeaderGroup33.Tag = ""
        Me.KryptonHeaderGroup33.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup33.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup33.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionNo8
        '
        Me.eDKLRevisionNo8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo8.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionNo8.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionNo8.Name = "eDKLRevisionNo8"
        Me.eDKLRevisionNo8.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionNo8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo8.TabIndex = 408
        Me.eDKLRevisionNo8.Values.Text = "Table A.1"
        '
        'eDKLRevisionNo9
        '
        Me.eDKLRevisionNo9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionNo9.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionNo9.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRevisionNo9.Name = "eDKLRevisionNo9"
        Me.eDKLRevisionNo9.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionNo9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionNo9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionNo9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo9.TabIndex = 409
        Me.eDKLRevisionNo9.Values.Text = "Table A.2"
        '
        'eDKLRevisionDate0
        '
        Me.eDKLRevisionDate0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate0.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate0.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRevisionDate0.Name = "eDKLRevisionDate0"
        Me.eDKLRevisionDate0.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate0.TabIndex = 410
        Me.eDKLRevisionDate0.Values.Text = "Table A.3"
        '
        'eDKLRevisionDate1
        '
        Me.eDKLRevisionDate1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate1.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate1.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRevisionDate1.Name = "eDKLRevisionDate1"
        Me.eDKLRevisionDate1.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate1.TabIndex = 411
        Me.eDKLRevisionDate1.Values.Text = "Table A.4"
        '
        'KryptonHeaderGroup34
        '
        Me.KryptonHeaderGroup34.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup34.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup34.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup34.Name = "KryptonHeaderGroup34"
        '
        'KryptonHeaderGroup34.Panel
        '
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName2)
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName6)
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName9)
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName5)
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName4)
        Me.KryptonHeaderGroup34.Panel.Controls.Add(Me.eDKLProjectName3)
        Me.KryptonHeaderGroup34.Size = New System.Drawing.Size(70, 220)
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup34.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup34.TabIndex = 658
        Me.KryptonHeaderGroup34.Tag = ""
        Me.KryptonHeaderGroup34.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup34.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup34.ValuesSecondary.Heading = "Values"
        '
        'eDKLProjectName2
        '
        Me.eDKLProjectName2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName2.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLProjectName2.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName2.Name = "eDKLProjectName2"
        Me.eDKLProjectName2.Size = New System.Drawing.Size(26, 18)
        Me.eDKLProjectName2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLProjectName2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLProjectName2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName2.TabIndex = 396
        Me.eDKLProjectName2.Values.Text = "CD"
        '
        'eDKLProjectName6
        '
        Me.eDKLProjectName6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName6.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLProjectName6.Location = New System.Drawing.Point(10, 160)
    End Sub

End Class
