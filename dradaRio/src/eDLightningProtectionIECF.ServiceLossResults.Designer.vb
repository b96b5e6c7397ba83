Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        CType(KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(KryptonHeaderGroup21.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KryptonHeaderGroup21.TabIndex = 658
        KryptonHeaderGroup21.Tag = ""
        KryptonHeaderGroup21.ValuesPrimary.Heading = "LOSS TO HUMAN LIFE-L1"
        KryptonHeaderGroup21.ValuesPrimary.Image = Nothing
        KryptonHeaderGroup21.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX230
        '
        Me.LabelX230.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX230.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX230.Location = New System.Drawing.Point(10, 10)
        Me.LabelX230.Name = "LabelX230"
        Me.LabelX230.Size = New System.Drawing.Size(315, 18)
        Me.LabelX230.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX230.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX230.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX230.TabIndex = 416
        Me.LabelX230.Values.Text = "Loss due to injury to living beings by electric shock (LA)"
        '
        'LabelX232
        '
        Me.LabelX232.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX232.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX232.Location = New System.Drawing.Point(10, 70)
        Me.LabelX232.Name = "LabelX232"
        Me.LabelX232.Size = New System.Drawing.Size(262, 18)
        Me.LabelX232.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX232.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX232.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX232.TabIndex = 418
        Me.LabelX232.Values.Text = "Loss related to failure of internal systems (LC)"
        '
        'LabelX231
        '
        Me.LabelX231.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX231.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX231.Location = New System.Drawing.Point(10, 40)
        Me.LabelX231.Name = "LabelX231"
        Me.LabelX231.Size = New System.Drawing.Size(278, 18)
        Me.LabelX231.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX231.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX231.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX231.TabIndex = 417
        Me.LabelX231.Values.Text = "Loss in structure related to physical damage (LB)"
        '
        'LosAssessmentServiceTabTT
        '
        Me.LosAssessmentServiceTabTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.CONCLUSIONServiceTT)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup1)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup17)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup41)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup42)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup92)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup93)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup94)
        Me.LosAssessmentServiceTabTT.Controls.Add(Me.KryptonHeaderGroup20)
        Me.LosAssessmentServiceTabTT.Flags = 65534
        Me.LosAssessmentServiceTabTT.LastVisibleSet = True
        Me.LosAssessmentServiceTabTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.LosAssessmentServiceTabTT.Name = "LosAssessmentServiceTabTT"
        Me.LosAssessmentServiceTabTT.Size = New System.Drawing.Size(877, 530)
        Me.LosAssessmentServiceTabTT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.LosAssessmentServiceTabTT.Text = "Loss Assessment"
        Me.LosAssessmentServiceTabTT.TextDescription = ""
        Me.LosAssessmentServiceTabTT.TextTitle = ""
        Me.LosAssessmentServiceTabTT.ToolTipTitle = "Page ToolTip"
        Me.LosAssessmentServiceTabTT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(780, 100)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(90, 310)
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 693
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Values"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 519
        Me.KryptonLabel12.Values.Text = "Eq. 7"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 520
        Me.KryptonLabel13.Values.Text = "Eq. 8"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(51, 18)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 527
        Me.KryptonLabel21.Values.Text = "Table 4"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel22.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 521
        Me.KryptonLabel22.Values.Text = "Eq. 9"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel24.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 523
        Me.KryptonLabel24.Values.Text = "Eq. 11"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel25.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 524
        Me.KryptonLabel25.Values.Text = "Eq. 12"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel26.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 525
        Me.KryptonLabel26.Values.Text = "Eq. 13"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 526
        Me.KryptonLabel27.Values.Text = "Eq. 1"
        '
        'KryptonHeaderGroup17
        '
        Me.KryptonHeaderGroup17.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup17.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup17.Location = New System.Drawing.Point(710, 100)
        Me.KryptonHeaderGroup17.Name = "KryptonHeaderGroup17"
        '
        'KryptonHeaderGroup17.Panel
        '
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel30)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonHeaderGroup17.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonHeaderGroup17.Size = New System.Drawing.Size(70, 310)
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup17.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup17.TabIndex = 692
        Me.KryptonHeaderGroup17.Tag = ""
        Me.KryptonHeaderGroup17.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup17.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup17.ValuesSecondary.Heading = "Values"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel29.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel29.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 517
        Me.KryptonLabel29.Values.Text = "RT"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel30.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.TabIndex = 515
        Me.KryptonLabel30.Values.Text = "RZ"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel31.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 514
        Me.KryptonLabel31.Values.Text = "RW"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel32.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 516
        Me.KryptonLabel32.Values.Text = "R1"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(26, 18)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 513
        Me.KryptonLabel33.Values.Text = "RV"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel35.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 511
        Me.KryptonLabel35.Values.Text = "RM"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel36.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(26, 18)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.TabIndex = 510
        Me.KryptonLabel36.Values.Text = "RC"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel37.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 509
        Me.KryptonLabel37.Values.Text = "RB"
        '
        'KryptonHeaderGroup41
        '
        Me.KryptonHeaderGroup41.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup41.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup41.Location = New System.Drawing.Point(10, 100)
        Me.KryptonHeaderGroup41.Name = "KryptonHeaderGroup41"
        '
        'KryptonHeaderGroup41.Panel
        '
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.RTOLServiceTT)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.Line1)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonHeaderGroup41.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonHeaderGroup41.Size = New System.Drawing.Size(551, 310)
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup41.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup41.TabIndex = 690
        Me.KryptonHeaderGroup41.Tag = ""
        Me.KryptonHeaderGroup41.ValuesPrimary.Heading = "RISK OF LOSS TO ECONOMY-L4"
        Me.KryptonHeaderGroup41.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup41.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel38.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(105, 18)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 504
        Me.KryptonLabel38.Values.Text = "TOLERABLE RISK"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel39.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel39.Location = New System.Drawing.Point(10, 250)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(85, 18)
        Me.KryptonLabel39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 506
        Me.KryptonLabel39.Values.Text = "CONCLUSION"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Location = New System.Drawing.Point(0, 510)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(880, 1)
        Me.Line1.TabIndex = 541
        Me.Line1.Text = "Line1"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel41.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(321, 18)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 496
        Me.KryptonLabel41.Values.Text = "Physical damage to a structure - Flashes to the Structure"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel42.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(296, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 497
        Me.KryptonLabel42.Values.Text = "Failure of internal systems - Flashes to the Structure"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel43.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(290, 18)
        Me.KryptonLabel43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.TabIndex = 498
        Me.KryptonLabel43.Values.Text = "Failure of internal systems - Flashes Near Structure"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel45.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(316, 18)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.TabIndex = 500
        Me.KryptonLabel45.Values.Text = "Physical damage to structure - Flashes to Incoming Line"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel46.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(302, 18)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.TabIndex = 501
        Me.KryptonLabel46.Values.Text = "Failure of internal systems - Flashes to Incoming Line"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel47.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(287, 18)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 502
        Me.KryptonLabel47.Values.Text = "Failure of internal systems - Flashes Near The Line"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel48.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(269, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 503
        Me.KryptonLabel48.Values.Text = "RISK OF LOSS OF HUMAN LIFE IN STRUCTURE"
        '
        'KryptonHeaderGroup42
        '
        Me.KryptonHeaderGroup42.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup42.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup42.Location = New System.Drawing.Point(560, 100)
        Me.KryptonHeaderGroup42.Name = "KryptonHeaderGroup42"
        '
        'KryptonHeaderGroup42.Panel
        '
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RBServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RCServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RTServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RMServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RVServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RWServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.R1ServiceTT)
        Me.KryptonHeaderGroup42.Panel.Controls.Add(Me.RZServiceTT)
        Me.KryptonHeaderGroup42.Size = New System.Drawing.Size(150, 310)
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup42.StateNormal.HeaderPrimary, ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup42.TabIndex = 691
        Me.KryptonHeaderGroup42.Tag = ""
        Me.KryptonHeaderGroup42.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup42.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup42.ValuesSecondary.Heading = "Values"
        '
        'RBServiceTT
        '
        Me.RBServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RBServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RBServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RBServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RBServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RBServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        '
        '
        '
        Me.RBServiceTT.DisplayFormat = "########0.########"
        Me.RBServiceTT.Enabled = False
        Me.RBServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RBServiceTT.Increment = 1.0R
        Me.RBServiceTT.Location = New System.Drawing.Point(10, 10)
        Me.RBServiceTT.MinValue = 0.0R
        Me.RBServiceTT.Name = "RBServiceTT"
        Me.RBServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RBServiceTT.TabIndex = 529
        Me.RBServiceTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.RBServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RBServiceTT.WatermarkText = "N.A."
        '
        'RCServiceTT
        '
        Me.RCServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RCServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RCServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RCServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RCServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RCServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        '
        '
        '
        Me.RCServiceTT.DisplayFormat = "########0.########"
        Me.RCServiceTT.Enabled = False
        Me.RCServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RCServiceTT.Increment = 1.0R
        Me.RCServiceTT.Location = New System.Drawing.Point(10, 40)
        Me.RCServiceTT.MinValue = 0.0R
        Me.RCServiceTT.Name = "RCServiceTT"
        Me.RCServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RCServiceTT.TabIndex = 530
        Me.RCServiceTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.RCServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RCServiceTT.WatermarkText = "N.A."
        '
        'RTServiceTT
        '
        Me.RTServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RTServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RTServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RTServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RTServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        '
        '
        '
        Me.RTServiceTT.DisplayFormat = "########0.########"
        Me.RTServiceTT.Enabled = False
        Me.RTServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RTServiceTT.Increment = 1.0R
        Me.RTServiceTT.Location = New System.Drawing.Point(10, 220)
        Me.RTServiceTT.MinValue = 0.0R
        Me.RTServiceTT.Name = "RTServiceTT"
        Me.RTServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RTServiceTT.TabIndex = 537
        Me.RTServiceTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.RTServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RTServiceTT.WatermarkText = "N.A."
        '
        'RMServiceTT
        '
        Me.RMServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RMServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RMServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RMServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RMServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RMServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        '
        '
        '
        Me.RMServiceTT.DisplayFormat = "########0.########"
        Me.RMServiceTT.Enabled = False
        Me.RMServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RMServiceTT.Increment = 1.0R
        Me.RMServiceTT.Location = New System.Drawing.Point(10, 70)
        Me.RMServiceTT.MinValue = 0.0R
        Me.RMServiceTT.Name = "RMServiceTT"
        Me.RMServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RMServiceTT.TabIndex = 531
        Me.RMServiceTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.RMServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RMServiceTT.WatermarkText = "N.A."
        '
        'RVServiceTT
        '
        Me.RVServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RVServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RVServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RVServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RVServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RVServiceTT.DisabledForeColor = System.Drawing.Color.Blue
        '
        '
        '
        Me.RVServiceTT.DisplayFormat = "########0.########"
        Me.RVServiceTT.Enabled = False
        Me.RVServiceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RVServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.RVServiceTT.Increment = 1.0R
        Me.RVServiceTT.Location = New System.Drawing.Point(10, 100)
        Me.RVServiceTT.MinValue = 0.0R
        Me.RVServiceTT.Name = "RVServiceTT"
        Me.RVServiceTT.Size = New System.Drawing.Size(130, 22)
        Me.RVServiceTT.TabIndex = 533
        Me.RVServiceTT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.RVServiceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RVServiceTT.WatermarkText = "N.A."
        '
        'RWServiceTT
        '
        Me.RWServiceTT.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.RWServiceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RWServiceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RWServiceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RWServiceTT.DisabledBackColor = System.Drawing.Color.Silver
    End Sub

End Class
