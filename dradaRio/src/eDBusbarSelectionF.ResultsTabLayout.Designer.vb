Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
    Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel6.TabIndex = 358
    Me.KryptonLabel6.Values.Text = "Busbar Final" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperature"
    Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
    Me.KryptonLabel7.Location = New System.Drawing.Point(480, 10)
    Me.KryptonLabel7.Name = "KryptonLabel7"
    Me.KryptonLabel7.Size = New System.Drawing.Size(24, 18)
    Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel7.TabIndex = 359
    Me.KryptonLabel7.Values.Text = "°C"
    Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
    Me.KryptonLabel3.Location = New System.Drawing.Point(550, 10)
    Me.KryptonLabel3.Name = "KryptonLabel3"
    Me.KryptonLabel3.Size = New System.Drawing.Size(57, 33)
    Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel3.TabIndex = 355
    Me.KryptonLabel3.Values.Text = "Derating " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
    Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.ForeColor = System.Drawing.Color.Maroon
    Me.Label27.Location = New System.Drawing.Point(10, 10)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(81, 33)
    Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.TabIndex = 227
    Me.Label27.Values.Text = "Ambient" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperature"
    Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label35.ForeColor = System.Drawing.Color.Black
    Me.Label35.Location = New System.Drawing.Point(210, 10)
    Me.Label35.Name = "Label35"
    Me.Label35.Size = New System.Drawing.Size(24, 18)
    Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label35.TabIndex = 230
    Me.Label35.Values.Text = "°C"
    'ResultsTabT
    Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
    Me.ResultsTabT.Controls.Add(Me.eDResultingParametersHG)
    Me.ResultsTabT.Controls.Add(Me.CalculatedPanel)
    Me.ResultsTabT.Controls.Add(Me.ResultantParametersG)
    Me.ResultsTabT.Controls.Add(Me.SelectBusbarGP)
    Me.ResultsTabT.Enabled = False
    Me.ResultsTabT.Flags = 65534
    Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
    Me.ResultsTabT.LastVisibleSet = True
    Me.ResultsTabT.MinimumSize = New System.Drawing.Size(58, 54)
    Me.ResultsTabT.Name = "ResultsTabT"
    Me.ResultsTabT.Size = New System.Drawing.Size(749, 450)
    Me.ResultsTabT.Text = ""
    Me.ResultsTabT.TextDescription = ""
    Me.ResultsTabT.TextTitle = ""
    Me.ResultsTabT.ToolTipBody = "View Output Parameters"
    Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
    Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
    Me.ResultsTabT.ToolTipTitle = "dradaRio"
    Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
    'eDResultingParametersHG
    Me.eDResultingParametersHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
    Me.eDResultingParametersHG.HeaderVisibleSecondary = False
    Me.eDResultingParametersHG.Location = New System.Drawing.Point(10, 420)
    Me.eDResultingParametersHG.Name = "eDResultingParametersHG"
    Me.eDResultingParametersHG.Size = New System.Drawing.Size(730, 24)
    Me.eDResultingParametersHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.Rounding = 0
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.Width = 1
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
    Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.eDResultingParametersHG.TabIndex = 628
    Me.eDResultingParametersHG.Tag = ""
    Me.eDResultingParametersHG.ValuesPrimary.Heading = "Selected Busbar Parameters"
    Me.eDResultingParametersHG.ValuesPrimary.Image = CType(resources.GetObject("eDResultingParametersHG.ValuesPrimary.Image"), System.Drawing.Image)
    Me.eDResultingParametersHG.ValuesSecondary.Heading = "Room Air Change Requirement"
    'CalculatedPanel
    Me.CalculatedPanel.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
    Me.CalculatedPanel.HeaderVisibleSecondary = False
    Me.CalculatedPanel.Location = New System.Drawing.Point(12, 11)
    Me.CalculatedPanel.Name = "CalculatedPanel"
    'CalculatedPanel.Panel
    Me.CalculatedPanel.Panel.Controls.Add(Me.OverallDeratedCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.KryptonLabel16)
    Me.CalculatedPanel.Panel.Controls.Add(Me.KryptonLabel17)
    Me.CalculatedPanel.Panel.Controls.Add(Me.ActualSCCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.TempDeratedCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.Label31)
    Me.CalculatedPanel.Panel.Controls.Add(Me.FullLoadCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.StartingCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.LabelX1)
    Me.CalculatedPanel.Panel.Controls.Add(Me.LabelX34)
    Me.CalculatedPanel.Panel.Controls.Add(Me.LabelX2)
    Me.CalculatedPanel.Panel.Controls.Add(Me.HarmonicDeratedCurrentTT)
    Me.CalculatedPanel.Panel.Controls.Add(Me.Label28)
    Me.CalculatedPanel.Panel.Controls.Add(Me.LabelX4)
    Me.CalculatedPanel.Panel.Controls.Add(Me.Label29)
    Me.CalculatedPanel.Panel.Controls.Add(Me.Label13)
    Me.CalculatedPanel.Panel.Controls.Add(Me.LabelX3)
    Me.CalculatedPanel.Panel.Controls.Add(Me.Label21)
    Me.CalculatedPanel.Size = New System.Drawing.Size(728, 97)
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Border.Rounding = 0
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Border.Width = 1
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
    Me.CalculatedPanel.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CalculatedPanel.TabIndex = 536
    Me.CalculatedPanel.Tag = ""
    Me.CalculatedPanel.ValuesPrimary.Heading = "Calculated Parameters"
    Me.CalculatedPanel.ValuesPrimary.Image = Nothing
    Me.CalculatedPanel.ValuesSecondary.Heading = "Room Air Change Requirement"
    'OverallDeratedCurrentTT
    Me.OverallDeratedCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.OverallDeratedCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.OverallDeratedCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.OverallDeratedCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.OverallDeratedCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.OverallDeratedCurrentTT.DisplayFormat = "#######0.##"
    Me.OverallDeratedCurrentTT.Enabled = False
    Me.OverallDeratedCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OverallDeratedCurrentTT.Increment = 1.0R
    Me.OverallDeratedCurrentTT.Location = New System.Drawing.Point(620, 40)
    Me.OverallDeratedCurrentTT.MinValue = -1.7976R
    Me.OverallDeratedCurrentTT.Name = "OverallDeratedCurrentTT"
    Me.OverallDeratedCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.OverallDeratedCurrentTT.TabIndex = 415
    Me.OverallDeratedCurrentTT.WatermarkColor = System.Drawing.Color.Blue
    Me.OverallDeratedCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.0!)
    Me.OverallDeratedCurrentTT.WatermarkText = "Overall Derated Current"
    'KryptonLabel16
    Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
    Me.KryptonLabel16.Location = New System.Drawing.Point(480, 40)
    Me.KryptonLabel16.Name = "KryptonLabel16"
    Me.KryptonLabel16.Size = New System.Drawing.Size(96, 33)
    Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel16.TabIndex = 414
    Me.KryptonLabel16.Values.Text = "Overall Derated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
    'KryptonLabel17
    Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel17.ForeColor = System.Drawing.Color.Black
    Me.KryptonLabel17.Location = New System.Drawing.Point(696, 40)
    Me.KryptonLabel17.Name = "KryptonLabel17"
    Me.KryptonLabel17.Size = New System.Drawing.Size(35, 18)
    Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.KryptonLabel17.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KryptonLabel17.TabIndex = 416
    Me.KryptonLabel17.Values.Text = "Amp"
    'ActualSCCurrentTT
    Me.ActualSCCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.ActualSCCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.ActualSCCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.ActualSCCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.ActualSCCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.ActualSCCurrentTT.DisplayFormat = "#######0.##"
    Me.ActualSCCurrentTT.Enabled = False
    Me.ActualSCCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ActualSCCurrentTT.Increment = 1.0R
    Me.ActualSCCurrentTT.Location = New System.Drawing.Point(360, 40)
    Me.ActualSCCurrentTT.Name = "ActualSCCurrentTT"
    Me.ActualSCCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.ActualSCCurrentTT.TabIndex = 402
    Me.ActualSCCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
    Me.ActualSCCurrentTT.WatermarkText = "Short Circuit Current"
    'TempDeratedCurrentTT
    Me.TempDeratedCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.TempDeratedCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TempDeratedCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.TempDeratedCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.TempDeratedCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.TempDeratedCurrentTT.DisplayFormat = "#######0.##"
    Me.TempDeratedCurrentTT.Enabled = False
    Me.TempDeratedCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TempDeratedCurrentTT.Increment = 1.0R
    Me.TempDeratedCurrentTT.Location = New System.Drawing.Point(120, 40)
    Me.TempDeratedCurrentTT.MinValue = -1.7976R
    Me.TempDeratedCurrentTT.Name = "TempDeratedCurrentTT"
    Me.TempDeratedCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.TempDeratedCurrentTT.TabIndex = 406
    Me.TempDeratedCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
    Me.TempDeratedCurrentTT.WatermarkText = "Temp. Derated"
    'Label31
    Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.ForeColor = System.Drawing.Color.Black
    Me.Label31.Location = New System.Drawing.Point(440, 10)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(35, 18)
    Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.TabIndex = 413
    Me.Label31.Values.Text = "Amp"
    'FullLoadCurrentTT
    Me.FullLoadCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.FullLoadCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.FullLoadCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.FullLoadCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.FullLoadCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.FullLoadCurrentTT.DisplayFormat = "#######0.##"
    Me.FullLoadCurrentTT.Enabled = False
    Me.FullLoadCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FullLoadCurrentTT.Increment = 1.0R
    Me.FullLoadCurrentTT.Location = New System.Drawing.Point(120, 10)
    Me.FullLoadCurrentTT.MaxValue = 10000.0R
    Me.FullLoadCurrentTT.MinValue = -1.7976R
    Me.FullLoadCurrentTT.Name = "FullLoadCurrentTT"
    Me.FullLoadCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.FullLoadCurrentTT.TabIndex = 399
    Me.FullLoadCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
    Me.FullLoadCurrentTT.WatermarkText = "Full Load Current"
    'StartingCurrentTT
    Me.StartingCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.StartingCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartingCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.StartingCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.StartingCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.StartingCurrentTT.DisplayFormat = "#######0.##"
    Me.StartingCurrentTT.Enabled = False
    Me.StartingCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.StartingCurrentTT.Increment = 1.0R
    Me.StartingCurrentTT.Location = New System.Drawing.Point(360, 10)
    Me.StartingCurrentTT.MinValue = -1.7976R
    Me.StartingCurrentTT.Name = "StartingCurrentTT"
    Me.StartingCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.StartingCurrentTT.TabIndex = 412
    Me.StartingCurrentTT.WatermarkColor = System.Drawing.Color.Blue
    Me.StartingCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.0!)
    Me.StartingCurrentTT.WatermarkText = "Starting Current"
    'LabelX1
    Me.LabelX1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX1.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX1.Location = New System.Drawing.Point(10, 10)
    Me.LabelX1.Name = "LabelX1"
    Me.LabelX1.Size = New System.Drawing.Size(104, 18)
    Me.LabelX1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX1.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX1.TabIndex = 336
    Me.LabelX1.Values.Text = "Full Load Current"
    'LabelX34
    Me.LabelX34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX34.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX34.Location = New System.Drawing.Point(240, 10)
    Me.LabelX34.Name = "LabelX34"
    Me.LabelX34.Size = New System.Drawing.Size(98, 18)
    Me.LabelX34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX34.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX34.TabIndex = 411
    Me.LabelX34.Values.Text = "Starting Current"
    'LabelX2
    Me.LabelX2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX2.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX2.Location = New System.Drawing.Point(240, 40)
    Me.LabelX2.Name = "LabelX2"
    Me.LabelX2.Size = New System.Drawing.Size(122, 18)
    Me.LabelX2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX2.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX2.TabIndex = 401
    Me.LabelX2.Values.Text = "Short Circuit Current"
    'HarmonicDeratedCurrentTT
    Me.HarmonicDeratedCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.HarmonicDeratedCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.HarmonicDeratedCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.HarmonicDeratedCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.HarmonicDeratedCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.HarmonicDeratedCurrentTT.DisplayFormat = "#######0.##"
    Me.HarmonicDeratedCurrentTT.Enabled = False
    Me.HarmonicDeratedCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HarmonicDeratedCurrentTT.Increment = 1.0R
    Me.HarmonicDeratedCurrentTT.Location = New System.Drawing.Point(620, 10)
    Me.HarmonicDeratedCurrentTT.MinValue = -1.7976R
    Me.HarmonicDeratedCurrentTT.Name = "HarmonicDeratedCurrentTT"
    Me.HarmonicDeratedCurrentTT.Size = New System.Drawing.Size(80, 22)
    Me.HarmonicDeratedCurrentTT.TabIndex = 409
    Me.HarmonicDeratedCurrentTT.WatermarkColor = System.Drawing.Color.Blue
    Me.HarmonicDeratedCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.0!)
    Me.HarmonicDeratedCurrentTT.WatermarkText = "Harmonic Derated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
    'Label28
    Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.ForeColor = System.Drawing.Color.Black
    Me.Label28.Location = New System.Drawing.Point(200, 10)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(35, 18)
    Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.TabIndex = 403
    Me.Label28.Values.Text = "Amp"
    'LabelX4
    Me.LabelX4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX4.Location = New System.Drawing.Point(480, 10)
    Me.LabelX4.Name = "LabelX4"
    Me.LabelX4.Size = New System.Drawing.Size(109, 33)
    Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX4.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX4.TabIndex = 408
    Me.LabelX4.Values.Text = "Harmonic Derated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
    'Label29
    Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.ForeColor = System.Drawing.Color.Black
    Me.Label29.Location = New System.Drawing.Point(440, 40)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(35, 18)
    Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label29.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.TabIndex = 404
    Me.Label29.Values.Text = "Amp"
    'Label13
    Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.ForeColor = System.Drawing.Color.Black
    Me.Label13.Location = New System.Drawing.Point(200, 40)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(35, 18)
    Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.TabIndex = 407
    Me.Label13.Values.Text = "Amp"
    'LabelX3
    Me.LabelX3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX3.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX3.Location = New System.Drawing.Point(10, 40)
    Me.LabelX3.Name = "LabelX3"
    Me.LabelX3.Size = New System.Drawing.Size(92, 33)
    Me.LabelX3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX3.TabIndex = 405
    Me.LabelX3.Values.Text = "Temp. Derated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
    'Label21
    Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.ForeColor = System.Drawing.Color.Black
    Me.Label21.Location = New System.Drawing.Point(696, 10)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(35, 18)
    Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label21.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.TabIndex = 410
    Me.Label21.Values.Text = "Amp"
    'ResultantParametersG
    Me.ResultantParametersG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
    Me.ResultantParametersG.HeaderVisibleSecondary = False
    Me.ResultantParametersG.Location = New System.Drawing.Point(10, 310)
    Me.ResultantParametersG.Name = "ResultantParametersG"
    'ResultantParametersG.Panel
    Me.ResultantParametersG.Panel.Controls.Add(Me.Label1)
    Me.ResultantParametersG.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.Label23)
    Me.ResultantParametersG.Panel.Controls.Add(Me.SupplierTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX22)
    Me.ResultantParametersG.Panel.Controls.Add(Me.Label53)
    Me.ResultantParametersG.Panel.Controls.Add(Me.StartingVoltageDropTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX6)
    Me.ResultantParametersG.Panel.Controls.Add(Me.PhaseConductorDimenTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX33)
    Me.ResultantParametersG.Panel.Controls.Add(Me.Label52)
    Me.ResultantParametersG.Panel.Controls.Add(Me.Label51)
    Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfPhaseConductorTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.NominalVoltageDropTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX32)
    Me.ResultantParametersG.Panel.Controls.Add(Me.CurrentRatingTT)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX20)
    Me.ResultantParametersG.Panel.Controls.Add(Me.LabelX21)
    Me.ResultantParametersG.Size = New System.Drawing.Size(730, 100)
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Width = 1
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
    Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ResultantParametersG.TabIndex = 538
    Me.ResultantParametersG.Tag = ""
    Me.ResultantParametersG.ValuesPrimary.Heading = "Result"
    Me.ResultantParametersG.ValuesPrimary.Image = Nothing
    Me.ResultantParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
    'Label1
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Maroon
    Me.Label1.Location = New System.Drawing.Point(10, 40)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(109, 33)
    Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.TabIndex = 485
    Me.Label1.Values.Text = "Protective" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Switchgear Rating"
    'ProtectiveSwitchgearRatingTT
    Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.ProtectiveSwitchgearRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.ProtectiveSwitchgearRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.ProtectiveSwitchgearRatingTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.ProtectiveSwitchgearRatingTT.DisplayFormat = "#######0.##"
    Me.ProtectiveSwitchgearRatingTT.Enabled = False
    Me.ProtectiveSwitchgearRatingTT.Increment = 1.0R
    Me.ProtectiveSwitchgearRatingTT.Location = New System.Drawing.Point(120, 50)
    Me.ProtectiveSwitchgearRatingTT.MinValue = -1.7976R
    Me.ProtectiveSwitchgearRatingTT.Name = "ProtectiveSwitchgearRatingTT"
    Me.ProtectiveSwitchgearRatingTT.Size = New System.Drawing.Size(80, 22)
    Me.ProtectiveSwitchgearRatingTT.TabIndex = 483
    Me.ProtectiveSwitchgearRatingTT.WatermarkColor = System.Drawing.Color.Blue
    Me.ProtectiveSwitchgearRatingTT.WatermarkText = "Protective Switchgear Rating"
    'Label23
    Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.ForeColor = System.Drawing.Color.Black
    Me.Label23.Location = New System.Drawing.Point(200, 50)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(35, 18)
    Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.TabIndex = 484
    Me.Label23.Values.Text = "Amp"
    'SupplierTT
    Me.SupplierTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.SupplierTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.SupplierTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.SupplierTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.SupplierTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.SupplierTT.DisplayFormat = "#######0.##"
    Me.SupplierTT.Enabled = False
    Me.SupplierTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SupplierTT.Increment = 1.0R
    Me.SupplierTT.Location = New System.Drawing.Point(120, 10)
    Me.SupplierTT.MinValue = -1.7976R
    Me.SupplierTT.Name = "SupplierTT"
    Me.SupplierTT.Size = New System.Drawing.Size(80, 22)
    Me.SupplierTT.TabIndex = 482
    Me.SupplierTT.WatermarkColor = System.Drawing.Color.Blue
    'LabelX22
    Me.LabelX22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX22.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX22.Location = New System.Drawing.Point(480, 10)
    Me.LabelX22.Name = "LabelX22"
    Me.LabelX22.Size = New System.Drawing.Size(102, 33)
    Me.LabelX22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX22.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX22.TabIndex = 436
    Me.LabelX22.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dimension"
    'Label53
    Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label53.ForeColor = System.Drawing.Color.Black
    Me.Label53.Location = New System.Drawing.Point(700, 50)
    Me.Label53.Name = "Label53"
    Me.Label53.Size = New System.Drawing.Size(21, 20)
    Me.Label53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label53.TabIndex = 469
    Me.Label53.Values.Text = "%"
    'StartingVoltageDropTT
    Me.StartingVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.StartingVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartingVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.StartingVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.StartingVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.StartingVoltageDropTT.DisplayFormat = "#######0.##"
    Me.StartingVoltageDropTT.Enabled = False
    Me.StartingVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.StartingVoltageDropTT.Increment = 1.0R
    Me.StartingVoltageDropTT.Location = New System.Drawing.Point(620, 50)
    Me.StartingVoltageDropTT.MinValue = -1.7976R
    Me.StartingVoltageDropTT.Name = "StartingVoltageDropTT"
    Me.StartingVoltageDropTT.Size = New System.Drawing.Size(80, 22)
    Me.StartingVoltageDropTT.TabIndex = 468
    Me.StartingVoltageDropTT.WatermarkColor = System.Drawing.Color.Blue
    Me.StartingVoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.0!)
    Me.StartingVoltageDropTT.WatermarkText = "Starting Volt. Drop"
    'LabelX6
    Me.LabelX6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX6.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX6.Location = New System.Drawing.Point(240, 50)
    Me.LabelX6.Name = "LabelX6"
    Me.LabelX6.Size = New System.Drawing.Size(114, 18)
    Me.LabelX6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX6.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX6.TabIndex = 414
    Me.LabelX6.Values.Text = "Nominal Volt. Drop"
    'PhaseConductorDimenTT
    Me.PhaseConductorDimenTT.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.PhaseConductorDimenTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.PhaseConductorDimenTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    Me.PhaseConductorDimenTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.PhaseConductorDimenTT.DisabledForeColor = System.Drawing.Color.Blue
    Me.PhaseConductorDimenTT.DisplayFormat = "#######0.##"
    Me.PhaseConductorDimenTT.Enabled = False
    Me.PhaseConductorDimenTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PhaseConductorDimenTT.Increment = 1.0R
    Me.PhaseConductorDimenTT.Location = New System.Drawing.Point(620, 10)
    Me.PhaseConductorDimenTT.MinValue = -1.7976R
    Me.PhaseConductorDimenTT.Name = "PhaseConductorDimenTT"
    Me.PhaseConductorDimenTT.Size = New System.Drawing.Size(80, 22)
    Me.PhaseConductorDimenTT.TabIndex = 480
    Me.PhaseConductorDimenTT.WatermarkColor = System.Drawing.Color.Blue
    Me.PhaseConductorDimenTT.WatermarkText = "aa"
    'LabelX33
    Me.LabelX33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX33.ForeColor = System.Drawing.Color.Maroon
    Me.LabelX33.Location = New System.Drawing.Point(480, 50)
    Me.LabelX33.Name = "LabelX33"
    Me.LabelX33.Size = New System.Drawing.Size(112, 18)
    Me.LabelX33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    Me.LabelX33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
    Me.LabelX33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX33.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX33.TabIndex = 467
    Me.LabelX33.Values.Text = "Starting Volt. Drop"
    'Label52
    Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label52.ForeColor = System.Drawing.Color.Black
    Me.Label52.Location = New System.Drawing.Point(440, 50)
    Me.Label52.Name = "Label52"
    Me.Label52.Size = New System.Drawing.Size(23, 18)
    Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
    Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label52.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label52.TabIndex = 466
    Me.Label52.Values.Text = "%"
  End Sub

End Class
