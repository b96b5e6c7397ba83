Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart4()
        Me.Label105.Size = New System.Drawing.Size(32, 20)
        Me.Label105.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label105.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label105.TabIndex = 373
        Me.Label105.Values.Text = "mm"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(280, 130)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(32, 20)
        Me.Label87.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label87.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label87.TabIndex = 371
        Me.Label87.Values.Text = "mm"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(280, 10)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(25, 20)
        Me.Label89.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label89.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label89.TabIndex = 368
        Me.Label89.Values.Text = "kA"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(280, 160)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(30, 20)
        Me.Label96.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label96.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label96.TabIndex = 372
        Me.Label96.Values.Text = "Mtr"
        '
        'GroundPotentialRiseTT
        '
        '
        '
        '
        Me.GroundPotentialRiseTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroundPotentialRiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GroundPotentialRiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroundPotentialRiseTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroundPotentialRiseTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GroundPotentialRiseTT.DisplayFormat = "#######0.##"
        Me.GroundPotentialRiseTT.Enabled = False
        Me.GroundPotentialRiseTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroundPotentialRiseTT.ForeColor = System.Drawing.Color.Blue
        Me.GroundPotentialRiseTT.Increment = 1.0R
        Me.GroundPotentialRiseTT.Location = New System.Drawing.Point(490, 220)
        Me.GroundPotentialRiseTT.Name = "GroundPotentialRiseTT"
        Me.GroundPotentialRiseTT.Size = New System.Drawing.Size(80, 22)
        Me.GroundPotentialRiseTT.TabIndex = 493
        '
        'TotalLengthGRTT
        '
        '
        '
        '
        Me.TotalLengthGRTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalLengthGRTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalLengthGRTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalLengthGRTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalLengthGRTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalLengthGRTT.DisplayFormat = "#######0.##"
        Me.TotalLengthGRTT.Enabled = False
        Me.TotalLengthGRTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLengthGRTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalLengthGRTT.Increment = 1.0R
        Me.TotalLengthGRTT.Location = New System.Drawing.Point(490, 190)
        Me.TotalLengthGRTT.Name = "TotalLengthGRTT"
        Me.TotalLengthGRTT.Size = New System.Drawing.Size(80, 22)
        Me.TotalLengthGRTT.TabIndex = 486
        '
        'ConductorLengthTT
        '
        '
        '
        '
        Me.ConductorLengthTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConductorLengthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ConductorLengthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ConductorLengthTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConductorLengthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ConductorLengthTT.DisplayFormat = "#######0.##"
        Me.ConductorLengthTT.Enabled = False
        Me.ConductorLengthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorLengthTT.ForeColor = System.Drawing.Color.Blue
        Me.ConductorLengthTT.Increment = 1.0R
        Me.ConductorLengthTT.Location = New System.Drawing.Point(490, 160)
        Me.ConductorLengthTT.Name = "ConductorLengthTT"
        Me.ConductorLengthTT.Size = New System.Drawing.Size(80, 22)
        Me.ConductorLengthTT.TabIndex = 484
        '
        'GridAreaTT
        '
        '
        '
        '
        Me.GridAreaTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridAreaTT.DisplayFormat = "#######0.##"
        Me.GridAreaTT.Enabled = False
        Me.GridAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.GridAreaTT.Increment = 1.0R
        Me.GridAreaTT.Location = New System.Drawing.Point(490, 10)
        Me.GridAreaTT.Name = "GridAreaTT"
        Me.GridAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.GridAreaTT.TabIndex = 359
        '
        'SurfaceLayerDeratingFactorTT
        '
        '
        '
        '
        Me.SurfaceLayerDeratingFactorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SurfaceLayerDeratingFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SurfaceLayerDeratingFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SurfaceLayerDeratingFactorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SurfaceLayerDeratingFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SurfaceLayerDeratingFactorTT.DisplayFormat = "#######0.##"
        Me.SurfaceLayerDeratingFactorTT.Enabled = False
        Me.SurfaceLayerDeratingFactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurfaceLayerDeratingFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.SurfaceLayerDeratingFactorTT.Increment = 1.0R
        Me.SurfaceLayerDeratingFactorTT.Location = New System.Drawing.Point(490, 100)
        Me.SurfaceLayerDeratingFactorTT.Name = "SurfaceLayerDeratingFactorTT"
        Me.SurfaceLayerDeratingFactorTT.Size = New System.Drawing.Size(80, 22)
        Me.SurfaceLayerDeratingFactorTT.TabIndex = 361
        '
        'WidthWiseConductorTT
        '
        '
        '
        '
        Me.WidthWiseConductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WidthWiseConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WidthWiseConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WidthWiseConductorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WidthWiseConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WidthWiseConductorTT.DisplayFormat = "#######0"
        Me.WidthWiseConductorTT.Enabled = False
        Me.WidthWiseConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthWiseConductorTT.ForeColor = System.Drawing.Color.Blue
        Me.WidthWiseConductorTT.Increment = 1.0R
        Me.WidthWiseConductorTT.Location = New System.Drawing.Point(490, 70)
        Me.WidthWiseConductorTT.Name = "WidthWiseConductorTT"
        Me.WidthWiseConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.WidthWiseConductorTT.TabIndex = 360
        '
        'NoOfEarthPitsTT
        '
        '
        '
        '
        Me.NoOfEarthPitsTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfEarthPitsTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfEarthPitsTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfEarthPitsTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfEarthPitsTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfEarthPitsTT.DisplayFormat = "#######0"
        Me.NoOfEarthPitsTT.Enabled = False
        Me.NoOfEarthPitsTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfEarthPitsTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfEarthPitsTT.Increment = 1.0R
        Me.NoOfEarthPitsTT.Location = New System.Drawing.Point(490, 130)
        Me.NoOfEarthPitsTT.Name = "NoOfEarthPitsTT"
        Me.NoOfEarthPitsTT.Size = New System.Drawing.Size(80, 22)
        Me.NoOfEarthPitsTT.TabIndex = 345
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Maroon
        Me.Label109.Location = New System.Drawing.Point(10, 100)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(166, 20)
        Me.Label109.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label109.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label109.TabIndex = 331
        Me.Label109.Values.Text = "Grid Conductor Total Length"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(320, 220)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.TabIndex = 492
        Me.KryptonLabel9.Values.Text = "Ground Potential Rise"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(320, 190)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(163, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.TabIndex = 485
        Me.KryptonLabel3.Values.Text = "Total Length of Ground Rod"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(320, 160)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.TabIndex = 483
        Me.KryptonLabel2.Values.Text = "Conductor Length"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Maroon
        Me.Label102.Location = New System.Drawing.Point(320, 100)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(171, 20)
        Me.Label102.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label102.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label102.TabIndex = 351
        Me.Label102.Values.Text = "Surface Layer Derating Factor"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Maroon
        Me.Label84.Location = New System.Drawing.Point(320, 130)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(126, 20)
        Me.Label84.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label84.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label84.TabIndex = 336
        Me.Label84.Values.Text = "Number Of Earth Pits"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Maroon
        Me.Label86.Location = New System.Drawing.Point(320, 10)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(62, 20)
        Me.Label86.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label86.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label86.TabIndex = 349
        Me.Label86.Values.Text = "Grid Area"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Maroon
        Me.Label94.Location = New System.Drawing.Point(320, 70)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(134, 20)
        Me.Label94.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label94.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label94.TabIndex = 350
        Me.Label94.Values.Text = "Conductor Width Wise"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(570, 10)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel21.TabIndex = 509
        Me.KryptonLabel21.Values.Text = "Mtr²"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(320, 250)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.TabIndex = 498
        Me.KryptonLabel14.Values.Text = "Kh"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 250)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.TabIndex = 495
        Me.KryptonLabel12.Values.Text = "ho"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel8.Location = New System.Drawing.Point(570, 220)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel8.TabIndex = 494
        Me.KryptonLabel8.Values.Text = "Volt"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(23, 20)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.TabIndex = 489
        Me.KryptonLabel7.Values.Text = "LS"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(570, 160)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.TabIndex = 488
        Me.KryptonLabel5.Values.Text = "Mtr"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel4.Location = New System.Drawing.Point(570, 190)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel4.TabIndex = 487
        Me.KryptonLabel4.Values.Text = "Mtr"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Maroon
        Me.Label100.Location = New System.Drawing.Point(10, 130)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(128, 20)
        Me.Label100.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label100.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label100.TabIndex = 333
        Me.Label100.Values.Text = "Irregularity Factor (Ki)"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(570, 70)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(35, 20)
        Me.Label76.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label76.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label76.TabIndex = 481
        Me.Label76.Values.Text = "Nos."
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Maroon
        Me.Label95.Location = New System.Drawing.Point(10, 160)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(136, 20)
        Me.Label95.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label95.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label95.TabIndex = 334
        Me.Label95.Values.Text = "Mesh Co-efficient (Km)"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Maroon
        Me.Label91.Location = New System.Drawing.Point(10, 190)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(101, 20)
        Me.Label91.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label91.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label91.TabIndex = 335
        Me.Label91.Values.Text = "Mesh Factor (Ks)"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Maroon
        Me.Label78.Location = New System.Drawing.Point(10, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(160, 20)
        Me.Label78.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label78.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label78.TabIndex = 448
        Me.Label78.Values.Text = "Actual Short Circuit Current"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
        '
        'GridConductorSpacingTT
        '
        '
        '
        '
        Me.GridConductorSpacingTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorSpacingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorSpacingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorSpacingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorSpacingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorSpacingTT.DisplayFormat = "#######0.##"
        Me.GridConductorSpacingTT.Enabled = False
        Me.GridConductorSpacingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorSpacingTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorSpacingTT, True)
        Me.GridConductorSpacingTT.Increment = 1.0R
        Me.GridConductorSpacingTT.Location = New System.Drawing.Point(490, 130)
        Me.GridConductorSpacingTT.Name = "GridConductorSpacingTT"
        Me.GridConductorSpacingTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorSpacingTT.TabIndex = 488
        '
        'StepTolerableVoltageTT
        '
        '
        '
        '
        Me.StepTolerableVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StepTolerableVoltageTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StepTolerableVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StepTolerableVoltageTT.DisplayFormat = "#######0.##"
        Me.StepTolerableVoltageTT.Enabled = False
        Me.StepTolerableVoltageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepTolerableVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StepTolerableVoltageTT, True)
        Me.StepTolerableVoltageTT.Increment = 1.0R
        Me.StepTolerableVoltageTT.Location = New System.Drawing.Point(490, 40)
        Me.StepTolerableVoltageTT.Name = "StepTolerableVoltageTT"
        Me.StepTolerableVoltageTT.Size = New System.Drawing.Size(80, 22)
        Me.StepTolerableVoltageTT.TabIndex = 390
        '
        'GridResistanceTT
        '
        '
        '
        '
        Me.GridResistanceTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridResistanceTT.DisplayFormat = "####0.####"
        Me.GridResistanceTT.Enabled = False
        Me.GridResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridResistanceTT, True)
        Me.GridResistanceTT.Increment = 1.0R
        Me.GridResistanceTT.Location = New System.Drawing.Point(200, 100)
        Me.GridResistanceTT.Name = "GridResistanceTT"
        Me.GridResistanceTT.Size = New System.Drawing.Size(80, 22)
        Me.GridResistanceTT.TabIndex = 489
        '
        'GridConductorShapeTT
        '
        '
        '
        '
        Me.GridConductorShapeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorShapeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorShapeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorShapeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorShapeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorShapeTT.DisplayFormat = "#######0.########"
        Me.GridConductorShapeTT.Enabled = False
        Me.GridConductorShapeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorShapeTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorShapeTT, True)
        Me.GridConductorShapeTT.Increment = 1.0R
        Me.GridConductorShapeTT.Location = New System.Drawing.Point(200, 70)
        Me.GridConductorShapeTT.Name = "GridConductorShapeTT"
        Me.GridConductorShapeTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorShapeTT.TabIndex = 482
        Me.GridConductorShapeTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'GridConductorSizeTT
        '
        '
        '
        '
        Me.GridConductorSizeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorSizeTT.DisplayFormat = "#######0.########"
        Me.GridConductorSizeTT.Enabled = False
        Me.GridConductorSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorSizeTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorSizeTT, True)
        Me.GridConductorSizeTT.Increment = 1.0R
        Me.GridConductorSizeTT.Location = New System.Drawing.Point(490, 70)
        Me.GridConductorSizeTT.Name = "GridConductorSizeTT"
        Me.GridConductorSizeTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorSizeTT.TabIndex = 484
        Me.GridConductorSizeTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'GridConductorSpacingT
        '
        '
        '
        '
        Me.GridConductorSpacingT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorSpacingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorSpacingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorSpacingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorSpacingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorSpacingT.DisplayFormat = "#######0.##"
        Me.GridConductorSpacingT.Enabled = False
        Me.GridConductorSpacingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorSpacingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorSpacingT, True)
        Me.GridConductorSpacingT.Increment = 1.0R
        Me.GridConductorSpacingT.Location = New System.Drawing.Point(490, 70)
        Me.GridConductorSpacingT.Name = "GridConductorSpacingT"
        Me.GridConductorSpacingT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorSpacingT.TabIndex = 488
        '
        'StepTolerableVoltageT
        '
        '
        '
        '
        Me.StepTolerableVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StepTolerableVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StepTolerableVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StepTolerableVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StepTolerableVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StepTolerableVoltageT.DisplayFormat = "#######0.###"
        Me.StepTolerableVoltageT.Enabled = False
        Me.StepTolerableVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepTolerableVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StepTolerableVoltageT, True)
        Me.StepTolerableVoltageT.Increment = 1.0R
        Me.StepTolerableVoltageT.Location = New System.Drawing.Point(490, 40)
        Me.StepTolerableVoltageT.Name = "StepTolerableVoltageT"
        Me.StepTolerableVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.StepTolerableVoltageT.TabIndex = 390
        '
        'GridResistanceT
        '
        '
        '
        '
        Me.GridResistanceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridResistanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridResistanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridResistanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridResistanceT.DisplayFormat = "####0.####"
        Me.GridResistanceT.Enabled = False
        Me.GridResistanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridResistanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridResistanceT, True)
        Me.GridResistanceT.Increment = 1.0R
        Me.GridResistanceT.Location = New System.Drawing.Point(200, 70)
        Me.GridResistanceT.Name = "GridResistanceT"
        Me.GridResistanceT.Size = New System.Drawing.Size(80, 22)
        Me.GridResistanceT.TabIndex = 489
        '
        'StepVoltageT
        '
        '
        '
        '
        Me.StepVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StepVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StepVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StepVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StepVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StepVoltageT.DisplayFormat = "#######0.###"
        Me.StepVoltageT.Enabled = False
        Me.StepVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StepVoltageT, True)
        Me.StepVoltageT.Increment = 1.0R
        Me.StepVoltageT.Location = New System.Drawing.Point(490, 10)
        Me.StepVoltageT.Name = "StepVoltageT"
        Me.StepVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.StepVoltageT.TabIndex = 389
        '
        'TouchTolerableVoltageT
        '
        '
        '
        '
        Me.TouchTolerableVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TouchTolerableVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TouchTolerableVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TouchTolerableVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TouchTolerableVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TouchTolerableVoltageT.DisplayFormat = "#######0.###"
        Me.TouchTolerableVoltageT.Enabled = False
        Me.TouchTolerableVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchTolerableVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TouchTolerableVoltageT, True)
        Me.TouchTolerableVoltageT.Increment = 1.0R
        Me.TouchTolerableVoltageT.Location = New System.Drawing.Point(200, 40)
        Me.TouchTolerableVoltageT.Name = "TouchTolerableVoltageT"
        Me.TouchTolerableVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.TouchTolerableVoltageT.TabIndex = 388
        '
        'TouchVoltageT
        '
        '
        '
        '
        Me.TouchVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TouchVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TouchVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TouchVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TouchVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TouchVoltageT.DisplayFormat = "#######0.###"
        Me.TouchVoltageT.Enabled = False
        Me.TouchVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TouchVoltageT, True)
        Me.TouchVoltageT.Increment = 1.0R
        Me.TouchVoltageT.Location = New System.Drawing.Point(200, 10)
        Me.TouchVoltageT.Name = "TouchVoltageT"
        Me.TouchVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.TouchVoltageT.TabIndex = 387
        '
        'GridConductorWeightTT
        '
        '
        '
        '
        Me.GridConductorWeightTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorWeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorWeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorWeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorWeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorWeightTT.DisplayFormat = "#######0.########"
        Me.GridConductorWeightTT.Enabled = False
        Me.GridConductorWeightTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorWeightTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorWeightTT, True)
        Me.GridConductorWeightTT.Increment = 1.0R
        Me.GridConductorWeightTT.Location = New System.Drawing.Point(490, 100)
        Me.GridConductorWeightTT.Name = "GridConductorWeightTT"
        Me.GridConductorWeightTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorWeightTT.TabIndex = 509
        Me.GridConductorWeightTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'GridConductorAreaTT
        '
        '
        '
        '
        Me.GridConductorAreaTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorAreaTT.DisplayFormat = "####0.####"
        Me.GridConductorAreaTT.Enabled = False
        Me.GridConductorAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorAreaTT, True)
        Me.GridConductorAreaTT.Increment = 1.0R
        Me.GridConductorAreaTT.Location = New System.Drawing.Point(200, 130)
        Me.GridConductorAreaTT.Name = "GridConductorAreaTT"
        Me.GridConductorAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorAreaTT.TabIndex = 512
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(510, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(510, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(510, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        '
        '
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
    End Sub
End Class
