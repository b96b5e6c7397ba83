Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel59)
        Me.InputsG.Panel.Controls.Add(Me.AdditionalGridConductorT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel56)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.InputsG.Panel.Controls.Add(Me.WeightofoperatingpersonT)
        Me.InputsG.Panel.Controls.Add(Me.SCCurrentDiversionFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label69)
        Me.InputsG.Panel.Controls.Add(Me.Label41)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.SoilResistivityT)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.GridConductorDepthT)
        Me.InputsG.Panel.Controls.Add(Me.CurrentDecrementFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.Label23)
        Me.InputsG.Panel.Controls.Add(Me.Label27)
        Me.InputsG.Panel.Controls.Add(Me.Label30)
        Me.InputsG.Panel.Controls.Add(Me.Label22)
        Me.InputsG.Panel.Controls.Add(Me.DepthOfEarthingStationT)
        Me.InputsG.Panel.Controls.Add(Me.ShockDurationT)
        Me.InputsG.Panel.Controls.Add(Me.AmbientTempT)
        Me.InputsG.Panel.Controls.Add(Me.Label33)
        Me.InputsG.Panel.Controls.Add(Me.Label26)
        Me.InputsG.Panel.Controls.Add(Me.SystemVoltageT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.GridLengthT)
        Me.InputsG.Panel.Controls.Add(Me.SystemGroundingT)
        Me.InputsG.Panel.Controls.Add(Me.MFT)
        Me.InputsG.Panel.Controls.Add(Me.Label12)
        Me.InputsG.Panel.Controls.Add(Me.GridWidthT)
        Me.InputsG.Panel.Controls.Add(Me.SymmetricalSCCurrentT)
        Me.InputsG.Panel.Controls.Add(Me.Label14)
        Me.InputsG.Panel.Controls.Add(Me.Label24)
        Me.InputsG.Panel.Controls.Add(Me.SurfaceLayerThickT)
        Me.InputsG.Panel.Controls.Add(Me.Label19)
        Me.InputsG.Panel.Controls.Add(Me.NoOfEarthingStationT)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.Panel.Controls.Add(Me.Label34)
        Me.InputsG.Panel.Controls.Add(Me.Label32)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.GridResistanceReqdT)
        Me.InputsG.Panel.Controls.Add(Me.Label28)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.Label31)
        Me.InputsG.Panel.Controls.Add(Me.Label17)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.EarthElectrodeDiaT)
        Me.InputsG.Panel.Controls.Add(Me.GridConductorShapeT)
        Me.InputsG.Panel.Controls.Add(Me.Label18)
        Me.InputsG.Panel.Controls.Add(Me.Label25)
        Me.InputsG.Panel.Controls.Add(Me.Label13)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.SurfaceResistivityT)
        Me.InputsG.Panel.Controls.Add(Me.SCCurrentClearingTimeT)
        Me.InputsG.Size = New System.Drawing.Size(620, 390)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 1
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel39.Location = New System.Drawing.Point(320, 160)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(128, 18)
        Me.KryptonLabel39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 485
        Me.KryptonLabel39.Values.Text = "Grid Reference Depth"
        '
        'GridRerenceDepthT
        '
        '
        '
        '
        Me.GridRerenceDepthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridRerenceDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridRerenceDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridRerenceDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRerenceDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridRerenceDepthT.DisplayFormat = "0.##"
        Me.GridRerenceDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridRerenceDepthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridRerenceDepthT, True)
        Me.GridRerenceDepthT.Increment = 1
        Me.GridRerenceDepthT.Location = New System.Drawing.Point(490, 160)
        Me.GridRerenceDepthT.MaxValue = 3.0R
        Me.GridRerenceDepthT.MinValue = 1.0R
        Me.GridRerenceDepthT.Name = "GridRerenceDepthT"
        Me.GridRerenceDepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.GridRerenceDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Grid Reference Depth [h0]", "dradaRio", "Range: 1 Mtr (Normal Value)", Nothing, CType(resources.GetObject("GridRerenceDepthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.GridRerenceDepthT.TabIndex = 12
        Me.GridRerenceDepthT.Value = 1.0R
        Me.GridRerenceDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridRerenceDepthT.WatermarkText = "Grid Resistance Required"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel41.Location = New System.Drawing.Point(570, 160)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 486
        Me.KryptonLabel41.Values.Text = "Mtr"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel61.Location = New System.Drawing.Point(10, 340)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(128, 18)
        Me.KryptonLabel61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.TabIndex = 483
        Me.KryptonLabel61.Values.Text = "Ground Rod Selection"
        '
        'GroundRodSelectionT
        '
        Me.GroundRodSelectionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroundRodSelectionT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GroundRodSelectionT.DisplayMember = "Text"
        Me.GroundRodSelectionT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GroundRodSelectionT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroundRodSelectionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroundRodSelectionT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GroundRodSelectionT, True)
        Me.GroundRodSelectionT.ItemHeight = 17
        Me.GroundRodSelectionT.Items.AddRange(New Object() {Me.ComboItem19, Me.ComboItem20})
        Me.GroundRodSelectionT.Location = New System.Drawing.Point(200, 340)
        Me.GroundRodSelectionT.Name = "GroundRodSelectionT"
        Me.GroundRodSelectionT.Size = New System.Drawing.Size(80, 23)
        Me.GroundRodSelectionT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.GroundRodSelectionT, New DevComponents.DotNetBar.SuperTooltipInfo("System Grounding", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("GroundRodSelectionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.GroundRodSelectionT.TabIndex = 23
        Me.GroundRodSelectionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GroundRodSelectionT.WatermarkText = "Ground Rod Selection"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Ground Rod At Corners & Perimeter"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "No Ground Rod At Corners & Perimeter"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel59.Location = New System.Drawing.Point(570, 310)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.TabIndex = 481
        Me.KryptonLabel59.Values.Text = "Mtr"
        '
        'AdditionalGridConductorT
        '
        '
        '
        '
        Me.AdditionalGridConductorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AdditionalGridConductorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AdditionalGridConductorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdditionalGridConductorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdditionalGridConductorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AdditionalGridConductorT.DisplayFormat = "#0.##"
        Me.AdditionalGridConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdditionalGridConductorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AdditionalGridConductorT, True)
        Me.AdditionalGridConductorT.Increment = 1
        Me.AdditionalGridConductorT.Location = New System.Drawing.Point(489, 308)
        Me.AdditionalGridConductorT.MaxValue = 100000.0R
        Me.AdditionalGridConductorT.MinValue = 0R
        Me.AdditionalGridConductorT.Name = "AdditionalGridConductorT"
        Me.AdditionalGridConductorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AdditionalGridConductorT, New DevComponents.DotNetBar.SuperTooltipInfo("Additional Grid Conductor Length", "dradaRio", "Range: 0 Mtr To 99999 Mtr", Nothing, CType(resources.GetObject("AdditionalGridConductorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.AdditionalGridConductorT.TabIndex = 22
        Me.AdditionalGridConductorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AdditionalGridConductorT.WatermarkText = "Additional Grid Conductor"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel56.Location = New System.Drawing.Point(319, 308)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(150, 33)
        Me.KryptonLabel56.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel56.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 480
        Me.KryptonLabel56.Values.Text = "Additional Grid Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Corner Mesh)"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 310)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(160, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 478
        Me.KryptonLabel15.Values.Text = "Weight of operating person"
        '
        'WeightofoperatingpersonT
        '
        Me.WeightofoperatingpersonT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WeightofoperatingpersonT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WeightofoperatingpersonT.DisplayMember = "Text"
        Me.WeightofoperatingpersonT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.WeightofoperatingpersonT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WeightofoperatingpersonT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightofoperatingpersonT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.WeightofoperatingpersonT, True)
        Me.WeightofoperatingpersonT.ItemHeight = 17
        Me.WeightofoperatingpersonT.Items.AddRange(New Object() {Me.ComboItem21, Me.ComboItem25})
        Me.WeightofoperatingpersonT.Location = New System.Drawing.Point(200, 310)
        Me.WeightofoperatingpersonT.Name = "WeightofoperatingpersonT"
        Me.WeightofoperatingpersonT.Size = New System.Drawing.Size(80, 23)
        Me.WeightofoperatingpersonT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.WeightofoperatingpersonT, New DevComponents.DotNetBar.SuperTooltipInfo("System Grounding", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("WeightofoperatingpersonT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.WeightofoperatingpersonT.TabIndex = 21
        Me.WeightofoperatingpersonT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WeightofoperatingpersonT.WatermarkText = "Weight of operating person"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "50"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "70"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(570, 280)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(24, 18)
        Me.Label69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.TabIndex = 476
        Me.Label69.Values.Text = "°C"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(10, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(151, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 448
        Me.Label41.Values.Text = "Symmetrical S. C. Current"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 449
        Me.Label9.Values.Text = "S. C. Current Clearing Time"
        '
        'ResultG
        '
        Me.ResultG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ResultG.HeaderVisibleSecondary = False
        Me.ResultG.Location = New System.Drawing.Point(10, 10)
        Me.ResultG.Name = "ResultG"
        '
        'ResultG.Panel
        '
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.ResultG.Panel.Controls.Add(Me.CorrosionAllowanceTT)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.ResultG.Panel.Controls.Add(Me.ConductorAreaReqdTT)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.ResultG.Panel.Controls.Add(Me.Label110)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.ResultG.Panel.Controls.Add(Me.KhTT)
        Me.ResultG.Panel.Controls.Add(Me.HOTT)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.ResultG.Panel.Controls.Add(Me.LSTT)
        Me.ResultG.Panel.Controls.Add(Me.KsTT)
        Me.ResultG.Panel.Controls.Add(Me.LengthWiseConductorTT)
        Me.ResultG.Panel.Controls.Add(Me.KmTT)
        Me.ResultG.Panel.Controls.Add(Me.GridConductorTotalLengthTT)
        Me.ResultG.Panel.Controls.Add(Me.KiTT)
        Me.ResultG.Panel.Controls.Add(Me.ActualSCCurrentTT)
        Me.ResultG.Panel.Controls.Add(Me.Label77)
        Me.ResultG.Panel.Controls.Add(Me.Label112)
        Me.ResultG.Panel.Controls.Add(Me.Label105)
        Me.ResultG.Panel.Controls.Add(Me.Label87)
        Me.ResultG.Panel.Controls.Add(Me.Label89)
        Me.ResultG.Panel.Controls.Add(Me.Label96)
        Me.ResultG.Panel.Controls.Add(Me.GroundPotentialRiseTT)
        Me.ResultG.Panel.Controls.Add(Me.TotalLengthGRTT)
        Me.ResultG.Panel.Controls.Add(Me.ConductorLengthTT)
        Me.ResultG.Panel.Controls.Add(Me.GridAreaTT)
        Me.ResultG.Panel.Controls.Add(Me.SurfaceLayerDeratingFactorTT)
        Me.ResultG.Panel.Controls.Add(Me.WidthWiseConductorTT)
        Me.ResultG.Panel.Controls.Add(Me.NoOfEarthPitsTT)
        Me.ResultG.Panel.Controls.Add(Me.Label109)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.ResultG.Panel.Controls.Add(Me.Label102)
        Me.ResultG.Panel.Controls.Add(Me.Label84)
        Me.ResultG.Panel.Controls.Add(Me.Label86)
        Me.ResultG.Panel.Controls.Add(Me.Label94)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.ResultG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.ResultG.Panel.Controls.Add(Me.Label100)
        Me.ResultG.Panel.Controls.Add(Me.Label76)
        Me.ResultG.Panel.Controls.Add(Me.Label95)
        Me.ResultG.Panel.Controls.Add(Me.Label91)
        Me.ResultG.Panel.Controls.Add(Me.Label78)
        Me.ResultG.Size = New System.Drawing.Size(620, 320)
        Me.ResultG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResultG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResultG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultG.TabIndex = 569
        Me.ResultG.Tag = ""
        Me.ResultG.ValuesPrimary.Heading = "Result"
        Me.ResultG.ValuesPrimary.Image = Nothing
        Me.ResultG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel19.Location = New System.Drawing.Point(570, 40)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel19.TabIndex = 515
        Me.KryptonLabel19.Values.Text = "mm²"
        '
        'CorrosionAllowanceTT
        '
        '
        '
        '
        Me.CorrosionAllowanceTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CorrosionAllowanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CorrosionAllowanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CorrosionAllowanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CorrosionAllowanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceTT.DisplayFormat = "#######0.##"
        Me.CorrosionAllowanceTT.Enabled = False
        Me.CorrosionAllowanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceTT.ForeColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceTT.Increment = 1
        Me.CorrosionAllowanceTT.Location = New System.Drawing.Point(490, 40)
        Me.CorrosionAllowanceTT.Name = "CorrosionAllowanceTT"
        Me.CorrosionAllowanceTT.Size = New System.Drawing.Size(80, 22)
        Me.CorrosionAllowanceTT.TabIndex = 514
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(320, 40)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(154, 36)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.TabIndex = 513
        Me.KryptonLabel20.Values.Text = "Area Reqd After Corrosion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Allowance"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel16.Location = New System.Drawing.Point(280, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel16.TabIndex = 512
        Me.KryptonLabel16.Values.Text = "mm²"
        '
        'ConductorAreaReqdTT
        '
        '
        '
        '
        Me.ConductorAreaReqdTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConductorAreaReqdTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ConductorAreaReqdTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ConductorAreaReqdTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConductorAreaReqdTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ConductorAreaReqdTT.DisplayFormat = "#######0.##"
        Me.ConductorAreaReqdTT.Enabled = False
        Me.ConductorAreaReqdTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorAreaReqdTT.ForeColor = System.Drawing.Color.Blue
        Me.ConductorAreaReqdTT.Increment = 1
        Me.ConductorAreaReqdTT.Location = New System.Drawing.Point(200, 40)
        Me.ConductorAreaReqdTT.Name = "ConductorAreaReqdTT"
        Me.ConductorAreaReqdTT.Size = New System.Drawing.Size(80, 22)
        Me.ConductorAreaReqdTT.TabIndex = 511
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(178, 20)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.TabIndex = 510
        Me.KryptonLabel17.Values.Text = "Strip Condcutor Area Required"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Maroon
        Me.Label110.Location = New System.Drawing.Point(10, 70)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(139, 20)
        Me.Label110.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label110.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label110.TabIndex = 330
        Me.Label110.Values.Text = "Conductor Length Wise"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(280, 250)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.TabIndex = 500
        Me.KryptonLabel11.Values.Text = "Mtr"
        '
        'KhTT
        '
        '
        '
        '
        Me.KhTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KhTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KhTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KhTT.DisplayFormat = "#######0.####"
        Me.KhTT.Enabled = False
        Me.KhTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KhTT.ForeColor = System.Drawing.Color.Blue
        Me.KhTT.Increment = 1
        Me.KhTT.Location = New System.Drawing.Point(490, 250)
        Me.KhTT.Name = "KhTT"
        Me.KhTT.Size = New System.Drawing.Size(80, 22)
        Me.KhTT.TabIndex = 499
        '
        'HOTT
        '
        '
        '
        '
        Me.HOTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HOTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HOTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HOTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HOTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HOTT.DisplayFormat = "#######0.##"
        Me.HOTT.Enabled = False
        Me.HOTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOTT.ForeColor = System.Drawing.Color.Blue
        Me.HOTT.Increment = 1
        Me.HOTT.Location = New System.Drawing.Point(200, 250)
        Me.HOTT.Name = "HOTT"
        Me.HOTT.Size = New System.Drawing.Size(80, 22)
        Me.HOTT.TabIndex = 496
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel6.Location = New System.Drawing.Point(280, 220)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel6.TabIndex = 491
        Me.KryptonLabel6.Values.Text = "Mtr"
        '
        'LSTT
        '
        '
        '
        '
        Me.LSTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LSTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LSTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LSTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LSTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LSTT.DisplayFormat = "#######0.##"
        Me.LSTT.Enabled = False
        Me.LSTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSTT.ForeColor = System.Drawing.Color.Blue
        Me.LSTT.Increment = 1
        Me.LSTT.Location = New System.Drawing.Point(200, 220)
        Me.LSTT.Name = "LSTT"
        Me.LSTT.Size = New System.Drawing.Size(80, 22)
        Me.LSTT.TabIndex = 490
        '
        'KsTT
        '
        '
        '
        '
        Me.KsTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KsTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KsTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KsTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KsTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KsTT.DisplayFormat = "#######0.####"
        Me.KsTT.Enabled = False
        Me.KsTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KsTT.ForeColor = System.Drawing.Color.Blue
        Me.KsTT.Increment = 1
        Me.KsTT.Location = New System.Drawing.Point(200, 190)
        Me.KsTT.Name = "KsTT"
        Me.KsTT.Size = New System.Drawing.Size(80, 22)
        Me.KsTT.TabIndex = 344
        '
        'LengthWiseConductorTT
        '
        '
        '
        '
        Me.LengthWiseConductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthWiseConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthWiseConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthWiseConductorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LengthWiseConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthWiseConductorTT.DisplayFormat = "#######0"
        Me.LengthWiseConductorTT.Enabled = False
        Me.LengthWiseConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthWiseConductorTT.ForeColor = System.Drawing.Color.Blue
        Me.LengthWiseConductorTT.Increment = 1
        Me.LengthWiseConductorTT.Location = New System.Drawing.Point(200, 70)
        Me.LengthWiseConductorTT.Name = "LengthWiseConductorTT"
        Me.LengthWiseConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthWiseConductorTT.TabIndex = 480
        '
        'KmTT
        '
        '
        '
        '
        Me.KmTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KmTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KmTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KmTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KmTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KmTT.DisplayFormat = "#######0.####"
        Me.KmTT.Enabled = False
        Me.KmTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KmTT.ForeColor = System.Drawing.Color.Blue
        Me.KmTT.Increment = 1
        Me.KmTT.Location = New System.Drawing.Point(200, 160)
        Me.KmTT.Name = "KmTT"
        Me.KmTT.Size = New System.Drawing.Size(80, 22)
        Me.KmTT.TabIndex = 343
        '
        'GridConductorTotalLengthTT
        '
        '
        '
        '
        Me.GridConductorTotalLengthTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridConductorTotalLengthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridConductorTotalLengthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridConductorTotalLengthTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorTotalLengthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorTotalLengthTT.DisplayFormat = "#######0.###"
        Me.GridConductorTotalLengthTT.Enabled = False
        Me.GridConductorTotalLengthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorTotalLengthTT.ForeColor = System.Drawing.Color.Blue
        Me.GridConductorTotalLengthTT.Increment = 1
        Me.GridConductorTotalLengthTT.Location = New System.Drawing.Point(200, 100)
        Me.GridConductorTotalLengthTT.Name = "GridConductorTotalLengthTT"
        Me.GridConductorTotalLengthTT.Size = New System.Drawing.Size(80, 22)
        Me.GridConductorTotalLengthTT.TabIndex = 340
        '
        'KiTT
        '
        '
        '
        '
        Me.KiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KiTT.DisplayFormat = "#######0.###"
        Me.KiTT.Enabled = False
        Me.KiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KiTT.ForeColor = System.Drawing.Color.Blue
        Me.KiTT.Increment = 1
        Me.KiTT.Location = New System.Drawing.Point(200, 130)
        Me.KiTT.Name = "KiTT"
        Me.KiTT.Size = New System.Drawing.Size(80, 22)
        Me.KiTT.TabIndex = 342
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(280, 70)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(35, 20)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label77.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label77.TabIndex = 482
        Me.Label77.Values.Text = "Nos."
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(280, 100)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(30, 20)
        Me.Label112.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label112.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label112.TabIndex = 478
        Me.Label112.Values.Text = "Mtr"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(280, 190)
        Me.Label105.Name = "Label105"
    End Sub

End Class
