Imports Crainiate.Diagramming
Imports dradaRio.eDGlobal
Imports dradaRio.eDMetroToolTip
Imports dradaRio.eDSuperToolTip
Imports dradaRio.eDConditionCheck
Imports System.Data.Common
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarSizingCalculationCBIPF))
        Me.Label30.Size = New System.Drawing.Size(37, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 412
        Me.Label30.Values.Text = "mm²"
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(300, 160)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 411
        Me.Label29.Values.Text = "mm"
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(300, 130)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 309
        Me.Label28.Values.Text = "mm"
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(10, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 410
        Me.Label27.Values.Text = "Max No Of Busbar Allowed / Phase"
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 408
        Me.Label13.Values.Text = "Busbar Area / Phase"
        Me.BBAreaT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBAreaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBAreaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBAreaT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBAreaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBAreaT.DisplayFormat = "###0.##"
        Me.BBAreaT.Enabled = False
        Me.BBAreaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBAreaT.ForeColor = System.Drawing.Color.Blue
        Me.BBAreaT.Increment = 1
        Me.BBAreaT.Location = New System.Drawing.Point(220, 190)
        Me.BBAreaT.MaxValue = 5000
        Me.BBAreaT.MinValue = 25
        Me.BBAreaT.Name = "BBAreaT"
        Me.BBAreaT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BBAreaT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Area / Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("BBAreaT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BBAreaT.TabIndex = 22
        Me.BBAreaT.Value = 25.0R
        Me.BBAreaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBAreaT.WatermarkText = "Busbar Area / Phase"
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 406
        Me.Label12.Values.Text = "Busbar Thickness / Phase"
        Me.BBThicknessT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBThicknessT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBThicknessT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBThicknessT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBThicknessT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBThicknessT.DisplayFormat = "##0.##"
        Me.BBThicknessT.Enabled = False
        Me.BBThicknessT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBThicknessT.ForeColor = System.Drawing.Color.Blue
        Me.BBThicknessT.Increment = 1
        Me.BBThicknessT.Location = New System.Drawing.Point(220, 160)
        Me.BBThicknessT.MaxValue = 100
        Me.BBThicknessT.MinValue = 5
        Me.BBThicknessT.Name = "BBThicknessT"
        Me.BBThicknessT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BBThicknessT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Thickness / Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("BBThicknessT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BBThicknessT.TabIndex = 21
        Me.BBThicknessT.Value = 5.0R
        Me.BBThicknessT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBThicknessT.WatermarkText = "Busbar Thickness / Phase"
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 404
        Me.Label10.Values.Text = "Busbar Width / Phase"
        Me.BBWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBWidthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBWidthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBWidthT.DisplayFormat = "##0.##"
        Me.BBWidthT.Enabled = False
        Me.BBWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBWidthT.ForeColor = System.Drawing.Color.Blue
        Me.BBWidthT.Increment = 1
        Me.BBWidthT.Location = New System.Drawing.Point(220, 130)
        Me.BBWidthT.MaxValue = 400
        Me.BBWidthT.MinValue = 5
        Me.BBWidthT.Name = "BBWidthT"
        Me.BBWidthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BBWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Width / Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("BBWidthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BBWidthT.TabIndex = 20
        Me.BBWidthT.Value = 5.0R
        Me.BBWidthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBWidthT.WatermarkText = "Busbar Width / Phase"
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.KryptonHeaderGroup1)
        Me.ResultsTabT.Controls.Add(Me.ResultG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(669, 380)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlToolTip
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(360, 10)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.eDImageView)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label40)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.PanelFormTT)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(300, 360)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 588
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "IEC 61439-2, CEI 61439-2 : 2009-01"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.eDImageView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eDImageView.Image = CType(resources.GetObject("eDImageView.Image"), System.Drawing.Image)
        Me.eDImageView.InitialImage = CType(resources.GetObject("eDImageView.InitialImage"), System.Drawing.Image)
        Me.eDImageView.Location = New System.Drawing.Point(10, 40)
        Me.eDImageView.Name = "eDImageView"
        Me.eDImageView.Size = New System.Drawing.Size(280, 290)
        Me.eDImageView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eDImageView.TabIndex = 426
        Me.eDImageView.TabStop = False
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(10, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 425
        Me.Label40.Values.Text = "Panel Form"
        Me.ResultG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlToolTip
        Me.ResultG.HeaderVisibleSecondary = False
        Me.ResultG.Location = New System.Drawing.Point(10, 10)
        Me.ResultG.Name = "ResultG"
        Me.ResultG.Panel.Controls.Add(Me.ResultTT)
        Me.ResultG.Panel.Controls.Add(Me.MaterialTT)
        Me.ResultG.Panel.Controls.Add(Me.BusbarSizeTT)
        Me.ResultG.Panel.Controls.Add(Me.NoofBBTT)
        Me.ResultG.Panel.Controls.Add(Me.BusbarChamberAreaTT)
        Me.ResultG.Panel.Controls.Add(Me.Label41)
        Me.ResultG.Panel.Controls.Add(Me.Label42)
        Me.ResultG.Panel.Controls.Add(Me.Label43)
        Me.ResultG.Panel.Controls.Add(Me.Label39)
        Me.ResultG.Panel.Controls.Add(Me.Label38)
        Me.ResultG.Panel.Controls.Add(Me.Label37)
        Me.ResultG.Panel.Controls.Add(Me.Label36)
        Me.ResultG.Panel.Controls.Add(Me.Label34)
        Me.ResultG.Panel.Controls.Add(Me.Label26)
        Me.ResultG.Panel.Controls.Add(Me.BBCurrentRatingDesignTT)
        Me.ResultG.Panel.Controls.Add(Me.Label19)
        Me.ResultG.Panel.Controls.Add(Me.Label16)
        Me.ResultG.Panel.Controls.Add(Me.BBCurrentRatingActualTT)
        Me.ResultG.Panel.Controls.Add(Me.Label20)
        Me.ResultG.Panel.Controls.Add(Me.K1TT)
        Me.ResultG.Panel.Controls.Add(Me.CurrentDensityTT)
        Me.ResultG.Panel.Controls.Add(Me.Label15)
        Me.ResultG.Panel.Controls.Add(Me.Label18)
        Me.ResultG.Panel.Controls.Add(Me.K2TT)
        Me.ResultG.Panel.Controls.Add(Me.K3TT)
        Me.ResultG.Panel.Controls.Add(Me.Label14)
        Me.ResultG.Size = New System.Drawing.Size(340, 360)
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
        Me.ResultG.TabIndex = 587
        Me.ResultG.Tag = ""
        Me.ResultG.ValuesPrimary.Heading = "Outputs"
        Me.ResultG.ValuesPrimary.Image = Nothing
        Me.ResultG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.ResultTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ResultTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResultTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResultTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResultTT.DisplayFormat = "#######0.##"
        Me.ResultTT.Enabled = False
        Me.ResultTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultTT.Increment = 1
        Me.ResultTT.Location = New System.Drawing.Point(80, 310)
        Me.ResultTT.Name = "ResultTT"
        Me.ResultTT.Size = New System.Drawing.Size(250, 22)
        Me.ResultTT.TabIndex = 495
        Me.ResultTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ResultTT.WatermarkText = "Suggestion"
        Me.MaterialTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaterialTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaterialTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaterialTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaterialTT.DisplayFormat = "#######0.##"
        Me.MaterialTT.Enabled = False
        Me.MaterialTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialTT.Increment = 1
        Me.MaterialTT.Location = New System.Drawing.Point(200, 280)
        Me.MaterialTT.Name = "MaterialTT"
        Me.MaterialTT.Size = New System.Drawing.Size(80, 22)
        Me.MaterialTT.TabIndex = 494
        Me.MaterialTT.WatermarkColor = System.Drawing.Color.Blue
        Me.MaterialTT.WatermarkText = "Busbar Material"
        Me.BusbarSizeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusbarSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarSizeTT.DisplayFormat = "#######0.##"
        Me.BusbarSizeTT.Enabled = False
        Me.BusbarSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSizeTT.Increment = 1
        Me.BusbarSizeTT.Location = New System.Drawing.Point(200, 250)
        Me.BusbarSizeTT.Name = "BusbarSizeTT"
        Me.BusbarSizeTT.Size = New System.Drawing.Size(80, 22)
        Me.BusbarSizeTT.TabIndex = 493
        Me.BusbarSizeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.BusbarSizeTT.WatermarkText = "Busbar Size"
        Me.NoofBBTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoofBBTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofBBTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofBBTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoofBBTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofBBTT.DisplayFormat = "#######0.##"
        Me.NoofBBTT.Enabled = False
        Me.NoofBBTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofBBTT.Increment = 1
        Me.NoofBBTT.Location = New System.Drawing.Point(200, 220)
        Me.NoofBBTT.Name = "NoofBBTT"
        Me.NoofBBTT.Size = New System.Drawing.Size(80, 22)
        Me.NoofBBTT.TabIndex = 492
        Me.NoofBBTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofBBTT.WatermarkText = "Busbar Quantity / Phase"
        Me.BusbarChamberAreaTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusbarChamberAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarChamberAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarChamberAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarChamberAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarChamberAreaTT.DisplayFormat = "#######0.##"
        Me.BusbarChamberAreaTT.Enabled = False
        Me.BusbarChamberAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarChamberAreaTT.Increment = 1
        Me.BusbarChamberAreaTT.Location = New System.Drawing.Point(200, 10)
        Me.BusbarChamberAreaTT.Name = "BusbarChamberAreaTT"
        Me.BusbarChamberAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.BusbarChamberAreaTT.TabIndex = 491
        Me.BusbarChamberAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarChamberAreaTT.WatermarkText = "Busbar Chamber Area"
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(10, 220)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(143, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 434
        Me.Label41.Values.Text = "Busbar Quantity / Phase"
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(10, 250)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 433
        Me.Label42.Values.Text = "Busbar Size"
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(10, 280)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 429
        Me.Label43.Values.Text = "Busbar Material"
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(280, 190)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 423
        Me.Label39.Values.Text = "Amp"
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(280, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 422
        Me.Label38.Values.Text = "Amp"
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(280, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 421
        Me.Label37.Values.Text = "mm²"
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(280, 130)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 419
        Me.Label36.Values.Text = "A/mm²"
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(10, 310)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 418
        Me.Label34.Values.Text = "Suggestion"
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(10, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(180, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 416
        Me.Label26.Values.Text = "Busbar Current Rating - Design"
        Me.BBCurrentRatingDesignTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBCurrentRatingDesignTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBCurrentRatingDesignTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBCurrentRatingDesignTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBCurrentRatingDesignTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBCurrentRatingDesignTT.DisplayFormat = "#######0.##"
        Me.BBCurrentRatingDesignTT.Enabled = False
        Me.BBCurrentRatingDesignTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBCurrentRatingDesignTT.ForeColor = System.Drawing.Color.Blue
        Me.BBCurrentRatingDesignTT.Increment = 1
        Me.BBCurrentRatingDesignTT.Location = New System.Drawing.Point(200, 160)
        Me.BBCurrentRatingDesignTT.Name = "BBCurrentRatingDesignTT"
        Me.BBCurrentRatingDesignTT.Size = New System.Drawing.Size(80, 22)
        Me.BBCurrentRatingDesignTT.TabIndex = 415
        Me.BBCurrentRatingDesignTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBCurrentRatingDesignTT.WatermarkText = "Busbar Current Rating - Design"
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 190)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(177, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 414
        Me.Label19.Values.Text = "Busbar Current Rating - Actual"
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 404
        Me.Label16.Values.Text = "Busbar Chamber Area"
        Me.BBCurrentRatingActualTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBCurrentRatingActualTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBCurrentRatingActualTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBCurrentRatingActualTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBCurrentRatingActualTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBCurrentRatingActualTT.DisplayFormat = "#######0.##"
        Me.BBCurrentRatingActualTT.Enabled = False
        Me.BBCurrentRatingActualTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBCurrentRatingActualTT.ForeColor = System.Drawing.Color.Blue
        Me.BBCurrentRatingActualTT.Increment = 1
        Me.BBCurrentRatingActualTT.Location = New System.Drawing.Point(200, 190)
        Me.BBCurrentRatingActualTT.Name = "BBCurrentRatingActualTT"
        Me.BBCurrentRatingActualTT.Size = New System.Drawing.Size(80, 22)
        Me.BBCurrentRatingActualTT.TabIndex = 413
        Me.BBCurrentRatingActualTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBCurrentRatingActualTT.WatermarkText = "Busbar Current Rating - Actual"
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(137, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 412
        Me.Label20.Values.Text = "Busbar Current Density"
        Me.K1TT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K1TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.K1TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.K1TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.K1TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.K1TT.DisplayFormat = "#######0.##"
        Me.K1TT.Enabled = False
        Me.K1TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1TT.ForeColor = System.Drawing.Color.Blue
        Me.K1TT.Increment = 1
        Me.K1TT.Location = New System.Drawing.Point(200, 40)
        Me.K1TT.Name = "K1TT"
        Me.K1TT.Size = New System.Drawing.Size(80, 22)
        Me.K1TT.TabIndex = 405
        Me.K1TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.K1TT.WatermarkText = "K1 (Ambient DF)"
        Me.CurrentDensityTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.DisplayFormat = "#######0.##"
        Me.CurrentDensityTT.Enabled = False
        Me.CurrentDensityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.Increment = 1
        Me.CurrentDensityTT.Location = New System.Drawing.Point(200, 130)
        Me.CurrentDensityTT.Name = "CurrentDensityTT"
        Me.CurrentDensityTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentDensityTT.TabIndex = 411
        Me.CurrentDensityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentDensityTT.WatermarkText = "Busbar Current Density"
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(10, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 406
        Me.Label15.Values.Text = "K1 (Ambient DF)"
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 410
        Me.Label18.Values.Text = "K3 (Material Constant)"
        Me.K2TT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K2TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.K2TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.K2TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.K2TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.K2TT.DisplayFormat = "#######0.##"
        Me.K2TT.Enabled = False
        Me.K2TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2TT.ForeColor = System.Drawing.Color.Blue
        Me.K2TT.Increment = 1
        Me.K2TT.Location = New System.Drawing.Point(200, 70)
        Me.K2TT.Name = "K2TT"
        Me.K2TT.Size = New System.Drawing.Size(80, 22)
        Me.K2TT.TabIndex = 407
        Me.K2TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.K2TT.WatermarkText = "K2 (Encloser DF)"
        Me.K3TT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K3TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.K3TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.K3TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.K3TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.K3TT.DisplayFormat = "#######0.##"
        Me.K3TT.Enabled = False
        Me.K3TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3TT.ForeColor = System.Drawing.Color.Blue
        Me.K3TT.Increment = 1
        Me.K3TT.Location = New System.Drawing.Point(200, 100)
        Me.K3TT.Name = "K3TT"
        Me.K3TT.Size = New System.Drawing.Size(80, 22)
        Me.K3TT.TabIndex = 409
        Me.K3TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.K3TT.WatermarkText = "K3 (Material Constant)"
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 408
        Me.Label14.Values.Text = "K2 (Enclosure DF)"
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(669, 380)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
    End Sub

#End Region

End Class
