Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'SchemeTabT
        '
        Me.SchemeTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SchemeTabT.Controls.Add(Me.eDP)
        Me.SchemeTabT.Flags = 65534
        Me.SchemeTabT.ImageSmall = CType(resources.GetObject("SchemeTabT.ImageSmall"), System.Drawing.Image)
        Me.SchemeTabT.LastVisibleSet = True
        Me.SchemeTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SchemeTabT.Name = "SchemeTabT"
        Me.SchemeTabT.Size = New System.Drawing.Size(689, 639)
        Me.SchemeTabT.Text = ""
        Me.SchemeTabT.TextTitle = ""
        Me.SchemeTabT.ToolTipBody = "Earthing Scheme"
        Me.SchemeTabT.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SchemeTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.SchemeTabT.ToolTipTitle = "dradaRio"
        Me.SchemeTabT.UniqueName = "29DE023513EF469C16B7691E79F214FB"
        '
        'eDP
        '
        Me.eDP.AllowButtonSpecToolTips = True
        Me.eDP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDShowInViewer})
        Me.eDP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolStrip
        Me.eDP.HeaderVisibleSecondary = False
        Me.eDP.Location = New System.Drawing.Point(10, 10)
        Me.eDP.Name = "eDP"
        '
        'eDP.Panel
        '
        Me.eDP.Panel.Controls.Add(Me.eDPB)
        Me.eDP.Size = New System.Drawing.Size(670, 620)
        Me.eDP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDP.TabIndex = 605
        Me.eDP.Tag = ""
        Me.eDP.ValuesPrimary.Heading = "Earthing Scheme"
        Me.eDP.ValuesPrimary.Image = Nothing
        Me.eDP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDShowInViewer
        '
        Me.eDShowInViewer.Image = CType(resources.GetObject("eDShowInViewer.Image"), System.Drawing.Image)
        Me.eDShowInViewer.ToolTipBody = "Show In Windows Image Viewer"
        Me.eDShowInViewer.ToolTipImage = CType(resources.GetObject("eDShowInViewer.ToolTipImage"), System.Drawing.Image)
        Me.eDShowInViewer.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.eDShowInViewer.ToolTipTitle = "dradaRio"
        Me.eDShowInViewer.UniqueName = "AA413ECB5AB24388EBB063BAFBB3416C"
        '
        'eDPB
        '
        Me.eDPB.BackColor = System.Drawing.Color.White
        Me.eDPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPB.Image = CType(resources.GetObject("eDPB.Image"), System.Drawing.Image)
        Me.eDPB.Location = New System.Drawing.Point(0, 0)
        Me.eDPB.Name = "eDPB"
        Me.eDPB.Size = New System.Drawing.Size(668, 593)
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eDPB.TabIndex = 0
        Me.eDPB.TabStop = False
        '
        'Tab1T
        '
        Me.Tab1T.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.Tab1T.Controls.Add(Me.eDPlateFlyPanel)
        Me.Tab1T.Controls.Add(Me.eDAddPECFlyPanel)
        Me.Tab1T.Controls.Add(Me.eDPECNBurialFlyPanel)
        Me.Tab1T.Controls.Add(Me.eDPipeFlyPanel)
        Me.Tab1T.Controls.Add(Me.eDRodFlyPanel)
        Me.Tab1T.Flags = 65534
        Me.Tab1T.LastVisibleSet = True
        Me.Tab1T.MinimumSize = New System.Drawing.Size(50, 50)
        Me.Tab1T.Name = "Tab1T"
        Me.Tab1T.Size = New System.Drawing.Size(689, 639)
        Me.Tab1T.Text = "1"
        Me.Tab1T.ToolTipTitle = "Page ToolTip"
        Me.Tab1T.UniqueName = "0BFBC9CE4A464240699D8B0DB8D3DD9E"
        Me.Tab1T.Visible = False
        '
        'eDPlateFlyPanel
        '
        Me.eDPlateFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDPlateFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDPlateFlyPanel.IsSplitterFixed = True
        Me.eDPlateFlyPanel.Location = New System.Drawing.Point(20, 10)
        Me.eDPlateFlyPanel.Name = "eDPlateFlyPanel"
        Me.eDPlateFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDPlateFlyPanel.Panel1
        '
        Me.eDPlateFlyPanel.Panel1.Controls.Add(Me.eDPlateFlyClose)
        Me.eDPlateFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDPlateFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPlateFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDPlateFlyPanel.Panel2
        '
        Me.eDPlateFlyPanel.Panel2.Controls.Add(Me.PlateEarthingStationFlyG)
        Me.eDPlateFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPlateFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDPlateFlyPanel.Size = New System.Drawing.Size(250, 220)
        Me.eDPlateFlyPanel.SplitterDistance = 25
        Me.eDPlateFlyPanel.SplitterWidth = 0
        Me.eDPlateFlyPanel.TabIndex = 634
        '
        'eDPlateFlyClose
        '
        Me.eDPlateFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.eDPlateFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDPlateFlyClose.Location = New System.Drawing.Point(225, 0)
        Me.eDPlateFlyClose.Name = "eDPlateFlyClose"
        Me.eDPlateFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDPlateFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDPlateFlyClose.TabIndex = 9
        Me.eDPlateFlyClose.Values.Image = CType(resources.GetObject("eDPlateFlyClose.Values.Image"), System.Drawing.Image)
        Me.eDPlateFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDPlateFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDPlateFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDPlateFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDPlateFlyClose.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDPlateFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDPlateFlyClose.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDPlateFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDPlateFlyClose.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDPlateFlyClose.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'PlateEarthingStationFlyG
        '
        Me.PlateEarthingStationFlyG.AllowButtonSpecToolTips = True
        Me.PlateEarthingStationFlyG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.PlateCB, Me.PlateSB})
        Me.PlateEarthingStationFlyG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlateEarthingStationFlyG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolStrip
        Me.PlateEarthingStationFlyG.HeaderVisibleSecondary = False
        Me.PlateEarthingStationFlyG.Location = New System.Drawing.Point(0, 0)
        Me.PlateEarthingStationFlyG.Name = "PlateEarthingStationFlyG"
        '
        'PlateEarthingStationFlyG.Panel
        '
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel22)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.PlateStationQtyHDATT)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel23)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.PlateResiTT)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel24)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.PlateHDATT)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.PlateStationQtyResiTT)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.PlateEarthingStationFlyG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.PlateEarthingStationFlyG.Size = New System.Drawing.Size(250, 195)
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PlateEarthingStationFlyG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateEarthingStationFlyG.TabIndex = 636
        Me.PlateEarthingStationFlyG.Tag = ""
        Me.PlateEarthingStationFlyG.ValuesPrimary.Heading = "Plate Type"
        Me.PlateEarthingStationFlyG.ValuesPrimary.Image = Nothing
        Me.PlateEarthingStationFlyG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PlateCB
        '
        Me.PlateCB.Image = CType(resources.GetObject("PlateCB.Image"), System.Drawing.Image)
        Me.PlateCB.ToolTipBody = "Select PLATE Type Earthing Station Quantity Required"
        Me.PlateCB.ToolTipImage = CType(resources.GetObject("PlateCB.ToolTipImage"), System.Drawing.Image)
        Me.PlateCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PlateCB.ToolTipTitle = "dradaRio"
        Me.PlateCB.UniqueName = "8EAB27205FE34A9356AAB9D5BD759EA4"
        '
        'PlateSB
        '
        Me.PlateSB.Image = CType(resources.GetObject("PlateSB.Image"), System.Drawing.Image)
        Me.PlateSB.ToolTipBody = "Select PLATE Type Earthing Station Quantity Required For Earthing Network"
        Me.PlateSB.ToolTipImage = CType(resources.GetObject("PlateSB.ToolTipImage"), System.Drawing.Image)
        Me.PlateSB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PlateSB.ToolTipTitle = "dradaRio"
        Me.PlateSB.UniqueName = "759E34675D3E400E60ACEBD12B450499"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel22.Location = New System.Drawing.Point(210, 50)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 657
        Me.KryptonLabel22.Values.Text = "Ω"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel23.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(103, 33)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 656
        Me.KryptonLabel23.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve HDA"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel24.Location = New System.Drawing.Point(10, 50)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(112, 33)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 654
        Me.KryptonLabel24.Values.Text = "Resistance By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(103, 33)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 651
        Me.KryptonLabel25.Values.Text = "Station Qty Reqd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To Achieve Resi"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel26.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 652
        Me.KryptonLabel26.Values.Text = "Mtr²"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(113, 33)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 650
        Me.KryptonLabel27.Values.Text = "Dissipation By One " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Earthing Station"
        '
        'eDAddPECFlyPanel
        '
        Me.eDAddPECFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDAddPECFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDAddPECFlyPanel.IsSplitterFixed = True
        Me.eDAddPECFlyPanel.Location = New System.Drawing.Point(280, 360)
        Me.eDAddPECFlyPanel.Name = "eDAddPECFlyPanel"
        Me.eDAddPECFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDAddPECFlyPanel.Panel1
        '
        Me.eDAddPECFlyPanel.Panel1.Controls.Add(Me.eDAddPECFlyClose)
        Me.eDAddPECFlyPanel.Panel1.Controls.Add(Me.KryptonLabel3)
        Me.eDAddPECFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDAddPECFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDAddPECFlyPanel.Panel2
        '
        Me.eDAddPECFlyPanel.Panel2.Controls.Add(Me.ADDPECG)
        Me.eDAddPECFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDAddPECFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDAddPECFlyPanel.Size = New System.Drawing.Size(230, 240)
        Me.eDAddPECFlyPanel.SplitterDistance = 25
        Me.eDAddPECFlyPanel.SplitterWidth = 0
        Me.eDAddPECFlyPanel.TabIndex = 635
        '
        'eDAddPECFlyClose
        '
        Me.eDAddPECFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.eDAddPECFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDAddPECFlyClose.Location = New System.Drawing.Point(205, 0)
        Me.eDAddPECFlyClose.Name = "eDAddPECFlyClose"
        Me.eDAddPECFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDAddPECFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDAddPECFlyClose.TabIndex = 9
        Me.eDAddPECFlyClose.Values.Image = CType(resources.GetObject("eDAddPECFlyClose.Values.Image"), System.Drawing.Image)
        Me.eDAddPECFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDAddPECFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDAddPECFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDAddPECFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDAddPECFlyClose.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDAddPECFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDAddPECFlyClose.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDAddPECFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDAddPECFlyClose.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDAddPECFlyClose.Values.Text = ""
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Image = CType(resources.GetObject("KryptonLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel3.Values.Text = "dradaRio"
        '
        'ADDPECG
        '
        Me.ADDPECG.AllowButtonSpecToolTips = True
        Me.ADDPECG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.PECBGAddB, Me.PECBGInsertB, Me.PECBGChangeB})
        Me.ADDPECG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADDPECG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolStrip
        Me.ADDPECG.HeaderVisibleSecondary = False
        Me.ADDPECG.Location = New System.Drawing.Point(0, 0)
        Me.ADDPECG.Name = "ADDPECG"
        '
        'ADDPECG.Panel
        '
        Me.ADDPECG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.ADDPECG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.ADDPECG.Panel.Controls.Add(Me.Label38)
        Me.ADDPECG.Panel.Controls.Add(Me.Label40)
        Me.ADDPECG.Panel.Controls.Add(Me.Label43)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGBurriedLengthT)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGMaterialShapeT)
        Me.ADDPECG.Panel.Controls.Add(Me.Label85)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGMaterialT)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGSizeT)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGNoOfConductorT)
        Me.ADDPECG.Panel.Controls.Add(Me.PECBGDepthOfBurialT)
        Me.ADDPECG.Panel.Controls.Add(Me.Label41)
        Me.ADDPECG.Panel.Controls.Add(Me.Label42)
        Me.ADDPECG.Panel.Controls.Add(Me.Label86)
        Me.ADDPECG.Panel.Controls.Add(Me.Label39)
        Me.ADDPECG.Size = New System.Drawing.Size(230, 215)
        Me.ADDPECG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ADDPECG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ADDPECG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ADDPECG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDPECG.TabIndex = 636
        Me.ADDPECG.Tag = ""
        Me.ADDPECG.ValuesPrimary.Heading = "PEC (Burial In Ground)"
        Me.ADDPECG.ValuesPrimary.Image = Nothing
        Me.ADDPECG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PECBGAddB
        '
        Me.PECBGAddB.Image = CType(resources.GetObject("PECBGAddB.Image"), System.Drawing.Image)
        Me.PECBGAddB.ToolTipBody = "Add PEC (Ground Burial) To Network"
        Me.PECBGAddB.ToolTipImage = CType(resources.GetObject("PECBGAddB.ToolTipImage"), System.Drawing.Image)
        Me.PECBGAddB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PECBGAddB.ToolTipTitle = "dradaRio"
        Me.PECBGAddB.UniqueName = "93186D34398E4A55FAB6CA31F5C42FA1"
        '
        'PECBGInsertB
        '
        Me.PECBGInsertB.Image = CType(resources.GetObject("PECBGInsertB.Image"), System.Drawing.Image)
        Me.PECBGInsertB.ToolTipBody = "Insert PEC (Ground Burial) To Network"
        Me.PECBGInsertB.ToolTipImage = CType(resources.GetObject("PECBGInsertB.ToolTipImage"), System.Drawing.Image)
        Me.PECBGInsertB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PECBGInsertB.ToolTipTitle = "dradaRio"
        Me.PECBGInsertB.UniqueName = "04C1591A57A54C6610A23D31BF960C9B"
        '
        'PECBGChangeB
        '
        Me.PECBGChangeB.Image = CType(resources.GetObject("PECBGChangeB.Image"), System.Drawing.Image)
        Me.PECBGChangeB.ToolTipBody = "Change PEC (Ground Burial) To Network"
        Me.PECBGChangeB.ToolTipImage = CType(resources.GetObject("PECBGChangeB.ToolTipImage"), System.Drawing.Image)
        Me.PECBGChangeB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.PECBGChangeB.ToolTipTitle = "dradaRio"
        Me.PECBGChangeB.UniqueName = "7F1C6E8D975B4BD63AAE15CF57A41EC7"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel14.Location = New System.Drawing.Point(189, 163)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 464
        Me.KryptonLabel14.Values.Text = "Mtr."
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(190, 130)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 463
        Me.KryptonLabel13.Values.Text = "mm"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(10, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 447
        Me.Label38.Values.Text = "Material Shape"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(10, 100)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 451
        Me.Label40.Values.Text = "Size"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(10, 130)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(92, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 457
        Me.Label43.Values.Text = "Depth of Burial"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(190, 100)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(31, 18)
        Me.Label85.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label85.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.TabIndex = 446
        Me.Label85.Values.Text = "mm"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(10, 160)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 453
        Me.Label41.Values.Text = "Buried Length"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(10, 70)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 455
        Me.Label42.Values.Text = "No of Conductor"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(190, 40)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(32, 18)
        Me.Label86.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.TabIndex = 462
        Me.Label86.Values.Text = "Mtr."
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(10, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 449
        Me.Label39.Values.Text = "Material"
        '
        'eDPECNBurialFlyPanel
        '
        Me.eDPECNBurialFlyPanel.Controls.Add(Me.PECNBDataGrid)
        Me.eDPECNBurialFlyPanel.Controls.Add(Me.ResistanceInputG)
        Me.eDPECNBurialFlyPanel.Location = New System.Drawing.Point(280, 10)
        Me.eDPECNBurialFlyPanel.Name = "eDPECNBurialFlyPanel"
        Me.eDPECNBurialFlyPanel.Size = New System.Drawing.Size(690, 340)
        Me.eDPECNBurialFlyPanel.TabIndex = 633
        '
        'ResistanceInputG
        '
        Me.ResistanceInputG.AllowButtonSpecToolTips = True
        Me.ResistanceInputG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddPECNB, Me.InsertPECNB, Me.ChangePECNB, Me.DeletePECNB, Me.CalculatePECNB})
        Me.ResistanceInputG.Dock = System.Windows.Forms.DockStyle.Top
        Me.ResistanceInputG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolStrip
        Me.ResistanceInputG.HeaderVisibleSecondary = False
        Me.ResistanceInputG.Location = New System.Drawing.Point(0, 0)
        Me.ResistanceInputG.Name = "ResistanceInputG"
        '
        'ResistanceInputG.Panel
        '
        Me.ResistanceInputG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label37)
        Me.ResistanceInputG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBInstallationT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBResistanceT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBOverAllResistanceTT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label36)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label30)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBNoOfConductorT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label74)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label25)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label73)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBSizeT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBMaterialT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label31)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBShapeT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label32)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBConductorLengthT)
        Me.ResistanceInputG.Panel.Controls.Add(Me.PECNBResiAt20T)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label33)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label35)
        Me.ResistanceInputG.Panel.Controls.Add(Me.Label34)
        Me.ResistanceInputG.Size = New System.Drawing.Size(690, 130)
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResistanceInputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistanceInputG.TabIndex = 571
        Me.ResistanceInputG.Tag = ""
        Me.ResistanceInputG.ValuesPrimary.Heading = "PEC Conductor Network (Non-Burial)"
        Me.ResistanceInputG.ValuesPrimary.Image = Nothing
        Me.ResistanceInputG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddPECNB
        '
        Me.AddPECNB.Image = CType(resources.GetObject("AddPECNB.Image"), System.Drawing.Image)
        Me.AddPECNB.Text = "Add"
        Me.AddPECNB.ToolTipBody = "Add PEC (Non-Burial) To Network"
        Me.AddPECNB.ToolTipImage = CType(resources.GetObject("AddPECNB.ToolTipImage"), System.Drawing.Image)
        Me.AddPECNB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.AddPECNB.ToolTipTitle = "dradaRio"
        Me.AddPECNB.UniqueName = "307433495E9C4A0918AB836CBD3BC6F9"
        '
        'InsertPECNB
        '
        Me.InsertPECNB.Image = CType(resources.GetObject("InsertPECNB.Image"), System.Drawing.Image)
        Me.InsertPECNB.Text = "Insert"
        Me.InsertPECNB.ToolTipBody = "Insert PEC (Non-Burial) To Network"
        Me.InsertPECNB.ToolTipImage = CType(resources.GetObject("InsertPECNB.ToolTipImage"), System.Drawing.Image)
        Me.InsertPECNB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.InsertPECNB.ToolTipTitle = "dradaRio"
        Me.InsertPECNB.UniqueName = "E7F09E7602A44DEF66B8EC800234B685"
        '
        'ChangePECNB
        '
        Me.ChangePECNB.Image = CType(resources.GetObject("ChangePECNB.Image"), System.Drawing.Image)
        Me.ChangePECNB.Text = "Change"
        Me.ChangePECNB.ToolTipBody = "Change PEC (Non-Burial) To Network"
        Me.ChangePECNB.ToolTipImage = CType(resources.GetObject("ChangePECNB.ToolTipImage"), System.Drawing.Image)
        Me.ChangePECNB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.ChangePECNB.ToolTipTitle = "dradaRio"
        Me.ChangePECNB.UniqueName = "CDA947B5CE5E4B3232BC32CB14730733"
        '
        'DeletePECNB
        '
        Me.DeletePECNB.Image = CType(resources.GetObject("DeletePECNB.Image"), System.Drawing.Image)
        Me.DeletePECNB.Text = "Delete"
        Me.DeletePECNB.ToolTipBody = "Delete PEC (Non-Burial) From Network"
        Me.DeletePECNB.ToolTipImage = CType(resources.GetObject("DeletePECNB.ToolTipImage"), System.Drawing.Image)
        Me.DeletePECNB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.DeletePECNB.ToolTipTitle = "dradaRio"
        Me.DeletePECNB.UniqueName = "C48869EC20664501BF9207CC296A0CBF"
        '
        'CalculatePECNB
        '
        Me.CalculatePECNB.Image = CType(resources.GetObject("CalculatePECNB.Image"), System.Drawing.Image)
        Me.CalculatePECNB.Text = "Calculate"
        Me.CalculatePECNB.ToolTipBody = "Calculation For PEC (Non-Burial) Network"
        Me.CalculatePECNB.ToolTipImage = CType(resources.GetObject("CalculatePECNB.ToolTipImage"), System.Drawing.Image)
        Me.CalculatePECNB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.CalculatePECNB.ToolTipTitle = "dradaRio"
        Me.CalculatePECNB.UniqueName = "04CCFEF7D9174F7B2099064991EF187D"
    End Sub

End Class
