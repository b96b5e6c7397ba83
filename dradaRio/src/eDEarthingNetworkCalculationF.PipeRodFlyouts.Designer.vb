Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(190, 70)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 467
        Me.KryptonLabel12.Values.Text = "Ω"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(410, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 401
        Me.Label37.Values.Text = "µΩ-cm"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(650, 10)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 466
        Me.KryptonLabel11.Values.Text = "mm"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(460, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(111, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 399
        Me.Label36.Values.Text = "OverAll Resistance"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 387
        Me.Label30.Values.Text = "PEC Material"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Maroon
        Me.Label74.Location = New System.Drawing.Point(460, 40)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(96, 33)
        Me.Label74.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label74.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label74.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.TabIndex = 464
        Me.Label74.Values.Text = "PEC Connection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Method"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(220, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 385
        Me.Label25.Values.Text = "Material Shape"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(410, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 18)
        Me.Label73.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label73.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label73.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.TabIndex = 463
        Me.Label73.Values.Text = "Mtr"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(460, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 389
        Me.Label31.Values.Text = "PEC Size"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(220, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(108, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 391
        Me.Label32.Values.Text = "Conductor Length"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(10, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 393
        Me.Label33.Values.Text = "PEC Resistance"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(220, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 18)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.TabIndex = 397
        Me.Label35.Values.Text = "Resistivity at 20°C"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(10, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(67, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 395
        Me.Label34.Values.Text = "No Of PEC"
        '
        'eDPipeFlyPanel
        '
        Me.eDPipeFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDPipeFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDPipeFlyPanel.IsSplitterFixed = true
        Me.eDPipeFlyPanel.Location = New System.Drawing.Point(20, 210)
        Me.eDPipeFlyPanel.Name = "eDPipeFlyPanel"
        Me.eDPipeFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDPipeFlyPanel.Panel1
        '
        Me.eDPipeFlyPanel.Panel1.Controls.Add(Me.eDPipeFlyClose)
        Me.eDPipeFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDPipeFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPipeFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDPipeFlyPanel.Panel2
        '
        Me.eDPipeFlyPanel.Panel2.Controls.Add(Me.PipeEarthingStationFlyG)
        Me.eDPipeFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPipeFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDPipeFlyPanel.Size = New System.Drawing.Size(250, 220)
        Me.eDPipeFlyPanel.SplitterDistance = 25
        Me.eDPipeFlyPanel.SplitterWidth = 0
        Me.eDPipeFlyPanel.TabIndex = 631
        '
        'eDPipeFlyClose
        '
        Me.eDPipeFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDPipeFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDPipeFlyClose.Location = New System.Drawing.Point(225, 0)
        Me.eDPipeFlyClose.Name = "eDPipeFlyClose"
        Me.eDPipeFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDPipeFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDPipeFlyClose.TabIndex = 9
        Me.eDPipeFlyClose.Values.Image = CType(resources.GetObject("eDPipeFlyClose.Values.Image"),System.Drawing.Image)
        Me.eDPipeFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDPipeFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDPipeFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDPipeFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDPipeFlyClose.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.eDPipeFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDPipeFlyClose.Values.ImageStates.ImagePressed"),System.Drawing.Image)
        Me.eDPipeFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDPipeFlyClose.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.eDPipeFlyClose.Values.Text = ""
        '
        'eDFlyHeaderText
        '
        Me.eDFlyHeaderText.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDFlyHeaderText.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(89, 25)
        Me.eDFlyHeaderText.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFlyHeaderText.TabIndex = 4
        Me.eDFlyHeaderText.Values.Image = CType(resources.GetObject("eDFlyHeaderText.Values.Image"),System.Drawing.Image)
        Me.eDFlyHeaderText.Values.Text = "dradaRio"
        '
        'PipeEarthingStationFlyG
        '
        Me.PipeEarthingStationFlyG.AllowButtonSpecToolTips = true
        Me.PipeEarthingStationFlyG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.PipeCB, Me.PipeSB})
        Me.PipeEarthingStationFlyG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PipeEarthingStationFlyG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.PipeEarthingStationFlyG.HeaderVisibleSecondary = false
        Me.PipeEarthingStationFlyG.Location = New System.Drawing.Point(0, 0)
        Me.PipeEarthingStationFlyG.Name = "PipeEarthingStationFlyG"
        '
        'PipeEarthingStationFlyG.Panel
        '
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.PipeStationQtyHDATT)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.PipeResiTT)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.PipeHDATT)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.PipeStationQtyResiTT)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel18)
        Me.PipeEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.PipeEarthingStationFlyG.Size = New System.Drawing.Size(250, 195)
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PipeEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeEarthingStationFlyG.TabIndex = 636
        Me.PipeEarthingStationFlyG.Tag = ""
        Me.PipeEarthingStationFlyG.ValuesPrimary.Heading = "Pipe Type"
        Me.PipeEarthingStationFlyG.ValuesPrimary.Image = Nothing
        Me.PipeEarthingStationFlyG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PipeCB
        '
        Me.PipeCB.Image = CType(resources.GetObject("PipeCB.Image"),System.Drawing.Image)
        Me.PipeCB.ToolTipBody = "Select PIPE Type Earthing Station Quantity Required"
        Me.PipeCB.ToolTipImage = CType(resources.GetObject("PipeCB.ToolTipImage"),System.Drawing.Image)
        Me.PipeCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.PipeCB.ToolTipTitle = "dradaRio"
        Me.PipeCB.UniqueName = "F6A8A8609669473F37874ACFEA10B3CB"
        '
        'PipeSB
        '
        Me.PipeSB.Image = CType(resources.GetObject("PipeSB.Image"),System.Drawing.Image)
        Me.PipeSB.ToolTipBody = "Select PIPE Type Earthing Station Quantity Required For Earthing Network"
        Me.PipeSB.ToolTipImage = CType(resources.GetObject("PipeSB.ToolTipImage"),System.Drawing.Image)
        Me.PipeSB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.PipeSB.ToolTipTitle = "dradaRio"
        Me.PipeSB.UniqueName = "6F82570CDFA54C69B89C1EB87EF1981B"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(210, 50)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 657
        Me.KryptonLabel7.Values.Text = "Ω"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(103, 33)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 656
        Me.KryptonLabel8.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve HDA"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 50)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(112, 33)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 654
        Me.KryptonLabel9.Values.Text = "Resistance By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(103, 33)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 651
        Me.KryptonLabel10.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve Resi"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel18.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 652
        Me.KryptonLabel18.Values.Text = "Mtr²"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel21.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(113, 33)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 650
        Me.KryptonLabel21.Values.Text = "Dissipation By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'eDRodFlyPanel
        '
        Me.eDRodFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDRodFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDRodFlyPanel.IsSplitterFixed = true
        Me.eDRodFlyPanel.Location = New System.Drawing.Point(20, 440)
        Me.eDRodFlyPanel.Name = "eDRodFlyPanel"
        Me.eDRodFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDRodFlyPanel.Panel1
        '
        Me.eDRodFlyPanel.Panel1.Controls.Add(Me.eDRodFlyClose)
        Me.eDRodFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.eDRodFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRodFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDRodFlyPanel.Panel2
        '
        Me.eDRodFlyPanel.Panel2.Controls.Add(Me.RodEarthingStationFlyG)
        Me.eDRodFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRodFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDRodFlyPanel.Size = New System.Drawing.Size(250, 220)
        Me.eDRodFlyPanel.SplitterDistance = 25
        Me.eDRodFlyPanel.SplitterWidth = 0
        Me.eDRodFlyPanel.TabIndex = 632
        '
        'eDRodFlyClose
        '
        Me.eDRodFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDRodFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDRodFlyClose.Location = New System.Drawing.Point(225, 0)
        Me.eDRodFlyClose.Name = "eDRodFlyClose"
        Me.eDRodFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDRodFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDRodFlyClose.TabIndex = 9
        Me.eDRodFlyClose.Values.Image = CType(resources.GetObject("eDRodFlyClose.Values.Image"),System.Drawing.Image)
        Me.eDRodFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDRodFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDRodFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDRodFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDRodFlyClose.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.eDRodFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDRodFlyClose.Values.ImageStates.ImagePressed"),System.Drawing.Image)
        Me.eDRodFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDRodFlyClose.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.eDRodFlyClose.Values.Text = ""
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Image = CType(resources.GetObject("KryptonLabel2.Values.Image"),System.Drawing.Image)
        Me.KryptonLabel2.Values.Text = "dradaRio"
        '
        'RodEarthingStationFlyG
        '
        Me.RodEarthingStationFlyG.AllowButtonSpecToolTips = true
        Me.RodEarthingStationFlyG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.RodCB, Me.RodSB})
        Me.RodEarthingStationFlyG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RodEarthingStationFlyG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.RodEarthingStationFlyG.HeaderVisibleSecondary = false
        Me.RodEarthingStationFlyG.Location = New System.Drawing.Point(0, 0)
        Me.RodEarthingStationFlyG.Name = "RodEarthingStationFlyG"
        '
        'RodEarthingStationFlyG.Panel
        '
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.RodStationQtyHDATT)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.RodResiTT)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.RodHDATT)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.RodStationQtyResiTT)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.Label44)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.RodEarthingStationFlyG.Panel.Controls.Add(Me.Label46)
        Me.RodEarthingStationFlyG.Size = New System.Drawing.Size(250, 195)
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.RodEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodEarthingStationFlyG.TabIndex = 636
        Me.RodEarthingStationFlyG.Tag = ""
        Me.RodEarthingStationFlyG.ValuesPrimary.Heading = "Rod Type"
        Me.RodEarthingStationFlyG.ValuesPrimary.Image = Nothing
        Me.RodEarthingStationFlyG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'RodCB
        '
        Me.RodCB.Image = CType(resources.GetObject("RodCB.Image"),System.Drawing.Image)
        Me.RodCB.ToolTipBody = "Calculate ROD Type Earthing Station Quantity Required"
        Me.RodCB.ToolTipImage = CType(resources.GetObject("RodCB.ToolTipImage"),System.Drawing.Image)
        Me.RodCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RodCB.ToolTipTitle = "dradaRio"
        Me.RodCB.UniqueName = "298F7F19F7FE42F22D8CF2C7584FAB12"
        '
        'RodSB
        '
        Me.RodSB.Image = CType(resources.GetObject("RodSB.Image"),System.Drawing.Image)
        Me.RodSB.ToolTipBody = "Select ROD Type Earthing Station Quantity Required For Earthing Network"
        Me.RodSB.ToolTipImage = CType(resources.GetObject("RodSB.ToolTipImage"),System.Drawing.Image)
        Me.RodSB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RodSB.ToolTipTitle = "dradaRio"
        Me.RodSB.UniqueName = "8B7036509E9C4266868BCF91F1E078EA"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel20.Location = New System.Drawing.Point(210, 50)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 647
        Me.KryptonLabel20.Values.Text = "Ω"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(103, 33)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 646
        Me.KryptonLabel6.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve HDA"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(10, 50)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(112, 33)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 643
        Me.KryptonLabel19.Values.Text = "Resistance By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(10, 130)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(103, 33)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.TabIndex = 451
        Me.Label44.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve Resi"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 640
        Me.KryptonLabel5.Values.Text = "Mtr²"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(10, 10)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(113, 33)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.TabIndex = 450
        Me.Label46.Values.Text = "Dissipation By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'eDPipeFlyOut
        '
        Me.eDPipeFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eDPipeFlyOut.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate),DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDPipeFlyOut.Content = Me.eDPipeFlyPanel
        Me.eDPipeFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDPipeFlyOut.DropShadow = false
        Me.eDPipeFlyOut.TargetControl = Me.eDPipeCalculateEarthingStationsHG
        '
        'eDPlateFlyOut
        '
        Me.eDPlateFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eDPlateFlyOut.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate),DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDPlateFlyOut.Content = Me.eDPlateFlyPanel
        Me.eDPlateFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDPlateFlyOut.DropShadow = false
        Me.eDPlateFlyOut.TargetControl = Me.eDPlateCalculateEarthingStationsHG
        '
        'eDRodFlyOut
        '
        Me.eDRodFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eDRodFlyOut.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate),DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDRodFlyOut.Content = Me.eDRodFlyPanel
        Me.eDRodFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDRodFlyOut.DropShadow = false
        Me.eDRodFlyOut.TargetControl = Me.eDRodCalculateEarthingStationsHG
        '
        'eDPECBGFlyout
        '
        Me.eDPECBGFlyout.BackColor = System.Drawing.SystemColors.Control
        Me.eDPECBGFlyout.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate),DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDPECBGFlyout.Content = Me.eDAddPECFlyPanel
        Me.eDPECBGFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDPECBGFlyout.DropShadow = false
        Me.eDPECBGFlyout.TargetControl = Me.PECNGroungG
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"),System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lightest)
        Me.eDSuperTooltip.IgnoreFormActiveState = true
        Me.eDSuperTooltip.ShowTooltipImmediately = true
        '
        'KryptonContextMenuCheckBox2
        '
        Me.KryptonContextMenuCheckBox2.ExtraText = ""
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"),System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"),System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "B13B72AD62DA4A6A349F753668BC1644"
        Me.eDSaveProject.Visible = false
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"),System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"),System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "8C8B5068DAE344D69B9F3EBB22161164"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"),System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"),System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "26B00BE933F34A54458A6F85245AB507"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"),System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "55AD771CB2D04DB892B74CB2498BD74A"
        '
        'eDEarthingNetworkCalculationF
        '
        Me.AllowButtonSpecToolTips = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject,Me.eDOpenProject,Me.eDSuperToolTipB,Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(739, 641)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "eDEarthingNetworkCalculationF"
        Me.ShowInTaskbar = false
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Earthing Network Calculations (IS 3043:2018)"
        CType(Me.PECNBDataGrid,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECNBResistanceT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECNBOverAllResistanceTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECNBNoOfConductorT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECNBConductorLengthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECNBResiAt20T,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeStationQtyHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeStationQtyResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodStationQtyHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodStationQtyResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateStationQtyHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateHDATT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateStationQtyResiTT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECBGBurriedLengthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECBGNoOfConductorT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PECBGDepthOfBurialT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateNoOfPitsT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateLengthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateThiknessT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlateWidthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeNoOfPitsT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipePerfortionT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeDiametersT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PipeLengthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodLengthT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodNoOfPitsT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RodDiametersT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MeshLengthT,System.ComponentModel.ISupportInitialize).EndInit

End Sub
End Class
