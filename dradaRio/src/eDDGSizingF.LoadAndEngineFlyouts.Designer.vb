Partial Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGSizingF))
        Me.LoadDetailsG.Panel.Controls.Add(Me.FullLoadPFExpT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.StarterExpT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label20)
        Me.LoadDetailsG.Panel.Controls.Add(Me.RatingExpT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label21)
        Me.LoadDetailsG.Panel.Controls.Add(Me.LoadNameExpT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.UnitExpT)
        Me.LoadDetailsG.Size = New System.Drawing.Size(590, 195)
        Me.LoadDetailsG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsG.TabIndex = 627
        Me.LoadDetailsG.Tag = ""
        Me.LoadDetailsG.ValuesPrimary.Heading = "Load Details"
        Me.LoadDetailsG.ValuesPrimary.Image = Nothing
        Me.LoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddLoadB
        '
        Me.AddLoadB.Image = CType(resources.GetObject("AddLoadB.Image"), System.Drawing.Image)
        Me.AddLoadB.ToolTipBody = "Add Data"
        Me.AddLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.AddLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddLoadB.ToolTipTitle = "dradaRio"
        Me.AddLoadB.UniqueName = "E1922196369740D00EBB66CD69BCD9C6"
        '
        'InsertLoadB
        '
        Me.InsertLoadB.Image = CType(resources.GetObject("InsertLoadB.Image"), System.Drawing.Image)
        Me.InsertLoadB.ToolTipBody = "Insert Data"
        Me.InsertLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.InsertLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertLoadB.ToolTipTitle = "dradaRio"
        Me.InsertLoadB.UniqueName = "A1141C5825014F28228E55567383D8E8"
        '
        'ChangeLoadB
        '
        Me.ChangeLoadB.Image = CType(resources.GetObject("ChangeLoadB.Image"), System.Drawing.Image)
        Me.ChangeLoadB.ToolTipBody = "Change Data"
        Me.ChangeLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ChangeLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeLoadB.UniqueName = "3D22655FA3E64078589D6E34D458519C"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 632
        Me.KryptonLabel26.Values.Text = "Load Factor"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(560, 90)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 629
        Me.KryptonLabel11.Values.Text = "%"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(380, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 33)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 373
        Me.Label16.Values.Text = "Allowed Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dip"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(380, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(98, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 630
        Me.KryptonLabel10.Values.Text = "Feeder Quantity"
        '
        'NxFLAmpExpUnitL
        '
        Me.NxFLAmpExpUnitL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NxFLAmpExpUnitL.ForeColor = System.Drawing.Color.Black
        Me.NxFLAmpExpUnitL.Location = New System.Drawing.Point(340, 130)
        Me.NxFLAmpExpUnitL.Name = "NxFLAmpExpUnitL"
        Me.NxFLAmpExpUnitL.Size = New System.Drawing.Size(35, 18)
        Me.NxFLAmpExpUnitL.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.NxFLAmpExpUnitL.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.NxFLAmpExpUnitL.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NxFLAmpExpUnitL.TabIndex = 628
        Me.NxFLAmpExpUnitL.Values.Text = "Amp"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel1.Location = New System.Drawing.Point(560, 130)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 627
        Me.KryptonLabel1.Values.Text = "%"
        '
        'NxFLAmpExpL
        '
        Me.NxFLAmpExpL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NxFLAmpExpL.ForeColor = System.Drawing.Color.Maroon
        Me.NxFLAmpExpL.Location = New System.Drawing.Point(180, 130)
        Me.NxFLAmpExpL.Name = "NxFLAmpExpL"
        Me.NxFLAmpExpL.Size = New System.Drawing.Size(82, 33)
        Me.NxFLAmpExpL.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.NxFLAmpExpL.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.NxFLAmpExpL.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NxFLAmpExpL.TabIndex = 387
        Me.NxFLAmpExpL.Values.Text = "Starting Amp " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x F.L. Amp"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 373
        Me.Label13.Values.Text = "Load Name"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 377
        Me.Label17.Values.Text = "Rating"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(380, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 381
        Me.Label19.Values.Text = "Full Load PF"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(180, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 375
        Me.Label15.Values.Text = "Load Type"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(180, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 379
        Me.Label18.Values.Text = "Unit"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 383
        Me.Label20.Values.Text = "Starter"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(380, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 385
        Me.Label21.Values.Text = "Efficiency"
        '
        'eDFlyPanelMoreOutputs
        '
        Me.eDFlyPanelMoreOutputs.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyPanelMoreOutputs.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyPanelMoreOutputs.IsSplitterFixed = True
        Me.eDFlyPanelMoreOutputs.Location = New System.Drawing.Point(9, 240)
        Me.eDFlyPanelMoreOutputs.Name = "eDFlyPanelMoreOutputs"
        Me.eDFlyPanelMoreOutputs.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyPanelMoreOutputs.Panel1
        '
        Me.eDFlyPanelMoreOutputs.Panel1.Controls.Add(Me.eDFlyCloseOutputs)
        Me.eDFlyPanelMoreOutputs.Panel1.Controls.Add(Me.KryptonLabel13)
        Me.eDFlyPanelMoreOutputs.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanelMoreOutputs.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyPanelMoreOutputs.Panel2
        '
        Me.eDFlyPanelMoreOutputs.Panel2.Controls.Add(Me.KryptonHeaderGroup2)
        Me.eDFlyPanelMoreOutputs.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanelMoreOutputs.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyPanelMoreOutputs.Size = New System.Drawing.Size(590, 150)
        Me.eDFlyPanelMoreOutputs.SplitterDistance = 25
        Me.eDFlyPanelMoreOutputs.SplitterWidth = 0
        Me.eDFlyPanelMoreOutputs.TabIndex = 630
        '
        'eDFlyCloseOutputs
        '
        Me.eDFlyCloseOutputs.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDFlyCloseOutputs.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyCloseOutputs.Location = New System.Drawing.Point(561, 0)
        Me.eDFlyCloseOutputs.Name = "eDFlyCloseOutputs"
        Me.eDFlyCloseOutputs.Size = New System.Drawing.Size(29, 25)
        Me.eDFlyCloseOutputs.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyCloseOutputs.TabIndex = 9
        Me.eDFlyCloseOutputs.Values.Image = CType(resources.GetObject("eDFlyCloseOutputs.Values.Image"), System.Drawing.Image)
        Me.eDFlyCloseOutputs.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyCloseOutputs.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyCloseOutputs.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyCloseOutputs.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyCloseOutputs.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyCloseOutputs.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyCloseOutputs.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyCloseOutputs.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyCloseOutputs.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyCloseOutputs.Values.Text = ""
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel13.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 4
        Me.KryptonLabel13.Values.Image = CType(resources.GetObject("KryptonLabel13.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel13.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup2.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.EncloserMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.AltitudeMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.AmbientTempMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.ALTEfficiencyMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.EngineAmbientTempDFMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.EngineOverallDFMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.EngineAltitudeDFMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.EngineEnclosureDFMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.MechanicalkWMT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(590, 125)
        Me.KryptonHeaderGroup2.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.TabIndex = 627
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Engine Parameters"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'EncloserMT
        '
        '
        '
        '
        Me.EncloserMT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EncloserMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EncloserMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EncloserMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EncloserMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EncloserMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EncloserMT.DisplayFormat = "#######0.##"
        Me.EncloserMT.Enabled = False
        Me.EncloserMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.EncloserMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncloserMT.ForeColor = System.Drawing.Color.Blue
        Me.EncloserMT.Increment = 0.001R
        Me.EncloserMT.Location = New System.Drawing.Point(130, 40)
        Me.EncloserMT.Name = "EncloserMT"
        Me.EncloserMT.Size = New System.Drawing.Size(80, 22)
        Me.EncloserMT.TabIndex = 658
        Me.EncloserMT.WatermarkColor = System.Drawing.Color.Blue
        Me.EncloserMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncloserMT.WatermarkText = "Enclosure"
        '
        'AltitudeMT
        '
        '
        '
        '
        Me.AltitudeMT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AltitudeMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AltitudeMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AltitudeMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltitudeMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AltitudeMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AltitudeMT.DisplayFormat = "#######0.##"
        Me.AltitudeMT.Enabled = False
        Me.AltitudeMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.AltitudeMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeMT.ForeColor = System.Drawing.Color.Blue
        Me.AltitudeMT.Increment = 0.001R
        Me.AltitudeMT.Location = New System.Drawing.Point(430, 10)
        Me.AltitudeMT.Name = "AltitudeMT"
        Me.AltitudeMT.Size = New System.Drawing.Size(80, 22)
        Me.AltitudeMT.TabIndex = 657
        Me.AltitudeMT.WatermarkColor = System.Drawing.Color.Blue
        Me.AltitudeMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeMT.WatermarkText = "Altitude"
        '
        'AmbientTempMT
        '
        '
        '
        '
        Me.AmbientTempMT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmbientTempMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbientTempMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmbientTempMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmbientTempMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempMT.DisplayFormat = "#######0.##"
        Me.AmbientTempMT.Enabled = False
        Me.AmbientTempMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.AmbientTempMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempMT.ForeColor = System.Drawing.Color.Blue
        Me.AmbientTempMT.Increment = 0.001R
        Me.AmbientTempMT.Location = New System.Drawing.Point(130, 10)
        Me.AmbientTempMT.Name = "AmbientTempMT"
        Me.AmbientTempMT.Size = New System.Drawing.Size(80, 22)
        Me.AmbientTempMT.TabIndex = 656
        Me.AmbientTempMT.WatermarkColor = System.Drawing.Color.Blue
        Me.AmbientTempMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempMT.WatermarkText = "Ambient Temp."
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel22.Location = New System.Drawing.Point(510, 70)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 655
        Me.KryptonLabel22.Values.Text = "%"
        '
        'ALTEfficiencyMT
        '
        '
        '
        '
        Me.ALTEfficiencyMT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTEfficiencyMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTEfficiencyMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTEfficiencyMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ALTEfficiencyMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALTEfficiencyMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTEfficiencyMT.DisplayFormat = "#######0.##"
        Me.ALTEfficiencyMT.Enabled = False
        Me.ALTEfficiencyMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ALTEfficiencyMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTEfficiencyMT.ForeColor = System.Drawing.Color.Blue
        Me.ALTEfficiencyMT.Increment = 0.001R
        Me.ALTEfficiencyMT.Location = New System.Drawing.Point(430, 70)
        Me.ALTEfficiencyMT.Name = "ALTEfficiencyMT"
        Me.ALTEfficiencyMT.Size = New System.Drawing.Size(80, 22)
        Me.ALTEfficiencyMT.TabIndex = 654
        Me.ALTEfficiencyMT.Value = 98.0R
        Me.ALTEfficiencyMT.WatermarkColor = System.Drawing.Color.Blue
        Me.ALTEfficiencyMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTEfficiencyMT.WatermarkText = "Alternator Efficiency"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel23.Location = New System.Drawing.Point(320, 70)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(84, 18)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 653
        Me.KryptonLabel23.Values.Text = "Alt. Efficiency"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(320, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(66, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 650
        Me.KryptonLabel16.Values.Text = "Engine DF"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 640
        Me.KryptonLabel17.Values.Text = "Ambient Temp."
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel18.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 646
        Me.KryptonLabel18.Values.Text = "°C"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(320, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(52, 18)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 641
        Me.KryptonLabel19.Values.Text = "Altitude"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(63, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 642
        Me.KryptonLabel20.Values.Text = "Enclosure"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(550, 10)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 647
        Me.KryptonLabel21.Values.Text = "Mtr"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel14.Location = New System.Drawing.Point(210, 70)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 635
        Me.KryptonLabel14.Values.Text = "kW"
        '
        'MechanicalkWMT
        '
        '
        '
        '
        Me.MechanicalkWMT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MechanicalkWMT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MechanicalkWMT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MechanicalkWMT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MechanicalkWMT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MechanicalkWMT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MechanicalkWMT.DisplayFormat = "#######0.##"
        Me.MechanicalkWMT.Enabled = False
        Me.MechanicalkWMT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.MechanicalkWMT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalkWMT.ForeColor = System.Drawing.Color.Blue
        Me.MechanicalkWMT.Increment = 0.001R
        Me.MechanicalkWMT.Location = New System.Drawing.Point(130, 70)
        Me.MechanicalkWMT.Name = "MechanicalkWMT"
        Me.MechanicalkWMT.Size = New System.Drawing.Size(80, 22)
        Me.MechanicalkWMT.TabIndex = 634
        Me.MechanicalkWMT.WatermarkColor = System.Drawing.Color.Blue
        Me.MechanicalkWMT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalkWMT.WatermarkText = "Mechanical kW"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(91, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 633
        Me.KryptonLabel15.Values.Text = "Mechanical kW"
        '
        'eDFlyOutLoad
        '
        Me.eDFlyOutLoad.BackColor = System.Drawing.SystemColors.Control
        Me.eDFlyOutLoad.CloseMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDFlyOutLoad.Content = Me.eDFlyPanelLoad
    End Sub


End Class
