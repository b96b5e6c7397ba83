Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports System.ComponentModel

Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(121, 18)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 653
        Me.KryptonLabel44.Values.Text = "Corrosion Allowance"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel54.Location = New System.Drawing.Point(330, 310)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(60, 18)
        Me.KryptonLabel54.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel54.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.TabIndex = 651
        Me.KryptonLabel54.Values.Text = "J/cm³ °C"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel53.Location = New System.Drawing.Point(10, 310)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(147, 18)
        Me.KryptonLabel53.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel53.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.TabIndex = 650
        Me.KryptonLabel53.Values.Text = "Thermal Capacity (TCAP)"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 498
        Me.Label1.Values.Text = "Grid Earthing Material Type"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(10, 250)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(94, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 511
        Me.Label50.Values.Text = "Specific Weight"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(330, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 497
        Me.Label40.Values.Text = "°C"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(10, 280)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(211, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 514
        Me.Label51.Values.Text = "Thermal Co-eff of Resistance At 0 °C"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(330, 220)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 523
        Me.Label59.Values.Text = "°C"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(330, 250)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(67, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 529
        Me.Label64.Values.Text = "Gram/cm³"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(330, 70)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(47, 18)
        Me.Label68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.TabIndex = 533
        Me.Label68.Values.Text = "µΩ-cm"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(10, 130)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 18)
        Me.Label45.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.TabIndex = 502
        Me.Label45.Values.Text = "Type Of Joint"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(330, 100)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 521
        Me.Label57.Values.Text = "°C"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(10, 220)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(221, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 525
        Me.Label61.Values.Text = "Reciprocal of Temperature Co-efficient"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(10, 70)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(115, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 500
        Me.Label43.Values.Text = "Resistivity At 20 °C"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(10, 100)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(149, 18)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.TabIndex = 501
        Me.Label44.Values.Text = "Maximum  Material Temp"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(330, 160)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(23, 18)
        Me.Label108.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label108.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label108.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.TabIndex = 538
        Me.Label108.Values.Text = "%"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(10, 190)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(226, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 508
        Me.Label48.Values.Text = "Temp. Co-eff of Resistivity at Ref Temp"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(10, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(139, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 499
        Me.Label42.Values.Text = "Reference Temperature"
        '
        'eDOptionsFlyPanel
        '
        Me.eDOptionsFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDOptionsFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDOptionsFlyPanel.IsSplitterFixed = True
        Me.eDOptionsFlyPanel.Location = New System.Drawing.Point(420, 10)
        Me.eDOptionsFlyPanel.Name = "eDOptionsFlyPanel"
        Me.eDOptionsFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDOptionsFlyPanel.Panel1
        '
        Me.eDOptionsFlyPanel.Panel1.Controls.Add(Me.eDOptionsFlyClose)
        Me.eDOptionsFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDOptionsFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDOptionsFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDOptionsFlyPanel.Panel2
        '
        Me.eDOptionsFlyPanel.Panel2.Controls.Add(Me.ConductorSpacingG)
        Me.eDOptionsFlyPanel.Panel2.Controls.Add(Me.ConductorSizeG)
        Me.eDOptionsFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDOptionsFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDOptionsFlyPanel.Size = New System.Drawing.Size(290, 308)
        Me.eDOptionsFlyPanel.SplitterDistance = 25
        Me.eDOptionsFlyPanel.SplitterWidth = 0
        Me.eDOptionsFlyPanel.TabIndex = 628
        '
        'eDOptionsFlyClose
        '
        Me.eDOptionsFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDOptionsFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDOptionsFlyClose.Location = New System.Drawing.Point(265, 0)
        Me.eDOptionsFlyClose.Name = "eDOptionsFlyClose"
        Me.eDOptionsFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDOptionsFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDOptionsFlyClose.TabIndex = 9
        Me.eDOptionsFlyClose.Values.Image = CType(resources.GetObject("eDOptionsFlyClose.Values.Image"), System.Drawing.Image)
        Me.eDOptionsFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDOptionsFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDOptionsFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDOptionsFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDOptionsFlyClose.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDOptionsFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDOptionsFlyClose.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDOptionsFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDOptionsFlyClose.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDOptionsFlyClose.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'ConductorSpacingG
        '
        Me.ConductorSpacingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ConductorSpacingG.HeaderVisibleSecondary = False
        Me.ConductorSpacingG.Location = New System.Drawing.Point(10, 110)
        Me.ConductorSpacingG.Name = "ConductorSpacingG"
        '
        'ConductorSpacingG.Panel
        '
        Me.ConductorSpacingG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.Label75)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.Label54)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.Label74)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.OIterationDistanceStartT)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.OIterationStepT)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.AutoCondSpacingB)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.ManualCondSpacingB)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.Label55)
        Me.ConductorSpacingG.Panel.Controls.Add(Me.OConductorSpacingT)
        Me.ConductorSpacingG.Size = New System.Drawing.Size(270, 160)
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSpacingG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSpacingG.TabIndex = 576
        Me.ConductorSpacingG.Tag = ""
        Me.ConductorSpacingG.ValuesPrimary.Heading = "Conductor Spacing"
        Me.ConductorSpacingG.ValuesPrimary.Image = Nothing
        Me.ConductorSpacingG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(83, 20)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.TabIndex = 375
        Me.KryptonLabel10.Values.Text = "Iteration step"
        '
        'Label75
        '
        Me.Label75.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(240, 100)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 20)
        Me.Label75.TabIndex = 374
        Me.Label75.Values.Text = "Mtr"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(10, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(115, 20)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label54.TabIndex = 252
        Me.Label54.Values.Text = "Conductor Spacing"
        '
        'Label74
        '
        Me.Label74.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(240, 40)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 20)
        Me.Label74.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label74.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label74.TabIndex = 373
        Me.Label74.Values.Text = "Mtr"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Maroon
        Me.Label55.Location = New System.Drawing.Point(10, 70)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(141, 20)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label55.TabIndex = 366
        Me.Label55.Values.Text = "Iteration Distance Starts"
        '
        'ConductorSizeG
        '
        Me.ConductorSizeG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ConductorSizeG.HeaderVisibleSecondary = False
        Me.ConductorSizeG.Location = New System.Drawing.Point(10, 10)
        Me.ConductorSizeG.Name = "ConductorSizeG"
        '
        'ConductorSizeG.Panel
        '
        Me.ConductorSizeG.Panel.Controls.Add(Me.ManualCondSizeB)
        Me.ConductorSizeG.Panel.Controls.Add(Me.AutoCondSizeB)
        Me.ConductorSizeG.Panel.Controls.Add(Me.Label53)
        Me.ConductorSizeG.Panel.Controls.Add(Me.SelectedConductorSizeT)
        Me.ConductorSizeG.Size = New System.Drawing.Size(270, 90)
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSizeG.TabIndex = 575
        Me.ConductorSizeG.Tag = ""
        Me.ConductorSizeG.ValuesPrimary.Heading = "Conductor Size"
        Me.ConductorSizeG.ValuesPrimary.Image = Nothing
        Me.ConductorSizeG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Maroon
        Me.Label53.Location = New System.Drawing.Point(10, 40)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(32, 20)
        Me.Label53.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label53.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label53.TabIndex = 252
        Me.Label53.Values.Text = "Size"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "BRAZED"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "BOLTED"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "WELDED"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "OTHER"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "AL"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "CU"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "STEEL"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "GI"
        '
        'eDMaterialFlyout
        '
        Me.eDMaterialFlyout.Content = Me.eDMaterialFlyPanel
        Me.eDMaterialFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDMaterialFlyout.DropShadow = False
        Me.eDMaterialFlyout.TargetControl = Me.eDMaterialHG
        '
        'eDOptionsFlyout
        '
        Me.eDOptionsFlyout.Content = Me.eDOptionsFlyPanel
        Me.eDOptionsFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDOptionsFlyout.DropShadow = False
        Me.eDOptionsFlyout.TargetControl = Me.eDOptionsHG
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "8C1AB872A98A420733874DB778B5B4F0"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "08F9DD59E18B4D6CBA9694281FFA977F"
        '
        'eDRiserCalculationFlyOut
        '
        Me.eDRiserCalculationFlyOut.Content = Me.eDRiserCalculationFlyPanel
        Me.eDRiserCalculationFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDRiserCalculationFlyOut.DropShadow = False
        Me.eDRiserCalculationFlyOut.TargetControl = Me.RiserCalculationHG
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "BD3937D2151248EA73BD31F967A3124C"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "060B7BE0897B40F8C1B280BCBA5F97F3"
        '
        'eDGridEarthingIEEE802013F
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(689, 571)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDGridEarthingIEEE802013F"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Grid Earthing (IEEE 80:2013)"
        CType(Me.AmbientTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepthOfEarthingStationT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridWidthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceResistivityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridResistanceReqdT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShockDurationT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentDecrementFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentDiversionFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EarthElectrodeDiaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfEarthingStationT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorDepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualSCCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceLayerThickT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoilResistivityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentClearingTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.GridRerenceDepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdditionalGridConductorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultG.Panel.ResumeLayout(False)
        Me.ResultG.Panel.PerformLayout()
        CType(Me.ResultG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultG.ResumeLayout(False)
        CType(Me.CorrosionAllowanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConductorAreaReqdTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KhTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KsTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthWiseConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KmTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorTotalLengthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KiTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroundPotentialRiseTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalLengthGRTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConductorLengthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceLayerDeratingFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidthWiseConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfEarthPitsTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorSpacingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepTolerableVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorShapeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorSizeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorSpacingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepTolerableVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridResistanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTolerableVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorWeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConductorAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OIterationStepT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OConductorSpacingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTCAPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMAxMaterialTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MThermalCoEffOfResiT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MResistivityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTempCoEfOfResiT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MReferenceTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MReciprocalOfTempCoEffT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSpecificWeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiserConductorWeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiserConductorQtyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvgPedestalHeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoofPedestalsT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.eDOptionsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDOptionsHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDOptionsHG.ResumeLayout(False)
        CType(Me.eDMaterialHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDMaterialHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMaterialHG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.RiserCalculationHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiserCalculationHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiserCalculationHG.ResumeLayout(False)
        CType(Me.InPutResultG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InPutResultG.Panel.ResumeLayout(False)
        Me.InPutResultG.Panel.PerformLayout()
        CType(Me.InPutResultG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InPutResultG.ResumeLayout(False)
        CType(Me.TouchTolerableVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.eDRiserCalculationFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRiserCalculationFlyPanel.Panel1.ResumeLayout(False)
        Me.eDRiserCalculationFlyPanel.Panel1.PerformLayout()
        CType(Me.eDRiserCalculationFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRiserCalculationFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDRiserCalculationFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRiserCalculationFlyPanel.ResumeLayout(False)
        CType(Me.RiserCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiserCalculationG.Panel.ResumeLayout(False)
        Me.RiserCalculationG.Panel.PerformLayout()
        CType(Me.RiserCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiserCalculationG.ResumeLayout(False)
        CType(Me.eDMaterialFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMaterialFlyPanel.Panel1.ResumeLayout(False)
        Me.eDMaterialFlyPanel.Panel1.PerformLayout()
        CType(Me.eDMaterialFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMaterialFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDMaterialFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMaterialFlyPanel.ResumeLayout(False)
        CType(Me.MaterialG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaterialG.Panel.ResumeLayout(False)
        Me.MaterialG.Panel.PerformLayout()
        CType(Me.MaterialG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaterialG.ResumeLayout(False)
        CType(Me.eDOptionsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDOptionsFlyPanel.Panel1.ResumeLayout(False)
        Me.eDOptionsFlyPanel.Panel1.PerformLayout()
        CType(Me.eDOptionsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDOptionsFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDOptionsFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDOptionsFlyPanel.ResumeLayout(False)
        CType(Me.ConductorSpacingG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSpacingG.Panel.ResumeLayout(False)
        Me.ConductorSpacingG.Panel.PerformLayout()
        CType(Me.ConductorSpacingG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSpacingG.ResumeLayout(False)
        CType(Me.ConductorSizeG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSizeG.Panel.ResumeLayout(False)
        Me.ConductorSizeG.Panel.PerformLayout()
        CType(Me.ConductorSizeG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSizeG.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
