Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        eDKLProjectName6.Name = "eDKLProjectName6"
        eDKLProjectName6.Size = New System.Drawing.Size(23, 18)
        eDKLProjectName6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLProjectName6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLProjectName6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLProjectName6.TabIndex = 403
        eDKLProjectName6.Values.Text = "LL"
        '
        'eDKLProjectName9
        '
        eDKLProjectName9.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLProjectName9.ForeColor = System.Drawing.Color.Magenta
        eDKLProjectName9.Location = New System.Drawing.Point(10, 130)
        eDKLProjectName9.Name = "eDKLProjectName9"
        eDKLProjectName9.Size = New System.Drawing.Size(26, 18)
        eDKLProjectName9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLProjectName9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLProjectName9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLProjectName9.TabIndex = 400
        eDKLProjectName9.Values.Text = "TD"
        '
        'eDKLProjectName5
        '
        eDKLProjectName5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLProjectName5.ForeColor = System.Drawing.Color.Magenta
        eDKLProjectName5.Location = New System.Drawing.Point(10, 100)
        eDKLProjectName5.Name = "eDKLProjectName5"
        eDKLProjectName5.Size = New System.Drawing.Size(25, 18)
        eDKLProjectName5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLProjectName5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLProjectName5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLProjectName5.TabIndex = 399
        eDKLProjectName5.Values.Text = "CE"
        '
        'eDKLProjectName4
        '
        eDKLProjectName4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLProjectName4.ForeColor = System.Drawing.Color.Magenta
        eDKLProjectName4.Location = New System.Drawing.Point(10, 70)
        eDKLProjectName4.Name = "eDKLProjectName4"
        eDKLProjectName4.Size = New System.Drawing.Size(25, 18)
        eDKLProjectName4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLProjectName4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLProjectName4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLProjectName4.TabIndex = 398
        eDKLProjectName4.Values.Text = "CT"
        '
        'eDKLProjectName3
        '
        eDKLProjectName3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLProjectName3.ForeColor = System.Drawing.Color.Magenta
        eDKLProjectName3.Location = New System.Drawing.Point(10, 40)
        eDKLProjectName3.Name = "eDKLProjectName3"
        eDKLProjectName3.Size = New System.Drawing.Size(23, 18)
        eDKLProjectName3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLProjectName3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLProjectName3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLProjectName3.TabIndex = 397
        eDKLProjectName3.Values.Text = "CI"
        '
        'KryptonHeaderGroup35
        '
        KryptonHeaderGroup35.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup35.HeaderVisibleSecondary = False
        KryptonHeaderGroup35.Location = New System.Drawing.Point(610, 10)
        KryptonHeaderGroup35.Name = "KryptonHeaderGroup35"
        '
        'KryptonHeaderGroup35.Panel
        '
        KryptonHeaderGroup35.Panel.Controls.Add(CD)
        KryptonHeaderGroup35.Panel.Controls.Add(CE)
        KryptonHeaderGroup35.Panel.Controls.Add(CT)
        KryptonHeaderGroup35.Panel.Controls.Add(CI)
        KryptonHeaderGroup35.Size = New System.Drawing.Size(100, 220)
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup35.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup35.TabIndex = 657
        KryptonHeaderGroup35.Tag = ""
        KryptonHeaderGroup35.ValuesPrimary.Heading = "VALUE"
        KryptonHeaderGroup35.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup35.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup36
        '
        KryptonHeaderGroup36.AllowButtonSpecToolTips = True
        KryptonHeaderGroup36.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup36.HeaderVisibleSecondary = False
        KryptonHeaderGroup36.Location = New System.Drawing.Point(410, 10)
        KryptonHeaderGroup36.Name = "KryptonHeaderGroup36"
        '
        'KryptonHeaderGroup36.Panel
        '
        KryptonHeaderGroup36.Panel.Controls.Add(CDT)
        KryptonHeaderGroup36.Panel.Controls.Add(LL)
        KryptonHeaderGroup36.Panel.Controls.Add(CIT)
        KryptonHeaderGroup36.Panel.Controls.Add(CTT)
        KryptonHeaderGroup36.Panel.Controls.Add(CET)
        KryptonHeaderGroup36.Panel.Controls.Add(TD)
        KryptonHeaderGroup36.Size = New System.Drawing.Size(200, 220)
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup36.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup36.TabIndex = 656
        KryptonHeaderGroup36.Tag = ""
        KryptonHeaderGroup36.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        KryptonHeaderGroup36.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup36.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup5
        '
        KryptonHeaderGroup5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup5.HeaderVisibleSecondary = False
        KryptonHeaderGroup5.Location = New System.Drawing.Point(10, 10)
        KryptonHeaderGroup5.Name = "KryptonHeaderGroup5"
        '
        'KryptonHeaderGroup5.Panel
        '
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX32)
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX37)
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX31)
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX30)
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX35)
        KryptonHeaderGroup5.Panel.Controls.Add(LabelX34)
        KryptonHeaderGroup5.Size = New System.Drawing.Size(400, 220)
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup5.TabIndex = 646
        KryptonHeaderGroup5.Tag = ""
        KryptonHeaderGroup5.ValuesPrimary.Heading = " AMBIENCE FACTORS "
        KryptonHeaderGroup5.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup5.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX32
        '
        LabelX32.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX32.ForeColor = System.Drawing.Color.Maroon
        LabelX32.Location = New System.Drawing.Point(10, 10)
        LabelX32.Name = "LabelX32"
        LabelX32.Size = New System.Drawing.Size(110, 18)
        LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX32.TabIndex = 358
        LabelX32.Values.Text = "Structure Location"
        '
        'LabelX37
        '
        LabelX37.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX37.ForeColor = System.Drawing.Color.Maroon
        LabelX37.Location = New System.Drawing.Point(10, 160)
        LabelX37.Name = "LabelX37"
        LabelX37.Size = New System.Drawing.Size(180, 18)
        LabelX37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX37.TabIndex = 365
        LabelX37.Values.Text = "Length of External Line Section"
        '
        'LabelX31
        '
        LabelX31.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX31.ForeColor = System.Drawing.Color.Maroon
        LabelX31.Location = New System.Drawing.Point(10, 40)
        LabelX31.Name = "LabelX31"
        LabelX31.Size = New System.Drawing.Size(135, 18)
        LabelX31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX31.TabIndex = 359
        LabelX31.Values.Text = "Line Installation Factor"
        '
        'LabelX30
        '
        LabelX30.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX30.ForeColor = System.Drawing.Color.Maroon
        LabelX30.Location = New System.Drawing.Point(10, 70)
        LabelX30.Name = "LabelX30"
        LabelX30.Size = New System.Drawing.Size(118, 18)
        LabelX30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX30.TabIndex = 360
        LabelX30.Values.Text = "Incoming Line Type"
        '
        'LabelX35
        '
        LabelX35.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX35.ForeColor = System.Drawing.Color.Maroon
        LabelX35.Location = New System.Drawing.Point(10, 100)
        LabelX35.Name = "LabelX35"
        LabelX35.Size = New System.Drawing.Size(170, 18)
        LabelX35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX35.TabIndex = 361
        LabelX35.Values.Text = "Incoming Line Environmental"
        '
        'LabelX34
        '
        LabelX34.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX34.ForeColor = System.Drawing.Color.Maroon
        LabelX34.Location = New System.Drawing.Point(10, 130)
        LabelX34.Name = "LabelX34"
        LabelX34.Size = New System.Drawing.Size(184, 18)
        LabelX34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX34.TabIndex = 362
        LabelX34.Values.Text = "No. of Thunderstorm Days/Year"
        '
        'KryptonHeaderGroup6
        '
        KryptonHeaderGroup6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup6.HeaderVisibleSecondary = False
        KryptonHeaderGroup6.Location = New System.Drawing.Point(10, 230)
        KryptonHeaderGroup6.Name = "KryptonHeaderGroup6"
        '
        'KryptonHeaderGroup6.Panel
        '
        KryptonHeaderGroup6.Panel.Controls.Add(LabelX42)
        KryptonHeaderGroup6.Panel.Controls.Add(LabelX41)
        KryptonHeaderGroup6.Panel.Controls.Add(LabelX39)
        KryptonHeaderGroup6.Panel.Controls.Add(LabelX40)
        KryptonHeaderGroup6.Size = New System.Drawing.Size(400, 160)
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup6.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup6.TabIndex = 647
        KryptonHeaderGroup6.Tag = ""
        KryptonHeaderGroup6.ValuesPrimary.Heading = " ADJACENT BUILDING INFORMATION "
        KryptonHeaderGroup6.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup6.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX42
        '
        LabelX42.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX42.ForeColor = System.Drawing.Color.Maroon
        LabelX42.Location = New System.Drawing.Point(10, 100)
        LabelX42.Name = "LabelX42"
        LabelX42.Size = New System.Drawing.Size(158, 18)
        LabelX42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX42.TabIndex = 372
        LabelX42.Values.Text = "Structure/Building Location"
        '
        'LabelX41
        '
        LabelX41.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX41.ForeColor = System.Drawing.Color.Maroon
        LabelX41.Location = New System.Drawing.Point(10, 70)
        LabelX41.Name = "LabelX41"
        LabelX41.Size = New System.Drawing.Size(93, 18)
        LabelX41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX41.TabIndex = 370
        LabelX41.Values.Text = "Building Height"
        '
        'LabelX39
        '
        LabelX39.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX39.ForeColor = System.Drawing.Color.Maroon
        LabelX39.Location = New System.Drawing.Point(10, 10)
        LabelX39.Name = "LabelX39"
        LabelX39.Size = New System.Drawing.Size(95, 18)
        LabelX39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX39.TabIndex = 368
        LabelX39.Values.Text = "Building Length"
        '
        'LabelX40
        '
        LabelX40.Font = New System.Drawing.Font("Tahoma", 11.25!)
        LabelX40.ForeColor = System.Drawing.Color.Maroon
        LabelX40.Location = New System.Drawing.Point(10, 40)
        LabelX40.Name = "LabelX40"
        LabelX40.Size = New System.Drawing.Size(89, 18)
        LabelX40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        LabelX40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        LabelX40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelX40.TabIndex = 369
        LabelX40.Values.Text = "Building Width"
        '
        'ProtectionMeasuresTabT
        '
        ProtectionMeasuresTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup57)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup58)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup59)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup60)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup53)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup54)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup55)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup56)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup49)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup50)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup51)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup52)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup45)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup46)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup47)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup48)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup7)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup9)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup10)
        ProtectionMeasuresTabT.Controls.Add(KryptonHeaderGroup11)
        ProtectionMeasuresTabT.Flags = 65534
        ProtectionMeasuresTabT.LastVisibleSet = True
        ProtectionMeasuresTabT.MinimumSize = New System.Drawing.Size(50, 50)
        ProtectionMeasuresTabT.Name = "ProtectionMeasuresTabT"
        ProtectionMeasuresTabT.Size = New System.Drawing.Size(877, 530)
        ProtectionMeasuresTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        ProtectionMeasuresTabT.Text = "Protection Measures Taken"
        ProtectionMeasuresTabT.TextDescription = ""
        ProtectionMeasuresTabT.TextTitle = ""
        ProtectionMeasuresTabT.ToolTipTitle = "Page ToolTip"
        ProtectionMeasuresTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'KryptonHeaderGroup57
        '
        KryptonHeaderGroup57.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup57.HeaderVisibleSecondary = False
        KryptonHeaderGroup57.Location = New System.Drawing.Point(780, 440)
        KryptonHeaderGroup57.Name = "KryptonHeaderGroup57"
        '
        'KryptonHeaderGroup57.Panel
        '
        KryptonHeaderGroup57.Panel.Controls.Add(eDKLDesignedBy5)
        KryptonHeaderGroup57.Size = New System.Drawing.Size(86, 70)
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup57.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup57.TabIndex = 671
        KryptonHeaderGroup57.Tag = ""
        KryptonHeaderGroup57.ValuesPrimary.Heading = "EQ/TABLE"
        KryptonHeaderGroup57.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup57.ValuesSecondary.Heading = "Values"
        '
        'eDKLDesignedBy5
        '
        eDKLDesignedBy5.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedBy5.ForeColor = System.Drawing.Color.Black
        eDKLDesignedBy5.Location = New System.Drawing.Point(10, 10)
        eDKLDesignedBy5.Name = "eDKLDesignedBy5"
        eDKLDesignedBy5.Size = New System.Drawing.Size(62, 18)
        eDKLDesignedBy5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedBy5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedBy5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedBy5.TabIndex = 430
        eDKLDesignedBy5.Values.Text = "Table B.9"
        '
        'KryptonHeaderGroup58
        '
        KryptonHeaderGroup58.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup58.HeaderVisibleSecondary = False
        KryptonHeaderGroup58.Location = New System.Drawing.Point(710, 440)
        KryptonHeaderGroup58.Name = "KryptonHeaderGroup58"
        '
        'KryptonHeaderGroup58.Panel
        '
        KryptonHeaderGroup58.Panel.Controls.Add(eDKLDesignedID4)
        KryptonHeaderGroup58.Size = New System.Drawing.Size(70, 70)
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup58.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup58.TabIndex = 670
        KryptonHeaderGroup58.Tag = ""
        KryptonHeaderGroup58.ValuesPrimary.Heading = "LEGEND"
        KryptonHeaderGroup58.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup58.ValuesSecondary.Heading = "Values"
        '
        'eDKLDesignedID4
        '
        eDKLDesignedID4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedID4.ForeColor = System.Drawing.Color.Magenta
        eDKLDesignedID4.Location = New System.Drawing.Point(10, 10)
        eDKLDesignedID4.Name = "eDKLDesignedID4"
        eDKLDesignedID4.Size = New System.Drawing.Size(28, 18)
        eDKLDesignedID4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedID4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedID4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedID4.TabIndex = 419
        eDKLDesignedID4.Values.Text = "PLI"
        '
        'KryptonHeaderGroup59
        '
        KryptonHeaderGroup59.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup59.HeaderVisibleSecondary = False
        KryptonHeaderGroup59.Location = New System.Drawing.Point(610, 440)
        KryptonHeaderGroup59.Name = "KryptonHeaderGroup59"
        '
        'KryptonHeaderGroup59.Panel
        '
        KryptonHeaderGroup59.Panel.Controls.Add(PLI)
        KryptonHeaderGroup59.Size = New System.Drawing.Size(100, 70)
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup59.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup59.TabIndex = 669
        KryptonHeaderGroup59.Tag = ""
        KryptonHeaderGroup59.ValuesPrimary.Heading = "VALUE"
        KryptonHeaderGroup59.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup59.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup60
        '
        KryptonHeaderGroup60.AllowButtonSpecToolTips = True
        KryptonHeaderGroup60.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup60.HeaderVisibleSecondary = False
        KryptonHeaderGroup60.Location = New System.Drawing.Point(410, 440)
        KryptonHeaderGroup60.Name = "KryptonHeaderGroup60"
        '
        'KryptonHeaderGroup60.Panel
        '
        KryptonHeaderGroup60.Panel.Controls.Add(PLIT)
        KryptonHeaderGroup60.Size = New System.Drawing.Size(200, 70)
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup60.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup60.TabIndex = 668
        KryptonHeaderGroup60.Tag = ""
        KryptonHeaderGroup60.ValuesPrimary.Heading = "STRUCTURE DETAILS "
        KryptonHeaderGroup60.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup60.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonHeaderGroup53
        '
        KryptonHeaderGroup53.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup53.HeaderVisibleSecondary = False
        KryptonHeaderGroup53.Location = New System.Drawing.Point(780, 280)
        KryptonHeaderGroup53.Name = "KryptonHeaderGroup53"
        '
        'KryptonHeaderGroup53.Panel
        '
        KryptonHeaderGroup53.Panel.Controls.Add(eDKLDesignedBy1)
        KryptonHeaderGroup53.Panel.Controls.Add(eDKLDesignedBy2)
        KryptonHeaderGroup53.Panel.Controls.Add(eDKLDesignedBy4)
        KryptonHeaderGroup53.Panel.Controls.Add(eDKLDesignedBy3)
        KryptonHeaderGroup53.Size = New System.Drawing.Size(86, 160)
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup53.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup53.TabIndex = 667
        KryptonHeaderGroup53.Tag = ""
        KryptonHeaderGroup53.ValuesPrimary.Heading = "EQ/TABLE"
        KryptonHeaderGroup53.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup53.ValuesSecondary.Heading = "Values"
        '
        'eDKLDesignedBy1
        '
        eDKLDesignedBy1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedBy1.ForeColor = System.Drawing.Color.Black
        eDKLDesignedBy1.Location = New System.Drawing.Point(10, 10)
        eDKLDesignedBy1.Name = "eDKLDesignedBy1"
        eDKLDesignedBy1.Size = New System.Drawing.Size(50, 18)
        eDKLDesignedBy1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedBy1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedBy1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedBy1.TabIndex = 426
        eDKLDesignedBy1.Values.Text = "Eq. B.7"
        '
        'eDKLDesignedBy2
        '
        eDKLDesignedBy2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedBy2.ForeColor = System.Drawing.Color.Black
        eDKLDesignedBy2.Location = New System.Drawing.Point(10, 40)
        eDKLDesignedBy2.Name = "eDKLDesignedBy2"
        eDKLDesignedBy2.Size = New System.Drawing.Size(62, 18)
        eDKLDesignedBy2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedBy2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedBy2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedBy2.TabIndex = 427
        eDKLDesignedBy2.Values.Text = "Table B.6"
        '
        'eDKLDesignedBy4
        '
        eDKLDesignedBy4.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedBy4.ForeColor = System.Drawing.Color.Black
        eDKLDesignedBy4.Location = New System.Drawing.Point(10, 100)
        eDKLDesignedBy4.Name = "eDKLDesignedBy4"
        eDKLDesignedBy4.Size = New System.Drawing.Size(62, 18)
        eDKLDesignedBy4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedBy4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedBy4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedBy4.TabIndex = 429
        eDKLDesignedBy4.Values.Text = "Table B.8"
        '
        'eDKLDesignedBy3
        '
        eDKLDesignedBy3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedBy3.ForeColor = System.Drawing.Color.Black
        eDKLDesignedBy3.Location = New System.Drawing.Point(10, 70)
        eDKLDesignedBy3.Name = "eDKLDesignedBy3"
        eDKLDesignedBy3.Size = New System.Drawing.Size(62, 18)
        eDKLDesignedBy3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedBy3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedBy3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedBy3.TabIndex = 428
        eDKLDesignedBy3.Values.Text = "Table B.7"
        '
        'KryptonHeaderGroup54
        '
        KryptonHeaderGroup54.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup54.HeaderVisibleSecondary = False
        KryptonHeaderGroup54.Location = New System.Drawing.Point(710, 280)
        KryptonHeaderGroup54.Name = "KryptonHeaderGroup54"
        '
        'KryptonHeaderGroup54.Panel
        '
        KryptonHeaderGroup54.Panel.Controls.Add(eDKLDesignedID0)
        KryptonHeaderGroup54.Panel.Controls.Add(eDKLDesignedID2)
        KryptonHeaderGroup54.Panel.Controls.Add(eDKLDesignedID3)
        KryptonHeaderGroup54.Panel.Controls.Add(eDKLDesignedID1)
        KryptonHeaderGroup54.Size = New System.Drawing.Size(70, 160)
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Border.Rounding = 0
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Border.Width = 1
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        KryptonHeaderGroup54.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup54.TabIndex = 666
        KryptonHeaderGroup54.Tag = ""
        KryptonHeaderGroup54.ValuesPrimary.Heading = "LEGEND"
        KryptonHeaderGroup54.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup54.ValuesSecondary.Heading = "Values"
        '
        'eDKLDesignedID0
        '
        eDKLDesignedID0.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedID0.ForeColor = System.Drawing.Color.Magenta
        eDKLDesignedID0.Location = New System.Drawing.Point(10, 10)
        eDKLDesignedID0.Name = "eDKLDesignedID0"
        eDKLDesignedID0.Size = New System.Drawing.Size(31, 18)
        eDKLDesignedID0.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedID0.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedID0.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedID0.TabIndex = 413
        eDKLDesignedID0.Values.Text = "KS4"
        '
        'eDKLDesignedID2
        '
        eDKLDesignedID2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedID2.ForeColor = System.Drawing.Color.Magenta
        eDKLDesignedID2.Location = New System.Drawing.Point(10, 70)
        eDKLDesignedID2.Name = "eDKLDesignedID2"
        eDKLDesignedID2.Size = New System.Drawing.Size(32, 18)
        eDKLDesignedID2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedID2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedID2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedID2.TabIndex = 417
        eDKLDesignedID2.Values.Text = "PEB"
        '
        'eDKLDesignedID3
        '
        eDKLDesignedID3.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedID3.ForeColor = System.Drawing.Color.Magenta
        eDKLDesignedID3.Location = New System.Drawing.Point(10, 100)
        eDKLDesignedID3.Name = "eDKLDesignedID3"
        eDKLDesignedID3.Size = New System.Drawing.Size(32, 18)
        eDKLDesignedID3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedID3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedID3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedID3.TabIndex = 418
        eDKLDesignedID3.Values.Text = "PLD"
        '
        'eDKLDesignedID1
        '
        eDKLDesignedID1.Font = New System.Drawing.Font("Tahoma", 11.25!)
        eDKLDesignedID1.ForeColor = System.Drawing.Color.Magenta
        eDKLDesignedID1.Location = New System.Drawing.Point(10, 40)
        eDKLDesignedID1.Name = "eDKLDesignedID1"
        eDKLDesignedID1.Size = New System.Drawing.Size(33, 18)
        eDKLDesignedID1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        eDKLDesignedID1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        eDKLDesignedID1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        eDKLDesignedID1.TabIndex = 416
        eDKLDesignedID1.Values.Text = "PTU"
        '
        'KryptonHeaderGroup55
        '
        KryptonHeaderGroup55.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        KryptonHeaderGroup55.HeaderVisibleSecondary = False
    End Sub
End Class
