Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.LabelX22.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX22.Location = New System.Drawing.Point(10, 100)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(26, 18)
        Me.LabelX22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.TabIndex = 358
        Me.LabelX22.Values.Text = "NT"
        '
        'LabelX23
        '
        Me.LabelX23.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX23.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX23.Location = New System.Drawing.Point(10, 70)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(26, 18)
        Me.LabelX23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.TabIndex = 357
        Me.LabelX23.Values.Text = "NZ"
        '
        'KryptonHeaderGroup31
        '
        Me.KryptonHeaderGroup31.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup31.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup31.Location = New System.Drawing.Point(610, 330)
        Me.KryptonHeaderGroup31.Name = "KryptonHeaderGroup31"
        '
        'KryptonHeaderGroup31.Panel
        '
        Me.KryptonHeaderGroup31.Panel.Controls.Add(Me.RTOL)
        Me.KryptonHeaderGroup31.Size = New System.Drawing.Size(100, 190)
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup31.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup31.TabIndex = 661
        Me.KryptonHeaderGroup31.Tag = ""
        Me.KryptonHeaderGroup31.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup31.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup31.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup32
        '
        Me.KryptonHeaderGroup32.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup32.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup32.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup32.Location = New System.Drawing.Point(410, 330)
        Me.KryptonHeaderGroup32.Name = "KryptonHeaderGroup32"
        '
        'KryptonHeaderGroup32.Panel
        '
        Me.KryptonHeaderGroup32.Panel.Controls.Add(Me.LTT)
        Me.KryptonHeaderGroup32.Panel.Controls.Add(Me.RTOLT)
        Me.KryptonHeaderGroup32.Panel.Controls.Add(Me.NZ)
        Me.KryptonHeaderGroup32.Panel.Controls.Add(Me.NT)
        Me.KryptonHeaderGroup32.Panel.Controls.Add(Me.TZ)
        Me.KryptonHeaderGroup32.Size = New System.Drawing.Size(200, 190)
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup32.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup32.TabIndex = 660
        Me.KryptonHeaderGroup32.Tag = ""
        Me.KryptonHeaderGroup32.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup32.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup32.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup25
        '
        Me.KryptonHeaderGroup25.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup25.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup25.Location = New System.Drawing.Point(780, 140)
        Me.KryptonHeaderGroup25.Name = "KryptonHeaderGroup25"
        '
        'KryptonHeaderGroup25.Panel
        '
        Me.KryptonHeaderGroup25.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonHeaderGroup25.Size = New System.Drawing.Size(86, 190)
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup25.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup25.TabIndex = 659
        Me.KryptonHeaderGroup25.Tag = ""
        Me.KryptonHeaderGroup25.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup25.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup25.ValuesSecondary.Heading = "Values"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel18.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(67, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 385
        Me.KryptonLabel18.Values.Text = "Cl. A.2.1.1"
        '
        'KryptonHeaderGroup24
        '
        Me.KryptonHeaderGroup24.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup24.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup24.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup24.Name = "KryptonHeaderGroup24"
        Me.KryptonHeaderGroup24.Size = New System.Drawing.Size(86, 130)
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup24.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup24.TabIndex = 651
        Me.KryptonHeaderGroup24.Tag = ""
        Me.KryptonHeaderGroup24.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup24.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup24.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup23
        '
        Me.KryptonHeaderGroup23.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup23.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup23.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup23.Name = "KryptonHeaderGroup23"
        Me.KryptonHeaderGroup23.Size = New System.Drawing.Size(70, 130)
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup23.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup23.TabIndex = 650
        Me.KryptonHeaderGroup23.Tag = ""
        Me.KryptonHeaderGroup23.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup23.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup23.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup26
        '
        Me.KryptonHeaderGroup26.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup26.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup26.Location = New System.Drawing.Point(710, 140)
        Me.KryptonHeaderGroup26.Name = "KryptonHeaderGroup26"
        '
        'KryptonHeaderGroup26.Panel
        '
        Me.KryptonHeaderGroup26.Panel.Controls.Add(Me.LabelX18)
        Me.KryptonHeaderGroup26.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonHeaderGroup26.Panel.Controls.Add(Me.LabelX20)
        Me.KryptonHeaderGroup26.Panel.Controls.Add(Me.LabelX19)
        Me.KryptonHeaderGroup26.Size = New System.Drawing.Size(70, 190)
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup26.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup26.TabIndex = 658
        Me.KryptonHeaderGroup26.Tag = ""
        Me.KryptonHeaderGroup26.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup26.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup26.ValuesSecondary.Heading = "Values"
        '
        'LabelX18
        '
        Me.LabelX18.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX18.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX18.Location = New System.Drawing.Point(10, 40)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(17, 18)
        Me.LabelX18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.TabIndex = 354
        Me.LabelX18.Values.Text = "L"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(26, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 384
        Me.KryptonLabel17.Values.Text = "Hp"
        '
        'LabelX20
        '
        Me.LabelX20.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX20.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX20.Location = New System.Drawing.Point(10, 100)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(19, 18)
        Me.LabelX20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.TabIndex = 356
        Me.LabelX20.Values.Text = "H"
        '
        'LabelX19
        '
        Me.LabelX19.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX19.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX19.Location = New System.Drawing.Point(10, 70)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(22, 18)
        Me.LabelX19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.TabIndex = 355
        Me.LabelX19.Values.Text = "W"
        '
        'KryptonHeaderGroup22
        '
        Me.KryptonHeaderGroup22.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup22.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup22.Location = New System.Drawing.Point(610, 10)
        Me.KryptonHeaderGroup22.Name = "KryptonHeaderGroup22"
        '
        'KryptonHeaderGroup22.Panel
        '
        Me.KryptonHeaderGroup22.Panel.Controls.Add(Me.PLACEVALUET)
        Me.KryptonHeaderGroup22.Size = New System.Drawing.Size(100, 130)
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup22.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup22.TabIndex = 649
        Me.KryptonHeaderGroup22.Tag = ""
        Me.KryptonHeaderGroup22.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup22.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup22.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup4
        '
        Me.KryptonHeaderGroup4.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup4.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup4.Location = New System.Drawing.Point(410, 10)
        Me.KryptonHeaderGroup4.Name = "KryptonHeaderGroup4"
        '
        'KryptonHeaderGroup4.Panel
        '
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.BLDGNO)
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.BLDGNAME)
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.PLACET)
        Me.KryptonHeaderGroup4.Size = New System.Drawing.Size(200, 130)
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup4.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup4.TabIndex = 648
        Me.KryptonHeaderGroup4.Tag = ""
        Me.KryptonHeaderGroup4.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup4.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup4.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup27
        '
        Me.KryptonHeaderGroup27.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup27.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup27.Location = New System.Drawing.Point(610, 140)
        Me.KryptonHeaderGroup27.Name = "KryptonHeaderGroup27"
        '
        'KryptonHeaderGroup27.Panel
        '
        Me.KryptonHeaderGroup27.Panel.Controls.Add(Me.LabelX86)
        Me.KryptonHeaderGroup27.Panel.Controls.Add(Me.LabelX87)
        Me.KryptonHeaderGroup27.Panel.Controls.Add(Me.LabelX88)
        Me.KryptonHeaderGroup27.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonHeaderGroup27.Size = New System.Drawing.Size(100, 190)
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup27.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup27.TabIndex = 657
        Me.KryptonHeaderGroup27.Tag = ""
        Me.KryptonHeaderGroup27.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup27.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup27.ValuesSecondary.Heading = "Values"
        '
        'LabelX86
        '
        Me.LabelX86.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX86.ForeColor = System.Drawing.Color.Black
        Me.LabelX86.Location = New System.Drawing.Point(10, 40)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(32, 18)
        Me.LabelX86.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX86.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX86.TabIndex = 376
        Me.LabelX86.Values.Text = "Mtr."
        '
        'LabelX87
        '
        Me.LabelX87.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX87.ForeColor = System.Drawing.Color.Black
        Me.LabelX87.Location = New System.Drawing.Point(10, 70)
        Me.LabelX87.Name = "LabelX87"
        Me.LabelX87.Size = New System.Drawing.Size(32, 18)
        Me.LabelX87.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX87.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX87.TabIndex = 377
        Me.LabelX87.Values.Text = "Mtr."
        '
        'LabelX88
        '
        Me.LabelX88.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX88.ForeColor = System.Drawing.Color.Black
        Me.LabelX88.Location = New System.Drawing.Point(10, 100)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(32, 18)
        Me.LabelX88.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX88.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX88.TabIndex = 378
        Me.LabelX88.Values.Text = "Mtr."
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel16.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 383
        Me.KryptonLabel16.Values.Text = "Mtr."
        '
        'KryptonHeaderGroup28
        '
        Me.KryptonHeaderGroup28.AllowButtonSpecToolTips = True
        Me.KryptonHeaderGroup28.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup28.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup28.Location = New System.Drawing.Point(410, 140)
        Me.KryptonHeaderGroup28.Name = "KryptonHeaderGroup28"
        '
        'KryptonHeaderGroup28.Panel
        '
        Me.KryptonHeaderGroup28.Panel.Controls.Add(Me.HPT)
        Me.KryptonHeaderGroup28.Panel.Controls.Add(Me.STRUCTURETYPET)
        Me.KryptonHeaderGroup28.Panel.Controls.Add(Me.H)
        Me.KryptonHeaderGroup28.Panel.Controls.Add(Me.W)
        Me.KryptonHeaderGroup28.Panel.Controls.Add(Me.L)
        Me.KryptonHeaderGroup28.Size = New System.Drawing.Size(200, 190)
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup28.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup28.TabIndex = 656
        Me.KryptonHeaderGroup28.Tag = ""
        Me.KryptonHeaderGroup28.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.KryptonHeaderGroup28.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup28.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SpecificConditionG
        '
        Me.SpecificConditionG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SpecificConditionG.HeaderVisibleSecondary = False
        Me.SpecificConditionG.Location = New System.Drawing.Point(10, 10)
        Me.SpecificConditionG.Name = "SpecificConditionG"
        '
        'SpecificConditionG.Panel
        '
        Me.SpecificConditionG.Panel.Controls.Add(Me.LabelX2)
        Me.SpecificConditionG.Panel.Controls.Add(Me.LabelX3)
        Me.SpecificConditionG.Panel.Controls.Add(Me.LabelX4)
        Me.SpecificConditionG.Size = New System.Drawing.Size(400, 130)
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificConditionG.TabIndex = 641
        Me.SpecificConditionG.Tag = ""
        Me.SpecificConditionG.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        Me.SpecificConditionG.ValuesPrimary.Image = Nothing
        Me.SpecificConditionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX2
        '
        Me.LabelX2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX2.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX2.Location = New System.Drawing.Point(10, 10)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(96, 20)
        Me.LabelX2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX2.TabIndex = 337
        Me.LabelX2.Values.Text = "Structure Name"
        '
        'LabelX3
        '
        Me.LabelX3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX3.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX3.Location = New System.Drawing.Point(10, 40)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(77, 18)
        Me.LabelX3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.TabIndex = 338
        Me.LabelX3.Values.Text = "Structure ID"
        '
        'LabelX4
        '
        Me.LabelX4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX4.Location = New System.Drawing.Point(10, 70)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(115, 18)
        Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.TabIndex = 339
        Me.LabelX4.Values.Text = "Location Reference"
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(10, 140)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.eDKLRemarks)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.eDKLProjectName)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(400, 190)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup3.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup3.TabIndex = 643
        Me.KryptonHeaderGroup3.Tag = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "STRUCTURE DIMENSIONS"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(362, 33)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 382
        Me.KryptonLabel15.Values.Text = "Max. Height of Building " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Heighest protrusion of build" &
    "ing in case of complex shaped roof)"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(108, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 380
        Me.KryptonLabel14.Values.Text = "Type Of Structure"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(102, 18)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 342
        Me.eDKLDesignedID.Values.Text = "Structure Length"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(96, 18)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 343
        Me.eDKLRemarks.Values.Text = "Structure Width"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 100)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(100, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 344
        Me.eDKLProjectName.Values.Text = "Structure Height"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(10, 330)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.LabelX17)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(400, 190)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.TabIndex = 642
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "LOSS ASSESSMENT OF STRUCTURE"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(202, 18)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 377
        Me.KryptonLabel19.Values.Text = "Loss due to injury by electric shock"
        '
        'LabelX17
        '
        Me.LabelX17.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX17.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX17.Location = New System.Drawing.Point(10, 10)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(87, 18)
        Me.LabelX17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.TabIndex = 352
        Me.LabelX17.Values.Text = "Tolerable Risk"
    End Sub

End Class
