Partial Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDMotorStartingF))
        '
        'TRParametersG
        '
        Me.TRParametersG.Size = New System.Drawing.Size(590, 100)
        Me.TRParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TRParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TRParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TRParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRParametersG.TabIndex = 597
        Me.TRParametersG.Tag = ""
        Me.TRParametersG.ValuesPrimary.Description = "[Not Selected]"
        Me.TRParametersG.ValuesPrimary.Heading = "Transformer Parameters"
        Me.TRParametersG.ValuesPrimary.Image = Nothing
        Me.TRParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SelectTRB
        '
        Me.SelectTRB.Image = CType(resources.GetObject("SelectTRB.Image"), System.Drawing.Image)
        Me.SelectTRB.Text = "Select"
        Me.SelectTRB.UniqueName = "C5E5E3EE87164F4A918DEBF4162D7C72"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel33.Location = New System.Drawing.Point(300, 40)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(83, 18)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 574
        Me.KryptonLabel33.Values.Text = "Base Load PF"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel39.Location = New System.Drawing.Point(550, 10)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel39.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel39.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 572
        Me.KryptonLabel39.Values.Text = "kW"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel38.Location = New System.Drawing.Point(240, 40)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 571
        Me.KryptonLabel38.Values.Text = "%"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel37.Location = New System.Drawing.Point(240, 10)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 570
        Me.KryptonLabel37.Values.Text = "kVA"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(157, 18)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 556
        Me.KryptonLabel9.Values.Text = "Base Load On Transformer"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.KryptonHeaderGroup8)
        Me.ResultsTabT.Controls.Add(Me.KryptonHeaderGroup7)
        Me.ResultsTabT.Controls.Add(Me.KryptonHeaderGroup5)
        Me.ResultsTabT.Controls.Add(Me.ResultantParametersG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(608, 458)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'KryptonHeaderGroup8
        '
        Me.KryptonHeaderGroup8.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup8.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup8.Location = New System.Drawing.Point(10, 320)
        Me.KryptonHeaderGroup8.Name = "KryptonHeaderGroup8"
        '
        'KryptonHeaderGroup8.Panel
        '
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.MotorTVoltPhTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.BusbarVoltLineTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.MotorTVoltLineTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.BusbarVoltPhTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel34)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.MotorTVDPhPTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.BusbarVDPhPTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel30)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.MotorTVoltPhPTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.BusbarVoltPhPTT)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.BusVoltL)
        Me.KryptonHeaderGroup8.Panel.Controls.Add(Me.MotorStVoltL)
        Me.KryptonHeaderGroup8.Size = New System.Drawing.Size(590, 130)
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup8.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup8.TabIndex = 600
        Me.KryptonHeaderGroup8.Tag = ""
        Me.KryptonHeaderGroup8.ValuesPrimary.Heading = "Results"
        Me.KryptonHeaderGroup8.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup8.ValuesSecondary.Heading = ""
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel36.Location = New System.Drawing.Point(340, 40)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.TabIndex = 579
        Me.KryptonLabel36.Values.Text = "kV"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel35.Location = New System.Drawing.Point(340, 70)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 578
        Me.KryptonLabel35.Values.Text = "kV"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(260, 10)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(78, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 577
        Me.KryptonLabel25.Values.Text = "Line Voltage"
        '
        'BusbarVoltLineTT
        '
        Me.BusbarVoltLineTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVoltLineTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVoltLineTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVoltLineTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarVoltLineTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarVoltLineTT.DisplayFormat = "######0.###"
        Me.BusbarVoltLineTT.Enabled = False
        Me.BusbarVoltLineTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVoltLineTT.Increment = 1.0R
        Me.BusbarVoltLineTT.Location = New System.Drawing.Point(260, 40)
        Me.BusbarVoltLineTT.MinValue = -1.7976000000000001R
        Me.BusbarVoltLineTT.Name = "BusbarVoltLineTT"
        Me.BusbarVoltLineTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarVoltLineTT.TabIndex = 576
        Me.BusbarVoltLineTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'MotorTVoltLineTT
        '
        Me.MotorTVoltLineTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorTVoltLineTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorTVoltLineTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorTVoltLineTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorTVoltLineTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorTVoltLineTT.DisplayFormat = "######0.###"
        Me.MotorTVoltLineTT.Enabled = False
        Me.MotorTVoltLineTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTVoltLineTT.Increment = 1.0R
        Me.MotorTVoltLineTT.Location = New System.Drawing.Point(260, 70)
        Me.MotorTVoltLineTT.MinValue = -1.7976000000000001R
        Me.MotorTVoltLineTT.Name = "MotorTVoltLineTT"
        Me.MotorTVoltLineTT.Size = New System.Drawing.Size(80, 23)
        Me.MotorTVoltLineTT.TabIndex = 575
        Me.MotorTVoltLineTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel34.Location = New System.Drawing.Point(490, 10)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 573
        Me.KryptonLabel34.Values.Text = "% Volt. Drop"
        '
        'MotorTVDPhPTT
        '
        Me.MotorTVDPhPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorTVDPhPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorTVDPhPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorTVDPhPTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorTVDPhPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorTVDPhPTT.DisplayFormat = "#######0.##"
        Me.MotorTVDPhPTT.Enabled = False
        Me.MotorTVDPhPTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTVDPhPTT.Increment = 1.0R
        Me.MotorTVDPhPTT.Location = New System.Drawing.Point(490, 70)
        Me.MotorTVDPhPTT.MinValue = -1.7976000000000001R
        Me.MotorTVDPhPTT.Name = "MotorTVDPhPTT"
        Me.MotorTVDPhPTT.Size = New System.Drawing.Size(80, 23)
        Me.MotorTVDPhPTT.TabIndex = 572
        Me.MotorTVDPhPTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'BusbarVDPhPTT
        '
        Me.BusbarVDPhPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVDPhPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVDPhPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVDPhPTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarVDPhPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarVDPhPTT.DisplayFormat = "#######0.##"
        Me.BusbarVDPhPTT.Enabled = False
        Me.BusbarVDPhPTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVDPhPTT.Increment = 1.0R
        Me.BusbarVDPhPTT.Location = New System.Drawing.Point(490, 40)
        Me.BusbarVDPhPTT.MinValue = -1.7976000000000001R
        Me.BusbarVDPhPTT.Name = "BusbarVDPhPTT"
        Me.BusbarVDPhPTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarVDPhPTT.TabIndex = 574
        Me.BusbarVDPhPTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel30.Location = New System.Drawing.Point(390, 10)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(77, 18)
        Me.KryptonLabel30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.TabIndex = 570
        Me.KryptonLabel30.Values.Text = "Voltage (%)"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel31.Location = New System.Drawing.Point(170, 10)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(87, 18)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 568
        Me.KryptonLabel31.Values.Text = "Phase Voltage"
        '
        'MotorTVoltPhPTT
        '
        Me.MotorTVoltPhPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorTVoltPhPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorTVoltPhPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorTVoltPhPTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorTVoltPhPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorTVoltPhPTT.DisplayFormat = "#######0.##"
        Me.MotorTVoltPhPTT.Enabled = False
        Me.MotorTVoltPhPTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTVoltPhPTT.Increment = 1.0R
        Me.MotorTVoltPhPTT.Location = New System.Drawing.Point(390, 70)
        Me.MotorTVoltPhPTT.MinValue = -1.7976000000000001R
        Me.MotorTVoltPhPTT.Name = "MotorTVoltPhPTT"
        Me.MotorTVoltPhPTT.Size = New System.Drawing.Size(80, 23)
        Me.MotorTVoltPhPTT.TabIndex = 569
        Me.MotorTVoltPhPTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'BusbarVoltPhPTT
        '
        Me.BusbarVoltPhPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVoltPhPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVoltPhPTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVoltPhPTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarVoltPhPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarVoltPhPTT.DisplayFormat = "#######0.##"
        Me.BusbarVoltPhPTT.Enabled = False
        Me.BusbarVoltPhPTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVoltPhPTT.Increment = 1.0R
        Me.BusbarVoltPhPTT.Location = New System.Drawing.Point(390, 40)
        Me.BusbarVoltPhPTT.MinValue = -1.7976000000000001R
        Me.BusbarVoltPhPTT.Name = "BusbarVoltPhPTT"
        Me.BusbarVoltPhPTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarVoltPhPTT.TabIndex = 571
        Me.BusbarVoltPhPTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'BusVoltL
        '
        Me.BusVoltL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusVoltL.ForeColor = System.Drawing.Color.Maroon
        Me.BusVoltL.Location = New System.Drawing.Point(10, 40)
        Me.BusVoltL.Name = "BusVoltL"
        Me.BusVoltL.Size = New System.Drawing.Size(110, 18)
        Me.BusVoltL.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.BusVoltL.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.BusVoltL.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusVoltL.TabIndex = 556
        Me.BusVoltL.Values.Image = CType(resources.GetObject("BusVoltL.Values.Image"), System.Drawing.Image)
        Me.BusVoltL.Values.Text = "Busbar Voltage"
        '
        'MotorStVoltL
        '
        Me.MotorStVoltL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorStVoltL.ForeColor = System.Drawing.Color.Maroon
        Me.MotorStVoltL.Location = New System.Drawing.Point(10, 70)
        Me.MotorStVoltL.Name = "MotorStVoltL"
        Me.MotorStVoltL.Size = New System.Drawing.Size(155, 18)
        Me.MotorStVoltL.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.MotorStVoltL.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.MotorStVoltL.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorStVoltL.TabIndex = 554
        Me.MotorStVoltL.Values.Image = CType(resources.GetObject("MotorStVoltL.Values.Image"), System.Drawing.Image)
        Me.MotorStVoltL.Values.Text = "Motor Terminal Voltage"
        '
        'KryptonHeaderGroup7
        '
        Me.KryptonHeaderGroup7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup7.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup7.Location = New System.Drawing.Point(10, 210)
        Me.KryptonHeaderGroup7.Name = "KryptonHeaderGroup7"
        '
        'KryptonHeaderGroup7.Panel
        '
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.TotalImpOhmTT)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.MotorFLAmpTT)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.MotorImpOhmTT)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonHeaderGroup7.Panel.Controls.Add(Me.BusbarVBeforeMotorStartTT)
        Me.KryptonHeaderGroup7.Size = New System.Drawing.Size(590, 100)
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup7.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup7.TabIndex = 599
        Me.KryptonHeaderGroup7.Tag = ""
        Me.KryptonHeaderGroup7.ValuesPrimary.Heading = "Motor Parameters"
        Me.KryptonHeaderGroup7.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup7.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel43.Location = New System.Drawing.Point(540, 40)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel43.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.TabIndex = 579
        Me.KryptonLabel43.Values.Text = "kV"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel17.Location = New System.Drawing.Point(250, 40)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 577
        Me.KryptonLabel17.Values.Text = "Ω"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(300, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(132, 33)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 578
        Me.KryptonLabel16.Values.Text = "Busbar Voltage Before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motor Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TotalImpOhmTT
        '
        Me.TotalImpOhmTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalImpOhmTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalImpOhmTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalImpOhmTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalImpOhmTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalImpOhmTT.DisplayFormat = "##0.####"
        Me.TotalImpOhmTT.Enabled = False
        Me.TotalImpOhmTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalImpOhmTT.Increment = 1.0R
        Me.TotalImpOhmTT.Location = New System.Drawing.Point(170, 40)
        Me.TotalImpOhmTT.MinValue = -1.7976000000000001R
        Me.TotalImpOhmTT.Name = "TotalImpOhmTT"
        Me.TotalImpOhmTT.Size = New System.Drawing.Size(80, 23)
        Me.TotalImpOhmTT.TabIndex = 576
        Me.TotalImpOhmTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel47.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(149, 33)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 575
        Me.KryptonLabel47.Values.Text = "Total Impedance " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UpTo Motor (Source+TR)"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel50.Location = New System.Drawing.Point(540, 10)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.TabIndex = 571
        Me.KryptonLabel50.Values.Text = "Ω"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel52.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 573
        Me.KryptonLabel52.Values.Text = "Amp"
        '
        'MotorFLAmpTT
        '
        Me.MotorFLAmpTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorFLAmpTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorFLAmpTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorFLAmpTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorFLAmpTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorFLAmpTT.DisplayFormat = "#######0.##"
        Me.MotorFLAmpTT.Enabled = False
        Me.MotorFLAmpTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorFLAmpTT.Increment = 0.1R
        Me.MotorFLAmpTT.Location = New System.Drawing.Point(170, 10)
        Me.MotorFLAmpTT.MinValue = -1.7976000000000001R
        Me.MotorFLAmpTT.Name = "MotorFLAmpTT"
        Me.MotorFLAmpTT.Size = New System.Drawing.Size(80, 23)
        Me.MotorFLAmpTT.TabIndex = 553
        Me.MotorFLAmpTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(79, 18)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 552
        Me.KryptonLabel19.Values.Text = "F. L. Current"
        '
        'MotorImpOhmTT
        '
        Me.MotorImpOhmTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorImpOhmTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorImpOhmTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorImpOhmTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorImpOhmTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorImpOhmTT.DisplayFormat = "##0.####"
        Me.MotorImpOhmTT.Enabled = False
        Me.MotorImpOhmTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorImpOhmTT.Increment = 1.0R
        Me.MotorImpOhmTT.Location = New System.Drawing.Point(460, 10)
        Me.MotorImpOhmTT.MinValue = -1.7976000000000001R
        Me.MotorImpOhmTT.Name = "MotorImpOhmTT"
        Me.MotorImpOhmTT.Size = New System.Drawing.Size(80, 23)
        Me.MotorImpOhmTT.TabIndex = 563
        Me.MotorImpOhmTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel24.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(107, 18)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 562
        Me.KryptonLabel24.Values.Text = "Motor Impedance"
        '
        'KryptonHeaderGroup5
        '
        Me.KryptonHeaderGroup5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup5.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup5.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup5.Name = "KryptonHeaderGroup5"
        '
        'KryptonHeaderGroup5.Panel
        '
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.BusbarRatedVphTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.TrSizecheckTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.LabelX7)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.TRFLAmpTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.TRConnLoadTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.LabelX51)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.TRImpOhmTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.TRBaseLoadFLAmpTT)
        Me.KryptonHeaderGroup5.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonHeaderGroup5.Size = New System.Drawing.Size(590, 120)
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup5.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup5.TabIndex = 597
        Me.KryptonHeaderGroup5.Tag = ""
        Me.KryptonHeaderGroup5.ValuesPrimary.Heading = "Transformer Parameters"
        Me.KryptonHeaderGroup5.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup5.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(250, 70)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 569
        Me.KryptonLabel48.Values.Text = "kV"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel51.Location = New System.Drawing.Point(250, 40)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 572
        Me.KryptonLabel51.Values.Text = "kVA"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel49.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
