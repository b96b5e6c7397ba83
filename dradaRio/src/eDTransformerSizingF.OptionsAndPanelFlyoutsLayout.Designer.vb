Partial Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDTransformerSizingF))
        Me.StoredCalculationG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(900, 470)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 575
        Me.StoredCalculationG.Tag = ""
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'OneTabT
        '
        Me.OneTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.OneTabT.Controls.Add(Me.eDFlyOptionPanel)
        Me.OneTabT.Controls.Add(Me.eDFlyFeedersPanel)
        Me.OneTabT.Controls.Add(Me.eDFlyPanelPanel)
        Me.OneTabT.Controls.Add(Me.eDFlyFeederPanel)
        Me.OneTabT.Flags = 65534
        Me.OneTabT.LastVisibleSet = True
        Me.OneTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.OneTabT.Name = "OneTabT"
        Me.OneTabT.Size = New System.Drawing.Size(919, 489)
        Me.OneTabT.Text = "1"
        Me.OneTabT.ToolTipTitle = "Page ToolTip"
        Me.OneTabT.UniqueName = "88D9DA0982BD4456C2BAA12DCBE6F29C"
        Me.OneTabT.Visible = False
        '
        'eDFlyOptionPanel
        '
        Me.eDFlyOptionPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyOptionPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyOptionPanel.IsSplitterFixed = True
        Me.eDFlyOptionPanel.Location = New System.Drawing.Point(449, 142)
        Me.eDFlyOptionPanel.Name = "eDFlyOptionPanel"
        Me.eDFlyOptionPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyOptionPanel.Panel1
        '
        Me.eDFlyOptionPanel.Panel1.Controls.Add(Me.eDFlyCloseOptions)
        Me.eDFlyOptionPanel.Panel1.Controls.Add(Me.KryptonLabel14)
        Me.eDFlyOptionPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyOptionPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyOptionPanel.Panel2
        '
        Me.eDFlyOptionPanel.Panel2.Controls.Add(Me.OptionsG)
        Me.eDFlyOptionPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyOptionPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyOptionPanel.Size = New System.Drawing.Size(320, 130)
        Me.eDFlyOptionPanel.SplitterDistance = 25
        Me.eDFlyOptionPanel.SplitterWidth = 0
        Me.eDFlyOptionPanel.TabIndex = 641
        '
        'eDFlyCloseOptions
        '
        Me.eDFlyCloseOptions.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDFlyCloseOptions.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyCloseOptions.Location = New System.Drawing.Point(286, 0)
        Me.eDFlyCloseOptions.Name = "eDFlyCloseOptions"
        Me.eDFlyCloseOptions.Size = New System.Drawing.Size(34, 25)
        Me.eDFlyCloseOptions.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyCloseOptions.TabIndex = 9
        Me.eDFlyCloseOptions.Values.Image = CType(resources.GetObject("eDFlyCloseOptions.Values.Image"), System.Drawing.Image)
        Me.eDFlyCloseOptions.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyCloseOptions.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyCloseOptions.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyCloseOptions.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyCloseOptions.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyCloseOptions.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyCloseOptions.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyCloseOptions.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyCloseOptions.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyCloseOptions.Values.Text = ""
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel14.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel14.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 4
        Me.KryptonLabel14.Values.Image = CType(resources.GetObject("KryptonLabel14.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel14.Values.Text = "dradaRio"
        '
        'OptionsG
        '
        Me.OptionsG.AllowButtonSpecToolTips = True
        Me.OptionsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.OptionsG.HeaderVisibleSecondary = False
        Me.OptionsG.Location = New System.Drawing.Point(0, 0)
        Me.OptionsG.Name = "OptionsG"
        '
        'OptionsG.Panel
        '
        Me.OptionsG.Panel.Controls.Add(Me.eDTRDF)
        Me.OptionsG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.OptionsG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.OptionsG.Panel.Controls.Add(Me.eDNominalSystemVoltage)
        Me.OptionsG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.OptionsG.Size = New System.Drawing.Size(320, 105)
        Me.OptionsG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.OptionsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.OptionsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.OptionsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.OptionsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.OptionsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.OptionsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.OptionsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsG.TabIndex = 627
        Me.OptionsG.Tag = ""
        Me.OptionsG.ValuesPrimary.Heading = "Options"
        Me.OptionsG.ValuesPrimary.Image = CType(resources.GetObject("OptionsG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.OptionsG.ValuesSecondary.Heading = ""
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(270, 40)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 640
        Me.KryptonLabel17.Values.Text = "Volts"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(147, 33)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 639
        Me.KryptonLabel16.Values.Text = "Nominal System Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Transformer Secondary)"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(166, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 373
        Me.KryptonLabel15.Values.Text = "Transformer Diversity Factor"
        '
        'eDFlyFeedersPanel
        '
        Me.eDFlyFeedersPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyFeedersPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyFeedersPanel.IsSplitterFixed = True
        Me.eDFlyFeedersPanel.Location = New System.Drawing.Point(9, 282)
        Me.eDFlyFeedersPanel.Name = "eDFlyFeedersPanel"
        Me.eDFlyFeedersPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyFeedersPanel.Panel1
        '
        Me.eDFlyFeedersPanel.Panel1.Controls.Add(Me.eDFlyCloseFeeders)
        Me.eDFlyFeedersPanel.Panel1.Controls.Add(Me.KryptonLabel8)
        Me.eDFlyFeedersPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyFeedersPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyFeedersPanel.Panel2
        '
        Me.eDFlyFeedersPanel.Panel2.Controls.Add(Me.PanelFeedersDetailsG)
        Me.eDFlyFeedersPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyFeedersPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyFeedersPanel.Size = New System.Drawing.Size(811, 194)
        Me.eDFlyFeedersPanel.SplitterDistance = 25
        Me.eDFlyFeedersPanel.SplitterWidth = 0
        Me.eDFlyFeedersPanel.TabIndex = 640
        '
        'eDFlyCloseFeeders
        '
        Me.eDFlyCloseFeeders.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDFlyCloseFeeders.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyCloseFeeders.Location = New System.Drawing.Point(777, 0)
        Me.eDFlyCloseFeeders.Name = "eDFlyCloseFeeders"
        Me.eDFlyCloseFeeders.Size = New System.Drawing.Size(34, 25)
        Me.eDFlyCloseFeeders.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyCloseFeeders.TabIndex = 9
        Me.eDFlyCloseFeeders.Values.Image = CType(resources.GetObject("eDFlyCloseFeeders.Values.Image"), System.Drawing.Image)
        Me.eDFlyCloseFeeders.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyCloseFeeders.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyCloseFeeders.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyCloseFeeders.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyCloseFeeders.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyCloseFeeders.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyCloseFeeders.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyCloseFeeders.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyCloseFeeders.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyCloseFeeders.Values.Text = ""
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel8.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 4
        Me.KryptonLabel8.Values.Image = CType(resources.GetObject("KryptonLabel8.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel8.Values.Text = "dradaRio"
        '
        'PanelFeedersDetailsG
        '
        Me.PanelFeedersDetailsG.AllowButtonSpecToolTips = True
        Me.PanelFeedersDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddFeeder, Me.DeleteFeeder})
        Me.PanelFeedersDetailsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFeedersDetailsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.PanelFeedersDetailsG.HeaderVisibleSecondary = False
        Me.PanelFeedersDetailsG.Location = New System.Drawing.Point(0, 0)
        Me.PanelFeedersDetailsG.Name = "PanelFeedersDetailsG"
        '
        'PanelFeedersDetailsG.Panel
        '
        Me.PanelFeedersDetailsG.Panel.Controls.Add(Me.eDFeederDGV)
        Me.PanelFeedersDetailsG.Panel.Controls.Add(Me.eDBarStatus)
        Me.PanelFeedersDetailsG.Size = New System.Drawing.Size(811, 169)
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Red
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PanelFeedersDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelFeedersDetailsG.TabIndex = 633
        Me.PanelFeedersDetailsG.Tag = ""
        Me.PanelFeedersDetailsG.ValuesPrimary.Description = "Panel: "
        Me.PanelFeedersDetailsG.ValuesPrimary.Heading = "Feeder Details"
        Me.PanelFeedersDetailsG.ValuesPrimary.Image = CType(resources.GetObject("PanelFeedersDetailsG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.PanelFeedersDetailsG.ValuesSecondary.Heading = ""
        '
        'AddFeeder
        '
        Me.AddFeeder.Image = CType(resources.GetObject("AddFeeder.Image"), System.Drawing.Image)
        Me.AddFeeder.ToolTipBody = "Add Feeder Details"
        Me.AddFeeder.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.AddFeeder.ToolTipTitle = "dradaRio"
        Me.AddFeeder.UniqueName = "5788797B67DD420A65AF6406B821D7F2"
        '
        'DeleteFeeder
        '
        Me.DeleteFeeder.Image = CType(resources.GetObject("DeleteFeeder.Image"), System.Drawing.Image)
        Me.DeleteFeeder.ToolTipBody = "Delete Feeder"
        Me.DeleteFeeder.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.DeleteFeeder.ToolTipTitle = "dradaRio"
        Me.DeleteFeeder.UniqueName = "7E2382EACADB41B4AAA7A9620A362082"
        '
        'eDFeederDGV
        '
        Me.eDFeederDGV.AllowUserToAddRows = False
        Me.eDFeederDGV.AllowUserToResizeRows = False
        Me.eDFeederDGV.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.eDFeederDGV.ColumnHeadersHeight = 25
        Me.eDFeederDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eDFeederDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVID, Me.DGVPanelName, Me.DGVFeederName, Me.DGVLoad, Me.DGVUnit, Me.DGVLoadType, Me.DGVPowerFactor, Me.DGVStarterType, Me.DGVLoadFactor, Me.DGVQuantity})
        Me.eDFeederDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDFeederDGV.GridStyles.Style = ComponentFactory.Krypton.Toolkit.DataGridViewStyle.Sheet
        Me.eDFeederDGV.GridStyles.StyleBackground = CType(44, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDFeederDGV.GridStyles.StyleColumn = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDFeederDGV.GridStyles.StyleDataCells = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDFeederDGV.GridStyles.StyleRow = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDFeederDGV.Location = New System.Drawing.Point(0, 0)
        Me.eDFeederDGV.MultiSelect = False
        Me.eDFeederDGV.Name = "eDFeederDGV"
        Me.eDFeederDGV.RowHeadersWidth = 30
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Blue
        Me.eDFeederDGV.RowsDefaultCellStyle = DataGridViewCellStyle56
        Me.eDFeederDGV.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eDFeederDGV.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.eDFeederDGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFeederDGV.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
        Me.eDFeederDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDFeederDGV.Size = New System.Drawing.Size(809, 112)
        Me.eDFeederDGV.StateNormal.Background.Color1 = System.Drawing.Color.White
        Me.eDFeederDGV.TabIndex = 0
        '
        'DGVID
        '
        Me.DGVID.DataPropertyName = "ID"
        Me.DGVID.HeaderText = "ID"
        Me.DGVID.Name = "DGVID"
        Me.DGVID.ReadOnly = True
        Me.DGVID.Visible = False
        '
        'DGVPanelName
        '
        Me.DGVPanelName.DataPropertyName = "Panel Name"
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Blue
        Me.DGVPanelName.DefaultCellStyle = DataGridViewCellStyle57
        Me.DGVPanelName.HeaderText = "Panel Name"
        Me.DGVPanelName.Name = "DGVPanelName"
        Me.DGVPanelName.ReadOnly = True
        '
        'DGVFeederName
        '
        Me.DGVFeederName.DataPropertyName = "Feeder Name"
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Blue
        Me.DGVFeederName.DefaultCellStyle = DataGridViewCellStyle58
        Me.DGVFeederName.HeaderText = "Feeder Name"
        Me.DGVFeederName.Name = "DGVFeederName"
        Me.DGVFeederName.ReadOnly = True
        Me.DGVFeederName.Width = 120
        '
        'DGVLoad
        '
        Me.DGVLoad.DataPropertyName = "Load"
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle75.Format = "N3"
        DataGridViewCellStyle75.NullValue = Nothing
        Me.DGVLoad.DefaultCellStyle = DataGridViewCellStyle75
        Me.DGVLoad.HeaderText = "Load"
        Me.DGVLoad.Name = "DGVLoad"
        Me.DGVLoad.ReadOnly = True
        Me.DGVLoad.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLoad.Width = 60
        '
        'DGVUnit
        '
        Me.DGVUnit.DataPropertyName = "Unit"
        Me.DGVUnit.HeaderText = "Unit"
        Me.DGVUnit.Name = "DGVUnit"
        Me.DGVUnit.ReadOnly = True
        Me.DGVUnit.Width = 60
        '
        'DGVLoadType
        '
        Me.DGVLoadType.DataPropertyName = "Load Type"
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Blue
        Me.DGVLoadType.DefaultCellStyle = DataGridViewCellStyle59
        Me.DGVLoadType.HeaderText = "Load Type"
        Me.DGVLoadType.Name = "DGVLoadType"
        Me.DGVLoadType.ReadOnly = True
        Me.DGVLoadType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLoadType.Width = 120
        '
        'DGVPowerFactor
        '
        Me.DGVPowerFactor.DataPropertyName = "Power Factor"
        Me.DGVPowerFactor.HeaderText = "Power Factor"
        Me.DGVPowerFactor.Name = "DGVPowerFactor"
        Me.DGVPowerFactor.Width = 80
        '
        'DGVStarterType
        '
        Me.DGVStarterType.DataPropertyName = "Starter Type"
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Blue
        Me.DGVStarterType.DefaultCellStyle = DataGridViewCellStyle60
        Me.DGVStarterType.HeaderText = "Starter Type"
        Me.DGVStarterType.Name = "DGVStarterType"
        Me.DGVStarterType.ReadOnly = True
        Me.DGVStarterType.Width = 80
        '
        'DGVLoadFactor
        '
        Me.DGVLoadFactor.DataPropertyName = "Load Factor"
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Blue
        Me.DGVLoadFactor.DefaultCellStyle = DataGridViewCellStyle61
        Me.DGVLoadFactor.HeaderText = "Load Factor"
        Me.DGVLoadFactor.Name = "DGVLoadFactor"
        Me.DGVLoadFactor.ReadOnly = True
        Me.DGVLoadFactor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLoadFactor.Width = 80
        '
        'DGVQuantity
        '
        Me.DGVQuantity.DataPropertyName = "Quantity"
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Blue
        Me.DGVQuantity.DefaultCellStyle = DataGridViewCellStyle62
        Me.DGVQuantity.HeaderText = "Quantity"
        Me.DGVQuantity.Name = "DGVQuantity"
        Me.DGVQuantity.ReadOnly = True
        Me.DGVQuantity.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVQuantity.Width = 60
        '
        'eDBarStatus
        '
        Me.eDBarStatus.AutoSize = True
        Me.eDBarStatus.BackColor = System.Drawing.Color.Transparent
        Me.eDBarStatus.ColumnCount = 14
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.eDBarStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.eDBarStatus.Controls.Add(Me.PDF, 13, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel31, 12, 0)
        Me.eDBarStatus.Controls.Add(Me.PDemandLoadPF, 11, 0)
        Me.eDBarStatus.Controls.Add(Me.PDemandLoadAmp, 8, 0)
        Me.eDBarStatus.Controls.Add(Me.PDemandLoadkVA, 6, 0)
        Me.eDBarStatus.Controls.Add(Me.PDemandLoadkW, 4, 0)
        Me.eDBarStatus.Controls.Add(Me.PConnectedLoadkW, 1, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel23, 2, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel22, 9, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel21, 7, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel12, 5, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel11, 10, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel20, 3, 0)
        Me.eDBarStatus.Controls.Add(Me.KryptonLabel19, 0, 0)
        Me.eDBarStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDBarStatus.Location = New System.Drawing.Point(0, 112)
        Me.eDBarStatus.Name = "eDBarStatus"
        Me.eDBarStatus.RowCount = 1
        Me.eDBarStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.eDBarStatus.Size = New System.Drawing.Size(809, 28)
        Me.eDBarStatus.TabIndex = 10232
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel31.Location = New System.Drawing.Point(713, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 654
        Me.KryptonLabel31.Values.Text = "DF"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel23.Location = New System.Drawing.Point(173, 3)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 648
        Me.KryptonLabel23.Values.Text = "kW"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel22.Location = New System.Drawing.Point(588, 3)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 647
        Me.KryptonLabel22.Values.Text = "Amp"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel21.Location = New System.Drawing.Point(483, 3)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 646
        Me.KryptonLabel21.Values.Text = "kVA"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(378, 3)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 645
        Me.KryptonLabel12.Values.Text = "kW"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(628, 3)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(34, 22)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 644
        Me.KryptonLabel11.Values.Text = "PF"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(213, 3)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(94, 22)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 377
        Me.KryptonLabel20.Values.Text = "Demand Load"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(104, 22)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 376
        Me.KryptonLabel19.Values.Text = "Connected Load"
        '
        'eDFlyPanelPanel
        '
        Me.eDFlyPanelPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyPanelPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyPanelPanel.IsSplitterFixed = True
        Me.eDFlyPanelPanel.Location = New System.Drawing.Point(9, 142)
        Me.eDFlyPanelPanel.Name = "eDFlyPanelPanel"
        Me.eDFlyPanelPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyPanelPanel.Panel1
        '
        Me.eDFlyPanelPanel.Panel1.Controls.Add(Me.eDFlyClosePanel)
        Me.eDFlyPanelPanel.Panel1.Controls.Add(Me.KryptonLabel3)
        Me.eDFlyPanelPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanelPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyPanelPanel.Panel2
        '
        Me.eDFlyPanelPanel.Panel2.Controls.Add(Me.PanelNameG)
        Me.eDFlyPanelPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanelPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyPanelPanel.Size = New System.Drawing.Size(349, 107)
        Me.eDFlyPanelPanel.SplitterDistance = 25
        Me.eDFlyPanelPanel.SplitterWidth = 0
        Me.eDFlyPanelPanel.TabIndex = 639
        '
        'eDFlyClosePanel
        '
        Me.eDFlyClosePanel.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDFlyClosePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyClosePanel.Location = New System.Drawing.Point(315, 0)
        Me.eDFlyClosePanel.Name = "eDFlyClosePanel"
        Me.eDFlyClosePanel.Size = New System.Drawing.Size(34, 25)
        Me.eDFlyClosePanel.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyClosePanel.TabIndex = 9
        Me.eDFlyClosePanel.Values.Image = CType(resources.GetObject("eDFlyClosePanel.Values.Image"), System.Drawing.Image)
        Me.eDFlyClosePanel.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyClosePanel.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyClosePanel.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyClosePanel.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyClosePanel.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyClosePanel.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyClosePanel.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyClosePanel.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyClosePanel.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyClosePanel.Values.Text = ""
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel3.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Image = CType(resources.GetObject("KryptonLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel3.Values.Text = "dradaRio"
        '
        'PanelNameG
        '
        Me.PanelNameG.AllowButtonSpecToolTips = True
        Me.PanelNameG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAddPanel, Me.eDRenamePanel})
        Me.PanelNameG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNameG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.PanelNameG.HeaderVisibleSecondary = False
        Me.PanelNameG.Location = New System.Drawing.Point(0, 0)
        Me.PanelNameG.Name = "PanelNameG"
        '
        'PanelNameG.Panel
        '
        Me.PanelNameG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.PanelNameG.Panel.Controls.Add(Me.eDPanelName)
        Me.PanelNameG.Size = New System.Drawing.Size(349, 82)
        Me.PanelNameG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.PanelNameG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PanelNameG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PanelNameG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PanelNameG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelNameG.TabIndex = 627
        Me.PanelNameG.Tag = ""
        Me.PanelNameG.ValuesPrimary.Heading = "Panel Name"
        Me.PanelNameG.ValuesPrimary.Image = CType(resources.GetObject("PanelNameG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.PanelNameG.ValuesSecondary.Heading = ""
        '
        'eDAddPanel
        '
        Me.eDAddPanel.Image = CType(resources.GetObject("eDAddPanel.Image"), System.Drawing.Image)
        Me.eDAddPanel.ToolTipBody = "Add Data"
        Me.eDAddPanel.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDAddPanel.ToolTipTitle = "dradaRio"
        Me.eDAddPanel.UniqueName = "E1922196369740D00EBB66CD69BCD9C6"
        '
        'eDRenamePanel
        '
        Me.eDRenamePanel.Image = CType(resources.GetObject("eDRenamePanel.Image"), System.Drawing.Image)
        Me.eDRenamePanel.ToolTipBody = "Rename Panel"
        Me.eDRenamePanel.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDRenamePanel.ToolTipTitle = "dradaRio"
        Me.eDRenamePanel.UniqueName = "4545AC1BE1A942036387DFF4B50C8A87"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(12, 11)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(76, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    End Sub

End Class
