Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationALF))
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel24)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel22)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel18)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.SystemDetailsG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.SystemDetailsG.Panel.Controls.Add(Me.PermissibleFinalTempAtEndOfFualtT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label18)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label11)
        Me.SystemDetailsG.Panel.Controls.Add(Me.FinalTempT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.PhaseT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label17)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label1)
        Me.SystemDetailsG.Panel.Controls.Add(Me.AmbientTempT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label3)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label9)
        Me.SystemDetailsG.Panel.Controls.Add(Me.VoltageT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.FaultDurationT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.AltitudeT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label7)
        Me.SystemDetailsG.Panel.Controls.Add(Me.LoadT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.UnitT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label4)
        Me.SystemDetailsG.Panel.Controls.Add(Me.FrequencyT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.AmpereRatingT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.FaultLevelT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label5)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label10)
        Me.SystemDetailsG.Panel.Controls.Add(Me.MinOpVoltT)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label12)
        Me.SystemDetailsG.Panel.Controls.Add(Me.Label6)
        Me.SystemDetailsG.Panel.Controls.Add(Me.PFT)
        Me.SystemDetailsG.Size = New System.Drawing.Size(810, 180)
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SystemDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemDetailsG.TabIndex = 1
        Me.SystemDetailsG.Tag = ""
        Me.SystemDetailsG.ValuesPrimary.Heading = "System Details"
        Me.SystemDetailsG.ValuesPrimary.Image = Nothing
        Me.SystemDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(109, 18)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 469
        Me.KryptonLabel19.Values.Text = "Operating Voltage"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(740, 100)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 463
        Me.KryptonLabel20.Values.Text = "°C"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(470, 70)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 459
        Me.KryptonLabel16.Values.Text = "Hz"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(740, 70)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 460
        Me.KryptonLabel17.Values.Text = "kA"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(740, 40)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 468
        Me.KryptonLabel25.Values.Text = "%"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel24.Location = New System.Drawing.Point(470, 40)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 467
        Me.KryptonLabel24.Values.Text = "Amp."
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel22.Location = New System.Drawing.Point(470, 130)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 465
        Me.KryptonLabel22.Values.Text = "°C"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(470, 100)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 461
        Me.KryptonLabel18.Values.Text = "°C"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(740, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 458
        Me.KryptonLabel15.Values.Text = "Mtr."
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(32, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 457
        Me.KryptonLabel14.Values.Text = "Volt"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(210, 100)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(30, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 456
        Me.KryptonLabel13.Values.Text = "Sec"
        '
        'PermissibleFinalTempAtEndOfFualtT
        '
        '
        '
        '
        Me.PermissibleFinalTempAtEndOfFualtT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PermissibleFinalTempAtEndOfFualtT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PermissibleFinalTempAtEndOfFualtT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PermissibleFinalTempAtEndOfFualtT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PermissibleFinalTempAtEndOfFualtT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PermissibleFinalTempAtEndOfFualtT.DisplayFormat = "##0.##"
        Me.PermissibleFinalTempAtEndOfFualtT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PermissibleFinalTempAtEndOfFualtT.ForeColor = System.Drawing.Color.Blue
        Me.PermissibleFinalTempAtEndOfFualtT.Increment = 1.0R
        Me.PermissibleFinalTempAtEndOfFualtT.Location = New System.Drawing.Point(390, 130)
        Me.PermissibleFinalTempAtEndOfFualtT.MaxValue = 500.0R
        Me.PermissibleFinalTempAtEndOfFualtT.MinValue = 1.0R
        Me.PermissibleFinalTempAtEndOfFualtT.Name = "PermissibleFinalTempAtEndOfFualtT"
        Me.PermissibleFinalTempAtEndOfFualtT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PermissibleFinalTempAtEndOfFualtT, New DevComponents.DotNetBar.SuperTooltipInfo("Permissible Final Temp At End Of Fualt", "dradaRio", "Range : 1 To 500 °C", Nothing, CType(resources.GetObject("PermissibleFinalTempAtEndOfFualtT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.PermissibleFinalTempAtEndOfFualtT.TabIndex = 18
        Me.PermissibleFinalTempAtEndOfFualtT.Value = 185.0R
        Me.PermissibleFinalTempAtEndOfFualtT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PermissibleFinalTempAtEndOfFualtT.WatermarkText = "Permissible Final Temp At End Of Fualt"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 130)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(223, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 454
        Me.Label18.Values.Text = "Permissible Final Temp At End Of Fault"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(280, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 289
        Me.Label11.Values.Text = "Phase"
        '
        'FinalTempT
        '
        Me.FinalTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.DisplayMember = "Text"
        Me.FinalTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FinalTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FinalTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FinalTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.ForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.FormattingEnabled = True
        Me.FinalTempT.ItemHeight = 17
        Me.FinalTempT.Location = New System.Drawing.Point(660, 100)
        Me.FinalTempT.Name = "FinalTempT"
        Me.FinalTempT.Size = New System.Drawing.Size(80, 23)
        Me.FinalTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Temp", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("FinalTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.FinalTempT.TabIndex = 17
        Me.FinalTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.WatermarkText = "Final Temp"
        '
        'PhaseT
        '
        Me.PhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseT.DisplayMember = "Text"
        Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseT.FormattingEnabled = True
        Me.PhaseT.ItemHeight = 17
        Me.PhaseT.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem7})
        Me.PhaseT.Location = New System.Drawing.Point(390, 10)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.PhaseT.TabIndex = 6
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "1"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "3"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(540, 100)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 452
        Me.Label17.Values.Text = "Final Temp"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(540, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 368
        Me.Label1.Values.Text = "Altitude"
        '
        'AmbientTempT
        '
        Me.AmbientTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayMember = "Text"
        Me.AmbientTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AmbientTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmbientTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.FormattingEnabled = True
        Me.AmbientTempT.ItemHeight = 17
        Me.AmbientTempT.Location = New System.Drawing.Point(390, 100)
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 23)
        Me.AmbientTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temp", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.AmbientTempT.TabIndex = 16
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.WatermarkText = "Ambient Temp"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 370
        Me.Label3.Values.Text = "Load"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(280, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 450
        Me.Label9.Values.Text = "Ambient Temp"
        '
        'VoltageT
        '
        '
        '
        '
        Me.VoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.VoltageT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageT.DisplayFormat = "####0.##"
        Me.VoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageT.Increment = 1.0R
        Me.VoltageT.Location = New System.Drawing.Point(130, 10)
        Me.VoltageT.MaxValue = 66000.0R
        Me.VoltageT.MinValue = 1.0R
        Me.VoltageT.Name = "VoltageT"
        Me.VoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.VoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range : 1 To 66000 Volt", Nothing, CType(resources.GetObject("VoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.VoltageT.TabIndex = 5
        Me.VoltageT.Value = 415.0R
        Me.VoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageT.WatermarkText = "Voltage"
        '
        'FaultDurationT
        '
        Me.FaultDurationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FaultDurationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FaultDurationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FaultDurationT.DisplayMember = "Text"
        Me.FaultDurationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FaultDurationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FaultDurationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FaultDurationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaultDurationT.ForeColor = System.Drawing.Color.Blue
        Me.FaultDurationT.FormattingEnabled = True
        Me.FaultDurationT.ItemHeight = 17
        Me.FaultDurationT.Items.AddRange(New Object() {Me.ComboItem33, Me.ComboItem34})
        Me.FaultDurationT.Location = New System.Drawing.Point(130, 100)
        Me.FaultDurationT.Name = "FaultDurationT"
        Me.FaultDurationT.Size = New System.Drawing.Size(80, 23)
        Me.FaultDurationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FaultDurationT, New DevComponents.DotNetBar.SuperTooltipInfo("Fault Duration", "dradaRio", "Select From List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10), Nothing, CType(resources.GetObject("FaultDurationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.FaultDurationT.TabIndex = 15
        Me.FaultDurationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FaultDurationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaultDurationT.WatermarkText = "Fault Duration"
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "1"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "3"
        '
        'AltitudeT
        '
        '
        '
        '
        Me.AltitudeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AltitudeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AltitudeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AltitudeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AltitudeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AltitudeT.DisplayFormat = "####"
        Me.AltitudeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeT.ForeColor = System.Drawing.Color.Blue
        Me.AltitudeT.Increment = 1.0R
        Me.AltitudeT.Location = New System.Drawing.Point(660, 10)
        Me.AltitudeT.MaxValue = 8800.0R
        Me.AltitudeT.MinValue = 0.0R
        Me.AltitudeT.Name = "AltitudeT"
        Me.AltitudeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AltitudeT, New DevComponents.DotNetBar.SuperTooltipInfo("Altitude", "dradaRio", "Range : 0 To 8800 Mtr.", Nothing, CType(resources.GetObject("AltitudeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.AltitudeT.TabIndex = 7
        Me.AltitudeT.Value = 100.0R
        Me.AltitudeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AltitudeT.WatermarkText = "Altitude"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 448
        Me.Label7.Values.Text = "Fault Duration"
        '
        'LoadT
        '
        '
        '
        '
        Me.LoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadT.DisplayFormat = "####0.##"
        Me.LoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.ForeColor = System.Drawing.Color.Blue
        Me.LoadT.Increment = 1.0R
        Me.LoadT.Location = New System.Drawing.Point(130, 40)
        Me.LoadT.MaxValue = 10000.0R
        Me.LoadT.MinValue = 1.0R
        Me.LoadT.Name = "LoadT"
        Me.LoadT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Load", "dradaRio", "Range : 1 To 10000", Nothing, CType(resources.GetObject("LoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.LoadT.TabIndex = 8
        Me.LoadT.Value = 3200.0R
        Me.LoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadT.WatermarkText = "Load"
        '
        'UnitT
        '
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.UnitT.ItemHeight = 18
        Me.UnitT.Items.AddRange(New Object() {Me.ComboItem28, Me.ComboItem29, Me.ComboItem30, Me.ComboItem31, Me.ComboItem32})
        Me.UnitT.Location = New System.Drawing.Point(210, 40)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(50, 24)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.UnitT.TabIndex = 9
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Unit"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "KW"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "HP"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "KVA"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "KVAR"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "AMP"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(280, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 432
        Me.Label4.Values.Text = "Ampere Rating"
        '
        'FrequencyT
        '
        Me.FrequencyT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FrequencyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FrequencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FrequencyT.DisplayMember = "Text"
        Me.FrequencyT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FrequencyT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FrequencyT.Enabled = False
        Me.FrequencyT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FrequencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyT.ForeColor = System.Drawing.Color.Blue
        Me.FrequencyT.FormattingEnabled = True
        Me.FrequencyT.ItemHeight = 17
        Me.FrequencyT.Items.AddRange(New Object() {Me.ComboItem27})
        Me.FrequencyT.Location = New System.Drawing.Point(390, 70)
        Me.FrequencyT.Name = "FrequencyT"
        Me.FrequencyT.Size = New System.Drawing.Size(80, 23)
        Me.FrequencyT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FrequencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("FrequencyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.FrequencyT.TabIndex = 13
        Me.FrequencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FrequencyT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyT.WatermarkText = "Frequency"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "50"
        '
        'AmpereRatingT
        '
        '
        '
        '
        Me.AmpereRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmpereRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AmpereRatingT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmpereRatingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmpereRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmpereRatingT.DisplayFormat = "#####0.##"
        Me.AmpereRatingT.Enabled = False
        Me.AmpereRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpereRatingT.ForeColor = System.Drawing.Color.Blue
        Me.AmpereRatingT.Increment = 1.0R
        Me.AmpereRatingT.Location = New System.Drawing.Point(390, 40)
        Me.AmpereRatingT.MaxValue = 10000.0R
        Me.AmpereRatingT.MinValue = 1.0R
        Me.AmpereRatingT.Name = "AmpereRatingT"
        Me.AmpereRatingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmpereRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Ampere Rating", "dradaRio", "Message", Nothing, CType(resources.GetObject("AmpereRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.AmpereRatingT.TabIndex = 10
        Me.AmpereRatingT.Value = 1.0R
        Me.AmpereRatingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmpereRatingT.WatermarkText = "Ampere Rating"
        '
        'FaultLevelT
        '
        '
        '
        '
        Me.FaultLevelT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FaultLevelT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.FaultLevelT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FaultLevelT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FaultLevelT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FaultLevelT.DisplayFormat = "##0.##"
        Me.FaultLevelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaultLevelT.ForeColor = System.Drawing.Color.Blue
        Me.FaultLevelT.Increment = 1.0R
        Me.FaultLevelT.Location = New System.Drawing.Point(660, 70)
        Me.FaultLevelT.MaxValue = 200.0R
        Me.FaultLevelT.MinValue = 1.0R
        Me.FaultLevelT.Name = "FaultLevelT"
        Me.FaultLevelT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FaultLevelT, New DevComponents.DotNetBar.SuperTooltipInfo("Fault Level", "dradaRio", "Range : 1 To 200 kA", Nothing, CType(resources.GetObject("FaultLevelT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.FaultLevelT.TabIndex = 14
        Me.FaultLevelT.Value = 50.0R
        Me.FaultLevelT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FaultLevelT.WatermarkText = "Fault Level"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(540, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 434
        Me.Label5.Values.Text = "Min. Op. Volt."
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(540, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 440
        Me.Label10.Values.Text = "Fault Level"
        '
        'MinOpVoltT
        '
        '
        '
        '
        Me.MinOpVoltT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinOpVoltT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.MinOpVoltT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MinOpVoltT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinOpVoltT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinOpVoltT.DisplayFormat = "##0.##"
        Me.MinOpVoltT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinOpVoltT.ForeColor = System.Drawing.Color.Blue
        Me.MinOpVoltT.Increment = 1.0R
        Me.MinOpVoltT.Location = New System.Drawing.Point(660, 40)
        Me.MinOpVoltT.MaxValue = 200.0R
        Me.MinOpVoltT.MinValue = 1.0R
        Me.MinOpVoltT.Name = "MinOpVoltT"
        Me.MinOpVoltT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MinOpVoltT, New DevComponents.DotNetBar.SuperTooltipInfo("Min. Op. Volt.", "dradaRio", "Range : 1 To 200 %", Nothing, CType(resources.GetObject("MinOpVoltT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.MinOpVoltT.TabIndex = 11
        Me.MinOpVoltT.Value = 100.0R
        Me.MinOpVoltT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinOpVoltT.WatermarkText = "Min. Op. Volt."
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(280, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 438
        Me.Label12.Values.Text = "Frequency"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 436
        Me.Label6.Values.Text = "Power Factor"
        '
        'PFT
        '
        '
        '
        '
        Me.PFT.BackgroundStyle.Class = "DateTimeInputBackground"
    End Sub

End Class
