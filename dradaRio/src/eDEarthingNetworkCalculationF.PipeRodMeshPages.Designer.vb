Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        Me.PipeIncludeCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PipeIncludeCB.ToolTipTitle = "dradaRio"
        Me.PipeIncludeCB.UniqueName = "F59160E330B64D267CA2E9C036BFCE50"
        Me.PipeEarthingStationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.PipeEarthingStationG.HeaderVisiblePrimary = False
        Me.PipeEarthingStationG.HeaderVisibleSecondary = False
        Me.PipeEarthingStationG.Location = New System.Drawing.Point(0, 0)
        Me.PipeEarthingStationG.Name = "PipeEarthingStationG"
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PictureBox1)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label79)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeHDAT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label15)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeResiT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label16)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label76)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.eDPipeCalculateEarthingStationsHG)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeNoOfPitsT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label69)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label70)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label22)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label20)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeMaterialT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label21)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipePerfortionT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label19)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeDiametersT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.PipeLengthT)
        Me.PipeEarthingStationG.Panel.Controls.Add(Me.Label17)
        Me.PipeEarthingStationG.Size = New System.Drawing.Size(666, 137)
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PipeEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeEarthingStationG.TabIndex = 3
        Me.PipeEarthingStationG.Tag = ""
        Me.PipeEarthingStationG.ValuesPrimary.Heading = "     Pipe Type Earthing Station"
        Me.PipeEarthingStationG.ValuesPrimary.Image = Nothing
        Me.PipeEarthingStationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(260, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 639
        Me.PictureBox1.TabStop = False
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(610, 100)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 18)
        Me.Label79.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label79.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.TabIndex = 638
        Me.Label79.Values.Text = "Mtr²"
        '
        'PipeHDAT
        '
        Me.PipeHDAT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeHDAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeHDAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeHDAT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeHDAT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeHDAT.DisplayFormat = "#######0.##"
        Me.PipeHDAT.Enabled = False
        Me.PipeHDAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeHDAT.ForeColor = System.Drawing.Color.Blue
        Me.PipeHDAT.Increment = 1.0R
        Me.PipeHDAT.Location = New System.Drawing.Point(530, 100)
        Me.PipeHDAT.Name = "PipeHDAT"
        Me.PipeHDAT.Size = New System.Drawing.Size(80, 22)
        Me.PipeHDAT.TabIndex = 636
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(390, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 33)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 637
        Me.Label15.Values.Text = "Heat Dissipation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Area"
        '
        'PipeResiT
        '
        Me.PipeResiT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeResiT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeResiT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeResiT.DisplayFormat = "#######0.##"
        Me.PipeResiT.Enabled = False
        Me.PipeResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeResiT.ForeColor = System.Drawing.Color.Blue
        Me.PipeResiT.Increment = 1.0R
        Me.PipeResiT.Location = New System.Drawing.Point(130, 100)
        Me.PipeResiT.Name = "PipeResiT"
        Me.PipeResiT.Size = New System.Drawing.Size(80, 22)
        Me.PipeResiT.TabIndex = 633
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 33)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 634
        Me.Label16.Values.Text = "Earthing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistance"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(210, 100)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 18)
        Me.Label76.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label76.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.TabIndex = 635
        Me.Label76.Values.Text = "Ω"
        '
        'eDPipeCalculateEarthingStationsHG
        '
        Me.eDPipeCalculateEarthingStationsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDPipeCalculateEarthingStationsHG.HeaderVisibleSecondary = False
        Me.eDPipeCalculateEarthingStationsHG.Location = New System.Drawing.Point(260, 100)
        Me.eDPipeCalculateEarthingStationsHG.Name = "eDPipeCalculateEarthingStationsHG"
        Me.eDPipeCalculateEarthingStationsHG.Size = New System.Drawing.Size(120, 22)
        Me.eDPipeCalculateEarthingStationsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPipeCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPipeCalculateEarthingStationsHG.TabIndex = 632
        Me.eDPipeCalculateEarthingStationsHG.Tag = ""
        Me.eDPipeCalculateEarthingStationsHG.ValuesPrimary.Heading = "Calculate Earthing Stations"
        Me.eDPipeCalculateEarthingStationsHG.ValuesPrimary.Image = CType(resources.GetObject("eDPipeCalculateEarthingStationsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPipeCalculateEarthingStationsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.eDPipeCalculateEarthingStationsHG.Visible = False
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(210, 70)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 18)
        Me.Label69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.TabIndex = 447
        Me.Label69.Values.Text = "%"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(210, 40)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 18)
        Me.Label70.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label70.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.TabIndex = 446
        Me.Label70.Values.Text = "mm"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(390, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 404
        Me.Label22.Values.Text = "Station Qty"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 406
        Me.Label20.Values.Text = "Material"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(10, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 405
        Me.Label21.Values.Text = "Length"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(390, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 407
        Me.Label19.Values.Text = "Diameter"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 408
        Me.Label17.Values.Text = "%Perforation"
        '
        'RODEarthingStationKP
        '
        Me.RODEarthingStationKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RODEarthingStationKP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.RodCalculateB, Me.RodIncludeCB})
        Me.RODEarthingStationKP.Controls.Add(Me.RodEarthingStationG)
        Me.RODEarthingStationKP.Flags = 65534
        Me.RODEarthingStationKP.LastVisibleSet = True
        Me.RODEarthingStationKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RODEarthingStationKP.Name = "RODEarthingStationKP"
        Me.RODEarthingStationKP.Size = New System.Drawing.Size(666, 137)
        Me.RODEarthingStationKP.Text = "Rod (14.2.2)"
        Me.RODEarthingStationKP.ToolTipTitle = "Page ToolTip"
        Me.RODEarthingStationKP.UniqueName = "859C76F760594AC937A1B4F290E6A681"
        '
        'RodCalculateB
        '
        Me.RodCalculateB.Image = CType(resources.GetObject("RodCalculateB.Image"), System.Drawing.Image)
        Me.RodCalculateB.ToolTipBody = "Calculations For ROD Type Earthing Stations"
        Me.RodCalculateB.ToolTipImage = CType(resources.GetObject("RodCalculateB.ToolTipImage"), System.Drawing.Image)
        Me.RodCalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.RodCalculateB.ToolTipTitle = "dradaRio"
        Me.RodCalculateB.UniqueName = "344CD7077CBD4DAB61B80812C3B94A09"
        '
        'RodIncludeCB
        '
        Me.RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.RodIncludeCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.RodIncludeCB.Image = CType(resources.GetObject("RodIncludeCB.Image"), System.Drawing.Image)
        Me.RodIncludeCB.ToolTipBody = "Include ROD Type Earthing Station In Earthing Network"
        Me.RodIncludeCB.ToolTipImage = CType(resources.GetObject("RodIncludeCB.ToolTipImage"), System.Drawing.Image)
        Me.RodIncludeCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.RodIncludeCB.ToolTipTitle = "dradaRio"
        Me.RodIncludeCB.UniqueName = "9C02275566474B1134A433EE076665E0"
        '
        'RodEarthingStationG
        '
        Me.RodEarthingStationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RodEarthingStationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.RodEarthingStationG.HeaderVisiblePrimary = False
        Me.RodEarthingStationG.HeaderVisibleSecondary = False
        Me.RodEarthingStationG.Location = New System.Drawing.Point(0, 0)
        Me.RodEarthingStationG.Name = "RodEarthingStationG"
        Me.RodEarthingStationG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.PictureBox2)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label80)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label27)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodResiT)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label29)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label24)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodLengthT)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label23)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label28)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodHDAT)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label26)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label77)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodMaterialT)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.eDRodCalculateEarthingStationsHG)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.Label72)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodNoOfPitsT)
        Me.RodEarthingStationG.Panel.Controls.Add(Me.RodDiametersT)
        Me.RodEarthingStationG.Size = New System.Drawing.Size(666, 137)
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.RodEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodEarthingStationG.TabIndex = 5
        Me.RodEarthingStationG.Tag = ""
        Me.RodEarthingStationG.ValuesPrimary.Heading = "     Pipe Type Earthing Station"
        Me.RodEarthingStationG.ValuesPrimary.Image = Nothing
        Me.RodEarthingStationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel17.Location = New System.Drawing.Point(610, 40)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 641
        Me.KryptonLabel17.Values.Text = "mm"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(260, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 640
        Me.PictureBox2.TabStop = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(610, 100)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 18)
        Me.Label80.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label80.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.TabIndex = 639
        Me.Label80.Values.Text = "Mtr²"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(10, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 423
        Me.Label27.Values.Text = "Material"
        '
        'RodResiT
        '
        Me.RodResiT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodResiT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodResiT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodResiT.DisplayFormat = "#######0.##"
        Me.RodResiT.Enabled = False
        Me.RodResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodResiT.ForeColor = System.Drawing.Color.Blue
        Me.RodResiT.Increment = 1.0R
        Me.RodResiT.Location = New System.Drawing.Point(130, 100)
        Me.RodResiT.Name = "RodResiT"
        Me.RodResiT.Size = New System.Drawing.Size(80, 22)
        Me.RodResiT.TabIndex = 634
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(390, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 421
        Me.Label29.Values.Text = "Station Qty"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 33)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 636
        Me.Label24.Values.Text = "Earthing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistance"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(390, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 33)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 637
        Me.Label23.Values.Text = "Heat Dissipation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Area"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(10, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 422
        Me.Label28.Values.Text = "Length"
        '
        'RodHDAT
        '
        Me.RodHDAT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodHDAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodHDAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodHDAT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodHDAT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodHDAT.DisplayFormat = "#######0.##"
        Me.RodHDAT.Enabled = False
        Me.RodHDAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodHDAT.ForeColor = System.Drawing.Color.Blue
        Me.RodHDAT.Increment = 1.0R
        Me.RodHDAT.Location = New System.Drawing.Point(530, 100)
        Me.RodHDAT.Name = "RodHDAT"
        Me.RodHDAT.Size = New System.Drawing.Size(80, 22)
        Me.RodHDAT.TabIndex = 635
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(390, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 424
        Me.Label26.Values.Text = "Diameter"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(210, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(19, 18)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label77.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.TabIndex = 638
        Me.Label77.Values.Text = "Ω"
        '
        'eDRodCalculateEarthingStationsHG
        '
        Me.eDRodCalculateEarthingStationsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDRodCalculateEarthingStationsHG.HeaderVisibleSecondary = False
        Me.eDRodCalculateEarthingStationsHG.Location = New System.Drawing.Point(260, 100)
        Me.eDRodCalculateEarthingStationsHG.Name = "eDRodCalculateEarthingStationsHG"
        Me.eDRodCalculateEarthingStationsHG.Size = New System.Drawing.Size(120, 22)
        Me.eDRodCalculateEarthingStationsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDRodCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDRodCalculateEarthingStationsHG.TabIndex = 633
        Me.eDRodCalculateEarthingStationsHG.Tag = ""
        Me.eDRodCalculateEarthingStationsHG.ValuesPrimary.Heading = "Calculate Earthing Stations"
        Me.eDRodCalculateEarthingStationsHG.ValuesPrimary.Image = CType(resources.GetObject("eDRodCalculateEarthingStationsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDRodCalculateEarthingStationsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.eDRodCalculateEarthingStationsHG.Visible = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(210, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(31, 18)
        Me.Label72.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label72.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.TabIndex = 449
        Me.Label72.Values.Text = "mm"
        '
        'MeshEarthingStationKP
        '
        Me.MeshEarthingStationKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.MeshEarthingStationKP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.MeshCalculateB, Me.MeshIncludeCB})
        Me.MeshEarthingStationKP.Controls.Add(Me.KryptonHeaderGroup3)
        Me.MeshEarthingStationKP.Flags = 65534
        Me.MeshEarthingStationKP.LastVisibleSet = True
        Me.MeshEarthingStationKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.MeshEarthingStationKP.Name = "MeshEarthingStationKP"
        Me.MeshEarthingStationKP.Size = New System.Drawing.Size(666, 137)
        Me.MeshEarthingStationKP.Text = "Mesh (14.2.10)"
        Me.MeshEarthingStationKP.ToolTipTitle = "Page ToolTip"
        Me.MeshEarthingStationKP.UniqueName = "913C478DAAF24AB84BB4AABA9C8D8BA2"
        '
        'MeshCalculateB
        '
        Me.MeshCalculateB.Image = CType(resources.GetObject("MeshCalculateB.Image"), System.Drawing.Image)
        Me.MeshCalculateB.ToolTipBody = "Calculations For MESH Type Earthing Stations"
        Me.MeshCalculateB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.MeshCalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.MeshCalculateB.ToolTipTitle = "dradaRio"
        Me.MeshCalculateB.UniqueName = "055BECDCCF29497503995AD9E48BAC61"
        '
        'MeshIncludeCB
        '
        Me.MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.MeshIncludeCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.MeshIncludeCB.Image = CType(resources.GetObject("MeshIncludeCB.Image"), System.Drawing.Image)
        Me.MeshIncludeCB.ToolTipBody = "Include MESH In Earthing Network"
        Me.MeshIncludeCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.MeshIncludeCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.MeshIncludeCB.ToolTipTitle = "dradaRio"
        Me.MeshIncludeCB.UniqueName = "219E9C8DB8AD4A85618BD91BF08B85A4"
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup3.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshSizeT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.PictureBox5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshResiT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshLengthT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshHDAT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshMaterialT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonHeaderGroup4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshNoOfPitsT)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.MeshAreaT)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(666, 137)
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
        Me.KryptonHeaderGroup3.TabIndex = 6
        Me.KryptonHeaderGroup3.Tag = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "     Pipe Type Earthing Station"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel37.Location = New System.Drawing.Point(390, 70)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 645
        Me.KryptonLabel37.Values.Text = "Size"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(610, 70)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    End Sub

End Class
