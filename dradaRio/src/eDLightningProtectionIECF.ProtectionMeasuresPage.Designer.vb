Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        KryptonHeaderGroup55.Location = New System.Drawing.Point(610, 280)
        KryptonHeaderGroup55.Name = "KryptonHeaderGroup55"
        KryptonHeaderGroup55.Panel.Controls.Add(Me.KS4)
        KryptonHeaderGroup55.Panel.Controls.Add(Me.PEB)
        KryptonHeaderGroup55.Panel.Controls.Add(Me.PLD)
        KryptonHeaderGroup55.Panel.Controls.Add(Me.PTU)
        KryptonHeaderGroup55.Size = New System.Drawing.Size(100, 160)
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup55.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup55.TabIndex = 665
        KryptonHeaderGroup55.Tag = ""
        KryptonHeaderGroup55.ValuesPrimary.Heading = "VALUE"
        KryptonHeaderGroup55.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup55.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup56
        '
        KryptonHeaderGroup56.AllowButtonSpecToolTips = True
        KryptonHeaderGroup56.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup56.HeaderVisibleSecondary = False
        KryptonHeaderGroup56.Location = New System.Drawing.Point(410, 280)
        KryptonHeaderGroup56.Name = "KryptonHeaderGroup56"
        KryptonHeaderGroup56.Panel.Controls.Add(Me.KS4T)
        KryptonHeaderGroup56.Panel.Controls.Add(Me.PTUT)
        KryptonHeaderGroup56.Panel.Controls.Add(Me.PEBT)
        KryptonHeaderGroup56.Panel.Controls.Add(Me.PLDT)
        KryptonHeaderGroup56.Size = New System.Drawing.Size(200, 160)
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup56.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup56.TabIndex = 664
        KryptonHeaderGroup56.Tag = ""
        KryptonHeaderGroup56.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        KryptonHeaderGroup56.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup56.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup49
        '
        KryptonHeaderGroup49.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup49.HeaderVisibleSecondary = False
        KryptonHeaderGroup49.Location = New System.Drawing.Point(780, 180)
        KryptonHeaderGroup49.Name = "KryptonHeaderGroup49"
        KryptonHeaderGroup49.Panel.Controls.Add(Me.eDKLRevisionDate9)
        KryptonHeaderGroup49.Panel.Controls.Add(Me.eDKLDesignedBy0)
        KryptonHeaderGroup49.Size = New System.Drawing.Size(86, 100)
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup49.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup49.TabIndex = 663
        KryptonHeaderGroup49.Tag = ""
        KryptonHeaderGroup49.ValuesPrimary.Heading = "EQ/TABLE"
        KryptonHeaderGroup49.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup49.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionDate9
        '
        Me.eDKLRevisionDate9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate9.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate9.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionDate9.Name = "eDKLRevisionDate9"
        Me.eDKLRevisionDate9.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate9.TabIndex = 424
        Me.eDKLRevisionDate9.Values.Text = "Table B.4"
        '
        'eDKLDesignedBy0
        '
        Me.eDKLDesignedBy0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedBy0.ForeColor = System.Drawing.Color.Black
        Me.eDKLDesignedBy0.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy0.Name = "eDKLDesignedBy0"
        Me.eDKLDesignedBy0.Size = New System.Drawing.Size(62, 18)
        Me.eDKLDesignedBy0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLDesignedBy0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLDesignedBy0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy0.TabIndex = 425
        Me.eDKLDesignedBy0.Values.Text = "Table B.5"
        '
        'KryptonHeaderGroup50
        '
        KryptonHeaderGroup50.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup50.HeaderVisibleSecondary = False
        KryptonHeaderGroup50.Location = New System.Drawing.Point(710, 180)
        KryptonHeaderGroup50.Name = "KryptonHeaderGroup50"
        KryptonHeaderGroup50.Panel.Controls.Add(Me.eDKLRemarks5)
        KryptonHeaderGroup50.Panel.Controls.Add(Me.eDKLRemarks4)
        KryptonHeaderGroup50.Size = New System.Drawing.Size(70, 100)
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup50.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup50.TabIndex = 662
        KryptonHeaderGroup50.Tag = ""
        KryptonHeaderGroup50.ValuesPrimary.Heading = "LEGEND"
        KryptonHeaderGroup50.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup50.ValuesSecondary.Heading = "Values"
        '
        'eDKLRemarks5
        '
        Me.eDKLRemarks5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks5.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks5.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRemarks5.Name = "eDKLRemarks5"
        Me.eDKLRemarks5.Size = New System.Drawing.Size(29, 18)
        Me.eDKLRemarks5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks5.TabIndex = 414
        Me.eDKLRemarks5.Values.Text = "CLI"
        '
        'eDKLRemarks4
        '
        Me.eDKLRemarks4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks4.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks4.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRemarks4.Name = "eDKLRemarks4"
        Me.eDKLRemarks4.Size = New System.Drawing.Size(31, 18)
        Me.eDKLRemarks4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks4.TabIndex = 415
        Me.eDKLRemarks4.Values.Text = "KS3"
        '
        'KryptonHeaderGroup51
        '
        KryptonHeaderGroup51.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup51.HeaderVisibleSecondary = False
        KryptonHeaderGroup51.Location = New System.Drawing.Point(610, 180)
        KryptonHeaderGroup51.Name = "KryptonHeaderGroup51"
        KryptonHeaderGroup51.Panel.Controls.Add(Me.CLI)
        KryptonHeaderGroup51.Panel.Controls.Add(Me.KS3)
        KryptonHeaderGroup51.Size = New System.Drawing.Size(100, 100)
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup51.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup51.TabIndex = 661
        KryptonHeaderGroup51.Tag = ""
        KryptonHeaderGroup51.ValuesPrimary.Heading = "VALUE"
        KryptonHeaderGroup51.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup51.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup52
        '
        KryptonHeaderGroup52.AllowButtonSpecToolTips = True
        KryptonHeaderGroup52.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup52.HeaderVisibleSecondary = False
        KryptonHeaderGroup52.Location = New System.Drawing.Point(410, 180)
        KryptonHeaderGroup52.Name = "KryptonHeaderGroup52"
        KryptonHeaderGroup52.Panel.Controls.Add(Me.CLIT)
        KryptonHeaderGroup52.Panel.Controls.Add(Me.KS3T)
        KryptonHeaderGroup52.Size = New System.Drawing.Size(200, 100)
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup52.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup52.TabIndex = 660
        KryptonHeaderGroup52.Tag = ""
        KryptonHeaderGroup52.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        KryptonHeaderGroup52.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup52.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup45
        '
        KryptonHeaderGroup45.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup45.HeaderVisibleSecondary = False
        KryptonHeaderGroup45.Location = New System.Drawing.Point(780, 10)
        KryptonHeaderGroup45.Name = "KryptonHeaderGroup45"
        KryptonHeaderGroup45.Panel.Controls.Add(Me.eDKLRevisionDate5)
        KryptonHeaderGroup45.Panel.Controls.Add(Me.eDKLRevisionDate8)
        KryptonHeaderGroup45.Panel.Controls.Add(Me.eDKLRevisionDate7)
        KryptonHeaderGroup45.Panel.Controls.Add(Me.eDKLRevisionDate6)
        KryptonHeaderGroup45.Size = New System.Drawing.Size(86, 170)
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup45.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup45.TabIndex = 659
        KryptonHeaderGroup45.Tag = ""
        KryptonHeaderGroup45.ValuesPrimary.Heading = "EQ/TABLE"
        KryptonHeaderGroup45.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup45.ValuesSecondary.Heading = "Values"
        '
        'eDKLRevisionDate5
        '
        Me.eDKLRevisionDate5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate5.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate5.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRevisionDate5.Name = "eDKLRevisionDate5"
        Me.eDKLRevisionDate5.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate5.TabIndex = 420
        Me.eDKLRevisionDate5.Values.Text = "Table B.1"
        '
        'eDKLRevisionDate8
        '
        Me.eDKLRevisionDate8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate8.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate8.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRevisionDate8.Name = "eDKLRevisionDate8"
        Me.eDKLRevisionDate8.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate8.TabIndex = 423
        Me.eDKLRevisionDate8.Values.Text = "Table B.4"
        '
        'eDKLRevisionDate7
        '
        Me.eDKLRevisionDate7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate7.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate7.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRevisionDate7.Name = "eDKLRevisionDate7"
        Me.eDKLRevisionDate7.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate7.TabIndex = 422
        Me.eDKLRevisionDate7.Values.Text = "Table B.3"
        '
        'eDKLRevisionDate6
        '
        Me.eDKLRevisionDate6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRevisionDate6.ForeColor = System.Drawing.Color.Black
        Me.eDKLRevisionDate6.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRevisionDate6.Name = "eDKLRevisionDate6"
        Me.eDKLRevisionDate6.Size = New System.Drawing.Size(62, 18)
        Me.eDKLRevisionDate6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRevisionDate6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRevisionDate6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate6.TabIndex = 421
        Me.eDKLRevisionDate6.Values.Text = "Table B.2"
        '
        'KryptonHeaderGroup46
        '
        KryptonHeaderGroup46.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup46.HeaderVisibleSecondary = False
        KryptonHeaderGroup46.Location = New System.Drawing.Point(710, 10)
        KryptonHeaderGroup46.Name = "KryptonHeaderGroup46"
        KryptonHeaderGroup46.Panel.Controls.Add(Me.eDKLRemarks9)
        KryptonHeaderGroup46.Panel.Controls.Add(Me.eDKLRemarks6)
        KryptonHeaderGroup46.Panel.Controls.Add(Me.eDKLRemarks7)
        KryptonHeaderGroup46.Panel.Controls.Add(Me.eDKLRemarks8)
        KryptonHeaderGroup46.Size = New System.Drawing.Size(70, 170)
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup46.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup46.TabIndex = 658
        KryptonHeaderGroup46.Tag = ""
        KryptonHeaderGroup46.ValuesPrimary.Heading = "LEGEND"
        KryptonHeaderGroup46.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup46.ValuesSecondary.Heading = "Values"
        '
        'eDKLRemarks9
        '
        Me.eDKLRemarks9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks9.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks9.Location = New System.Drawing.Point(10, 10)
        Me.eDKLRemarks9.Name = "eDKLRemarks9"
        Me.eDKLRemarks9.Size = New System.Drawing.Size(32, 18)
        Me.eDKLRemarks9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks9.TabIndex = 409
        Me.eDKLRemarks9.Values.Text = "PTA"
        '
        'eDKLRemarks6
        '
        Me.eDKLRemarks6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks6.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks6.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRemarks6.Name = "eDKLRemarks6"
        Me.eDKLRemarks6.Size = New System.Drawing.Size(32, 18)
        Me.eDKLRemarks6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks6.TabIndex = 412
        Me.eDKLRemarks6.Values.Text = "CLD"
        '
        'eDKLRemarks7
        '
        Me.eDKLRemarks7.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks7.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks7.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRemarks7.Name = "eDKLRemarks7"
        Me.eDKLRemarks7.Size = New System.Drawing.Size(39, 18)
        Me.eDKLRemarks7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks7.TabIndex = 411
        Me.eDKLRemarks7.Values.Text = "PSPD"
        '
        'eDKLRemarks8
        '
        Me.eDKLRemarks8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks8.ForeColor = System.Drawing.Color.Magenta
        Me.eDKLRemarks8.Location = New System.Drawing.Point(10, 40)
        Me.eDKLRemarks8.Name = "eDKLRemarks8"
        Me.eDKLRemarks8.Size = New System.Drawing.Size(25, 18)
        Me.eDKLRemarks8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKLRemarks8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDKLRemarks8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks8.TabIndex = 410
        Me.eDKLRemarks8.Values.Text = "PB"
        '
        'KryptonHeaderGroup47
        '
        KryptonHeaderGroup47.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup47.HeaderVisibleSecondary = False
        KryptonHeaderGroup47.Location = New System.Drawing.Point(610, 10)
        KryptonHeaderGroup47.Name = "KryptonHeaderGroup47"
        KryptonHeaderGroup47.Panel.Controls.Add(Me.PTA)
        KryptonHeaderGroup47.Panel.Controls.Add(Me.CLD)
        KryptonHeaderGroup47.Panel.Controls.Add(Me.PSPD)
        KryptonHeaderGroup47.Panel.Controls.Add(Me.PB)
        KryptonHeaderGroup47.Size = New System.Drawing.Size(100, 170)
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup47.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup47.TabIndex = 657
        KryptonHeaderGroup47.Tag = ""
        KryptonHeaderGroup47.ValuesPrimary.Heading = "VALUE"
        KryptonHeaderGroup47.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup47.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup48
        '
        KryptonHeaderGroup48.AllowButtonSpecToolTips = True
        KryptonHeaderGroup48.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup48.HeaderVisibleSecondary = False
        KryptonHeaderGroup48.Location = New System.Drawing.Point(410, 10)
        KryptonHeaderGroup48.Name = "KryptonHeaderGroup48"
        KryptonHeaderGroup48.Panel.Controls.Add(Me.PTAT)
        KryptonHeaderGroup48.Panel.Controls.Add(Me.PBT)
        KryptonHeaderGroup48.Panel.Controls.Add(Me.PSPDT)
        KryptonHeaderGroup48.Panel.Controls.Add(Me.CLDT)
        KryptonHeaderGroup48.Size = New System.Drawing.Size(200, 170)
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup48.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup48.TabIndex = 656
        KryptonHeaderGroup48.Tag = ""
        KryptonHeaderGroup48.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        KryptonHeaderGroup48.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup48.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup7
        '
        KryptonHeaderGroup7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup7.HeaderVisibleSecondary = False
        KryptonHeaderGroup7.Location = New System.Drawing.Point(10, 10)
        KryptonHeaderGroup7.Name = "KryptonHeaderGroup7"
        KryptonHeaderGroup7.Panel.Controls.Add(Me.LabelX51)
        KryptonHeaderGroup7.Panel.Controls.Add(Me.LabelX28)
        KryptonHeaderGroup7.Panel.Controls.Add(Me.LabelX52)
        KryptonHeaderGroup7.Panel.Controls.Add(Me.LabelX43)
        KryptonHeaderGroup7.Size = New System.Drawing.Size(400, 170)
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup7.TabIndex = 646
        KryptonHeaderGroup7.Tag = ""
        KryptonHeaderGroup7.ValuesPrimary.Heading = "AMBIENCE FACTORS "
        KryptonHeaderGroup7.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup7.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX51
        '
        Me.LabelX51.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX51.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX51.Location = New System.Drawing.Point(10, 10)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(360, 33)
        Me.LabelX51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX51.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.TabIndex = 372
        Me.LabelX51.Values.Text = "Protection Measures against Touch and Step Voltages to human" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beings"
        '
        'LabelX28
        '
        Me.LabelX28.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX28.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX28.Location = New System.Drawing.Point(10, 40)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(338, 18)
        Me.LabelX28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.TabIndex = 373
        Me.LabelX28.Values.Text = "Protection Measures to reduce physical demage to structure"
        '
        'LabelX52
        '
        Me.LabelX52.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX52.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX52.Location = New System.Drawing.Point(10, 100)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(363, 33)
        Me.LabelX52.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX52.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX52.TabIndex = 375
        Me.LabelX52.Values.Text = "Shielding, Grounding, Isolation conditions of internal systems for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "protection against flash ON I/C" &
    " line"
        '
        'LabelX43
        '
        Me.LabelX43.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX43.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX43.Location = New System.Drawing.Point(10, 70)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(303, 33)
        Me.LabelX43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX43.TabIndex = 374
        Me.LabelX43.Values.Text = "Protection Measures against failure of internal system " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(SPD installations)"
        '
        'KryptonHeaderGroup9
        '
        KryptonHeaderGroup9.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup9.HeaderVisibleSecondary = False
        KryptonHeaderGroup9.Location = New System.Drawing.Point(10, 180)
        KryptonHeaderGroup9.Name = "KryptonHeaderGroup9"
        KryptonHeaderGroup9.Panel.Controls.Add(Me.LabelX55)
        KryptonHeaderGroup9.Panel.Controls.Add(Me.LabelX56)
        KryptonHeaderGroup9.Size = New System.Drawing.Size(400, 100)
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup9.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup9.TabIndex = 648
        KryptonHeaderGroup9.Tag = ""
        KryptonHeaderGroup9.ValuesPrimary.Heading = "FLASH NEAR STRUCTURE "
        KryptonHeaderGroup9.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup9.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX55
        '
        Me.LabelX55.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX55.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX55.Location = New System.Drawing.Point(10, 10)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(387, 18)
        Me.LabelX55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX55.TabIndex = 378
        Me.LabelX55.Values.Text = "Shielding, Grounding, Isolation conditions of internal of incoming line"
        '
        'LabelX56
        '
        Me.LabelX56.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX56.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX56.Location = New System.Drawing.Point(10, 40)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(175, 18)
        Me.LabelX56.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX56.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX56.TabIndex = 379
        Me.LabelX56.Values.Text = "Internal Wiring Characteristics"
        '
        'KryptonHeaderGroup10
        '
        KryptonHeaderGroup10.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        KryptonHeaderGroup10.HeaderVisibleSecondary = False
        KryptonHeaderGroup10.Location = New System.Drawing.Point(10, 280)
        KryptonHeaderGroup10.Name = "KryptonHeaderGroup10"
        KryptonHeaderGroup10.Panel.Controls.Add(Me.LabelX58)
        KryptonHeaderGroup10.Panel.Controls.Add(Me.LabelX60)
        KryptonHeaderGroup10.Panel.Controls.Add(Me.LabelX61)
        KryptonHeaderGroup10.Panel.Controls.Add(Me.LabelX62)
        KryptonHeaderGroup10.Size = New System.Drawing.Size(400, 160)
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup10.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup10.TabIndex = 649
        KryptonHeaderGroup10.Tag = ""
        KryptonHeaderGroup10.ValuesPrimary.Heading = "FLASH TO I/C LINE "
        KryptonHeaderGroup10.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup10.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX58
        '
        Me.LabelX58.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX58.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX58.Location = New System.Drawing.Point(10, 10)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(243, 18)
        Me.LabelX58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX58.TabIndex = 382
        Me.LabelX58.Values.Text = "Internal Wiring Impulse Withstand Voltage"
        '
        'LabelX60
        '
        Me.LabelX60.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX60.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX60.Location = New System.Drawing.Point(10, 40)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(363, 33)
        Me.LabelX60.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon

    End Sub

End Class
