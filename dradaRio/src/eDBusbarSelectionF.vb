#Region "Imports"
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar
#End Region


Partial Public Class eDBusbarSelectionF
    Inherits KryptonForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
        '
        'MotorEfficiencyT
        '
        Me.MotorEfficiencyT.Name = "MotorEfficiencyT"
        Me.MotorEfficiencyT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MotorEfficiencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Motor Efficiency", "dradaRio", "Range: 1 To 99.99", Nothing, CType(resources.GetObject("MotorEfficiencyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MotorEfficiencyT.TabIndex = 21
        Me.MotorEfficiencyT.Value = 90.0R
        Me.MotorEfficiencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorEfficiencyT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorEfficiencyT.WatermarkText = "Motor Efficiency"
        '
        'StartingVoltageDropLimitT
        '
        Me.StartingVoltageDropLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartingVoltageDropLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingVoltageDropLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingVoltageDropLimitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartingVoltageDropLimitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingVoltageDropLimitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropLimitT.DisplayFormat = "##0.###"
        Me.StartingVoltageDropLimitT.Enabled = False
        Me.StartingVoltageDropLimitT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.StartingVoltageDropLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropLimitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StartingVoltageDropLimitT, True)
        Me.StartingVoltageDropLimitT.Increment = 0.001R
        Me.StartingVoltageDropLimitT.Location = New System.Drawing.Point(130, 40)
        Me.StartingVoltageDropLimitT.MaxValue = 50.0R
        Me.StartingVoltageDropLimitT.MinValue = 0.001R
        Me.StartingVoltageDropLimitT.Name = "StartingVoltageDropLimitT"
        Me.StartingVoltageDropLimitT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.StartingVoltageDropLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Voltage Drop Limit", "dradaRio", "Range: 0.001 To 50", Nothing, CType(resources.GetObject("StartingVoltageDropLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.StartingVoltageDropLimitT.TabIndex = 25
        Me.StartingVoltageDropLimitT.Value = 15.0R
        Me.StartingVoltageDropLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StartingVoltageDropLimitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropLimitT.WatermarkText = "St. Volt. Drop"
        '
        'InrushCurrentT
        '
        Me.InrushCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InrushCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InrushCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InrushCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InrushCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InrushCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InrushCurrentT.DisplayFormat = "##0.##"
        Me.InrushCurrentT.Enabled = False
        Me.InrushCurrentT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.InrushCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InrushCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InrushCurrentT, True)
        Me.InrushCurrentT.Increment = 0.01R
        Me.InrushCurrentT.Location = New System.Drawing.Point(400, 40)
        Me.InrushCurrentT.MaxValue = 50.0R
        Me.InrushCurrentT.MinValue = 0.01R
        Me.InrushCurrentT.Name = "InrushCurrentT"
        Me.InrushCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InrushCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Inrush Current", "dradaRio", "STARTER TYPE  :   INRUSH CURRENT(xIn)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------------------------------------" & _
                                                                        "--------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DOL" & Global.Microsoft.VisualBasic.ChrW(9) & "         :     6-7.2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STAR-DELTA     :    2.5-3.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SOFTSTART" & _
                                                                        "ER  :   1-3.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10), Nothing, CType(resources.GetObject("InrushCurrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.InrushCurrentT.TabIndex = 24
        Me.InrushCurrentT.Value = 7.2R
        Me.InrushCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InrushCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InrushCurrentT.WatermarkText = "Inrush Amp"
        '
        'LoadFactorT
        '
        Me.LoadFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadFactorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadFactorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadFactorT.DisplayFormat = "0.###"
        Me.LoadFactorT.Enabled = False
        Me.LoadFactorT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.LoadFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadFactorT, True)
        Me.LoadFactorT.Increment = 0.001R
        Me.LoadFactorT.Location = New System.Drawing.Point(640, 40)
        Me.LoadFactorT.MaxValue = 1.0R
        Me.LoadFactorT.MinValue = 0.001R
        Me.LoadFactorT.Name = "LoadFactorT"
        Me.LoadFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Factor", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("LoadFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.LoadFactorT.TabIndex = 26
        Me.LoadFactorT.Value = 0.9R
        Me.LoadFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadFactorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.WatermarkText = "LF"
        '
        'StarterT
        '
        Me.StarterT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.StarterT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StarterT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StarterT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StarterT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StarterT.DisplayMember = "Text"
        Me.StarterT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StarterT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StarterT.DropDownWidth = 150
        Me.StarterT.Enabled = False
        Me.StarterT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.StarterT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.ForeColor = System.Drawing.Color.Blue
        Me.StarterT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.StarterT, True)
        Me.StarterT.ItemHeight = 16
        Me.StarterT.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9})
        Me.StarterT.Location = New System.Drawing.Point(400, 10)
        Me.StarterT.Name = "StarterT"
        Me.StarterT.Size = New System.Drawing.Size(80, 22)
        Me.StarterT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.StarterT, New DevComponents.DotNetBar.SuperTooltipInfo("Starter", "dradaRio", "Message", Nothing, CType(resources.GetObject("StarterT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.StarterT.TabIndex = 22
        Me.StarterT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StarterT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.WatermarkText = "Starter"
        '
        'ComboItem6
        ' 
        Me.ComboItem6.Text = "DOL"
        '
        'ComboItem7
        ' 
        Me.ComboItem7.Text = "STAR - DELTA (SUPPLY SIDE)"
        '
        'ComboItem8
        ' 
        Me.ComboItem8.Text = "SOFT STAR"
        '
        'ComboItem9
        ' 
        Me.ComboItem9.Text = "ATS"
        '
        'StartingPFT
        '
        Me.StartingPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingPFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartingPFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingPFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingPFT.DisplayFormat = "0.###"
        Me.StartingPFT.Enabled = False
        Me.StartingPFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.StartingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingPFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StartingPFT, True)
        Me.StartingPFT.Increment = 0.001R
        Me.StartingPFT.Location = New System.Drawing.Point(640, 10)
        Me.StartingPFT.MaxValue = 1.0R
        Me.StartingPFT.MinValue = 0.001R
        Me.StartingPFT.Name = "StartingPFT"
        Me.StartingPFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.StartingPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Power Factor", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("StartingPFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.StartingPFT.TabIndex = 23
        Me.StartingPFT.Value = 0.2R
        Me.StartingPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StartingPFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingPFT.WatermarkText = "St. PF"
        '
        'NominalVoltageDropLimitT
        '
        Me.NominalVoltageDropLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalVoltageDropLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropLimitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NominalVoltageDropLimitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropLimitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropLimitT.DisplayFormat = "##0.##"
        Me.NominalVoltageDropLimitT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NominalVoltageDropLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropLimitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NominalVoltageDropLimitT, True)
        Me.NominalVoltageDropLimitT.Increment = 0.001R
        Me.NominalVoltageDropLimitT.Location = New System.Drawing.Point(130, 10)
        Me.NominalVoltageDropLimitT.MaxValue = 25.0R
        Me.NominalVoltageDropLimitT.MinValue = 0.01R
        Me.NominalVoltageDropLimitT.Name = "NominalVoltageDropLimitT"
        Me.NominalVoltageDropLimitT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NominalVoltageDropLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Nominal Voltage Drop Limit", "dradaRio", "Range: 0.01 To 25", Nothing, CType(resources.GetObject("NominalVoltageDropLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.NominalVoltageDropLimitT.TabIndex = 14
        Me.NominalVoltageDropLimitT.Value = 5.0R
        Me.NominalVoltageDropLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NominalVoltageDropLimitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropLimitT.WatermarkText = "Voltage Drop"
        '
        'BusbarLengthT
        '
        Me.BusbarLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarLengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarLengthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarLengthT.DisplayFormat = "###0.###"
        Me.BusbarLengthT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.BusbarLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarLengthT, True)
        Me.BusbarLengthT.Increment = 0.01R
        Me.BusbarLengthT.Location = New System.Drawing.Point(270, 10)
        Me.BusbarLengthT.MaxValue = 999.0R
        Me.BusbarLengthT.MinValue = 1.0R
        Me.BusbarLengthT.Name = "BusbarLengthT"
        Me.BusbarLengthT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Length", "dradaRio", "Range: 1 To 999", Nothing, CType(resources.GetObject("BusbarLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BusbarLengthT.TabIndex = 15
        Me.BusbarLengthT.Value = 10.0R
        Me.BusbarLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarLengthT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarLengthT.WatermarkText = "Busbar Length"
        '
        'AmbientTempT
        '
        Me.AmbientTempT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AmbientTempT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AmbientTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayMember = "Text"
        Me.AmbientTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AmbientTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmbientTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.FormatString = "N0"
        Me.AmbientTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempT, True)
        Me.AmbientTempT.ItemHeight = 16
        Me.AmbientTempT.Location = New System.Drawing.Point(130, 10)
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 22)
        Me.AmbientTempT.Sorted = True
        Me.AmbientTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temp", "dradaRio", "Message", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AmbientTempT.TabIndex = 18
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.WatermarkText = "Ambient Temp"
        '
        'DeratingFactorT
        '
        Me.DeratingFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeratingFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeratingFactorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DeratingFactorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DeratingFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DeratingFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeratingFactorT.DisplayFormat = "0.##"
        Me.DeratingFactorT.Enabled = False
        Me.DeratingFactorT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.DeratingFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DeratingFactorT, True)
        Me.DeratingFactorT.Increment = 0.01R
        Me.DeratingFactorT.Location = New System.Drawing.Point(640, 10)
        Me.DeratingFactorT.MaxValue = 2.0R
        Me.DeratingFactorT.MinValue = 0.01R
        Me.DeratingFactorT.Name = "DeratingFactorT"
        Me.DeratingFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeratingFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temp Derating Factor", "dradaRio", "Range: 0.01 To 1", Nothing, CType(resources.GetObject("DeratingFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DeratingFactorT.TabIndex = 19
        Me.DeratingFactorT.Value = 1.39R
        Me.DeratingFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeratingFactorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorT.WatermarkText = "Ambient Temp"
        '
        'ToLocationT
        '
        Me.ToLocationT.Border.Class = "TextBoxBorder"
        Me.ToLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ToLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ToLocationT, True)
        Me.ToLocationT.Location = New System.Drawing.Point(120, 190)
        Me.ToLocationT.Name = "ToLocationT"
        Me.ToLocationT.PreventEnterBeep = True
        Me.ToLocationT.Size = New System.Drawing.Size(350, 22)
        Me.ToLocationT.TabIndex = 107
        Me.ToLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ToLocationT.WatermarkText = "To Location"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(120, 220)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(600, 120)
        Me.RemarksT.TabIndex = 108
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'FromLocationT
        '
        Me.FromLocationT.Border.Class = "TextBoxBorder"
        Me.FromLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FromLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FromLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FromLocationT, True)
        Me.FromLocationT.Location = New System.Drawing.Point(120, 160)
        Me.FromLocationT.Name = "FromLocationT"
        Me.FromLocationT.PreventEnterBeep = True
        Me.FromLocationT.Size = New System.Drawing.Size(350, 22)
        Me.FromLocationT.TabIndex = 106
        Me.FromLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FromLocationT.WatermarkText = "From Loaction"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(120, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(600, 22)
        Me.DesignIDT.TabIndex = 103
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22})
        Me.RevisionNoT.Location = New System.Drawing.Point(120, 100)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(163, 22)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 104
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'ComboItem12
        ' 
        Me.ComboItem12.Text = "R0"
        '
        'ComboItem13
        ' 
        Me.ComboItem13.Text = "R1"
        '
        'ComboItem14
        ' 
        Me.ComboItem14.Text = "R2"
        '
        'ComboItem15
        ' 
        Me.ComboItem15.Text = "R3"
        '
        'ComboItem16
        ' 
        Me.ComboItem16.Text = "R4"
        '
        'ComboItem17
        ' 
        Me.ComboItem17.Text = "R5"
        '
        'ComboItem18
        ' 
        Me.ComboItem18.Text = "R6"
        '
        'ComboItem19
        ' 
        Me.ComboItem19.Text = "R7"
        '
        'ComboItem20
        ' 
        Me.ComboItem20.Text = "R8"
        '
        'ComboItem21
        ' 
        Me.ComboItem21.Text = "R9"
        '
        'ComboItem22
        ' 
        Me.ComboItem22.Text = "R10"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(120, 130)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(163, 22)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 105
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'FinalTempT
        '
        Me.FinalTempT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FinalTempT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FinalTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.DisplayMember = "Text"
        Me.FinalTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FinalTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FinalTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FinalTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.ForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.FormatString = "N0"
        Me.FinalTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FinalTempT, True)
        Me.FinalTempT.ItemHeight = 16
        Me.FinalTempT.Location = New System.Drawing.Point(400, 10)
        Me.FinalTempT.Name = "FinalTempT"
        Me.FinalTempT.Size = New System.Drawing.Size(80, 22)
        Me.FinalTempT.Sorted = True
        Me.FinalTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temp", "dradaRio", "Message", Nothing, CType(resources.GetObject("FinalTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.FinalTempT.TabIndex = 356
        Me.FinalTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.WatermarkText = "Final Temp"
        '
        'InsulationT
        '
        Me.InsulationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationT.DisplayMember = "Text"
        Me.InsulationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationT, True)
        Me.InsulationT.ItemHeight = 16
        Me.InsulationT.Location = New System.Drawing.Point(400, 40)
        Me.InsulationT.Name = "InsulationT"
        Me.InsulationT.Size = New System.Drawing.Size(140, 22)
        Me.InsulationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulationT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("InsulationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.InsulationT.TabIndex = 453
        Me.InsulationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationT.WatermarkText = "SANDWICH"
        '
        'PoleConfigurationT
        '
        Me.PoleConfigurationT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PoleConfigurationT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PoleConfigurationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PoleConfigurationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PoleConfigurationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PoleConfigurationT.DisplayMember = "Text"
        Me.PoleConfigurationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PoleConfigurationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PoleConfigurationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PoleConfigurationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoleConfigurationT.ForeColor = System.Drawing.Color.Blue
        Me.PoleConfigurationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PoleConfigurationT, True)
        Me.PoleConfigurationT.ItemHeight = 16
        Me.PoleConfigurationT.Location = New System.Drawing.Point(480, 10)
        Me.PoleConfigurationT.Name = "PoleConfigurationT"
        Me.PoleConfigurationT.Size = New System.Drawing.Size(60, 22)
        Me.PoleConfigurationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PoleConfigurationT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load Unit", "dradaRio", "Message", Nothing, CType(resources.GetObject("PoleConfigurationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PoleConfigurationT.TabIndex = 454
        Me.PoleConfigurationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PoleConfigurationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoleConfigurationT.WatermarkText = "Pole Configuration"
        '
        'PhaseConductorMaterialT
        '
        Me.PhaseConductorMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialT.DisplayMember = "Text"
        Me.PhaseConductorMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorMaterialT, True)
        Me.PhaseConductorMaterialT.ItemHeight = 16
        Me.PhaseConductorMaterialT.Location = New System.Drawing.Point(640, 40)
        Me.PhaseConductorMaterialT.Name = "PhaseConductorMaterialT"
        Me.PhaseConductorMaterialT.Size = New System.Drawing.Size(80, 22)
        Me.PhaseConductorMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("PhaseConductorMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PhaseConductorMaterialT.TabIndex = 456
        Me.PhaseConductorMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialT.WatermarkText = "AL"
        '
        'SwitchGearDFT
        '
        Me.SwitchGearDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SwitchGearDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchGearDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SwitchGearDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SwitchGearDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearDFT.DisplayFormat = "0.##"
        Me.SwitchGearDFT.Enabled = False
        Me.SwitchGearDFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.SwitchGearDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SwitchGearDFT, True)
        Me.SwitchGearDFT.Increment = 0.01R
        Me.SwitchGearDFT.Location = New System.Drawing.Point(220, 10)
        Me.SwitchGearDFT.MaxValue = 1.0R
        Me.SwitchGearDFT.MinValue = 0.01R
        Me.SwitchGearDFT.Name = "SwitchGearDFT"
        Me.SwitchGearDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SwitchGearDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Switchgear", "dradaRio", "Range: 0.01 To 1", Nothing, CType(resources.GetObject("SwitchGearDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SwitchGearDFT.TabIndex = 21
        Me.SwitchGearDFT.Value = 0.8R
        Me.SwitchGearDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearDFT.WatermarkText = "SwitchGear DF"
        '
        'SwitchGearT
        '
        Me.SwitchGearT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SwitchGearT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SwitchGearT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SwitchGearT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.DisplayMember = "Text"
        Me.SwitchGearT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SwitchGearT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SwitchGearT.Enabled = False
        Me.SwitchGearT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.ForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SwitchGearT, True)
        Me.SwitchGearT.ItemHeight = 16
        Me.SwitchGearT.Location = New System.Drawing.Point(90, 10)
        Me.SwitchGearT.Name = "SwitchGearT"
        Me.SwitchGearT.Size = New System.Drawing.Size(80, 22)
        Me.SwitchGearT.Sorted = True
        Me.SwitchGearT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.SwitchGearT, New DevComponents.DotNetBar.SuperTooltipInfo("SwitchGear", "dradaRio", "Message", Nothing, CType(resources.GetObject("SwitchGearT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SwitchGearT.TabIndex = 20
        Me.SwitchGearT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.WatermarkText = "SwitchGear"
        '
        'THDT
        '
        Me.THDT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.THDT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.THDT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.THDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.THDT.DisabledForeColor = System.Drawing.Color.Blue
        Me.THDT.DisplayMember = "Text"
        Me.THDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.THDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.THDT.Enabled = False
        Me.THDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.THDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THDT.ForeColor = System.Drawing.Color.Blue
        Me.THDT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.THDT, True)
        Me.THDT.ItemHeight = 16
        Me.THDT.Location = New System.Drawing.Point(90, 10)
        Me.THDT.Name = "THDT"
        Me.THDT.Size = New System.Drawing.Size(80, 22)
        Me.THDT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.THDT, New DevComponents.DotNetBar.SuperTooltipInfo("% THD", "dradaRio", "Message", Nothing, CType(resources.GetObject("THDT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.THDT.TabIndex = 23
        Me.THDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.THDT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THDT.WatermarkText = "% THD"
        '
        'ThdDFT
        '
        Me.ThdDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThdDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThdDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ThdDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThdDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThdDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThdDFT.DisplayFormat = "0.##"
        Me.ThdDFT.Enabled = False
        Me.ThdDFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ThdDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThdDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ThdDFT, True)
        Me.ThdDFT.Increment = 0.01R
        Me.ThdDFT.Location = New System.Drawing.Point(220, 10)
        Me.ThdDFT.MaxValue = 1.0R
        Me.ThdDFT.MinValue = 0.01R
        Me.ThdDFT.Name = "ThdDFT"
        Me.ThdDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ThdDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Harmonics", "dradaRio", "Range: 0.01 To 1", Nothing, CType(resources.GetObject("ThdDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.ThdDFT.TabIndex = 24
        Me.ThdDFT.Value = 1.0R
        Me.ThdDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThdDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThdDFT.WatermarkText = "THD DF"
        '
        'eDTabControl
        '
        eDTabControl.AllowPageReorder = False
        eDTabControl.Bar.BarMinimumHeight = 45
        eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        eDTabControl.Location = New System.Drawing.Point(0, 0)
        eDTabControl.Name = "eDTabControl"
        eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.T1TabT, Me.T2TabT})
        eDTabControl.SelectedIndex = 0
        eDTabControl.Size = New System.Drawing.Size(799, 452)
        eDTabControl.Stack.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        eDTabControl.Stack.StackAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
    End Sub
End Class
