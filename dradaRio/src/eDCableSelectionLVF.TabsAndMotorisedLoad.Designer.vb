Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        '
        'StartingPFT
        '
        Me.StartingPFT.Name = "StartingPFT"
        Me.StartingPFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.StartingPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Motor Starting PF", "dradaRio", "Input Range: 0.001 To 0.5", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.StartingPFT.TabIndex = 29
        Me.StartingPFT.Value = 0.2R
        Me.StartingPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StartingPFT.WatermarkText = "Starting Power Factor"
        '
        'MotorEfficiencyT
        '
        Me.MotorEfficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorEfficiencyT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorEfficiencyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MotorEfficiencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorEfficiencyT.DisplayFormat = "##0.###"
        Me.MotorEfficiencyT.Enabled = False
        Me.MotorEfficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorEfficiencyT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorEfficiencyT, True)
        Me.MotorEfficiencyT.Increment = 1.0R
        Me.MotorEfficiencyT.Location = New System.Drawing.Point(120, 10)
        Me.MotorEfficiencyT.MaxValue = 99.99R
        Me.MotorEfficiencyT.MinValue = 50.0R
        Me.MotorEfficiencyT.Name = "MotorEfficiencyT"
        Me.MotorEfficiencyT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorEfficiencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Efficiency Of Motor At Full Load", "dradaRio", "Input Range: 50% To 99.99%", Nothing, CType(resources.GetObject("MotorEfficiencyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorEfficiencyT.TabIndex = 27
        Me.MotorEfficiencyT.Value = 90.0R
        Me.MotorEfficiencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorEfficiencyT.WatermarkText = "Operating  Load"
        '
        'ThirdHarmonicPT
        '
        Me.ThirdHarmonicPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThirdHarmonicPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThirdHarmonicPT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ThirdHarmonicPT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThirdHarmonicPT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThirdHarmonicPT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThirdHarmonicPT.DisplayFormat = "0.##"
        Me.ThirdHarmonicPT.Enabled = False
        Me.ThirdHarmonicPT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ThirdHarmonicPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHarmonicPT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.ThirdHarmonicPT, True)
        Me.ThirdHarmonicPT.Increment = 0.01R
        Me.ThirdHarmonicPT.Location = New System.Drawing.Point(200, 5)
        Me.ThirdHarmonicPT.MaxValue = 50.0R
        Me.ThirdHarmonicPT.MinValue = 0.01R
        Me.ThirdHarmonicPT.Name = "ThirdHarmonicPT"
        Me.ThirdHarmonicPT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.ThirdHarmonicPT, New DevComponents.DotNetBar.SuperTooltipInfo("3rd Harmonic Current (% of Fundamental Current)", "dradaRio", "Reference Details Below", Nothing, CType(resources.GetObject("ThirdHarmonicPT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ThirdHarmonicPT.TabIndex = 24
        Me.ThirdHarmonicPT.Value = 1.0R
        Me.ThirdHarmonicPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThirdHarmonicPT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHarmonicPT.WatermarkText = "% 3rd Harmonic Current"
        '
        'MaximumCableSizeT
        '
        Me.MaximumCableSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaximumCableSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaximumCableSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaximumCableSizeT.DisplayMember = "Text"
        Me.MaximumCableSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MaximumCableSizeT.DropDownHeight = 100
        Me.MaximumCableSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaximumCableSizeT.DropDownWidth = 150
        Me.MaximumCableSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MaximumCableSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumCableSizeT.ForeColor = System.Drawing.Color.Blue
        Me.MaximumCableSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.MaximumCableSizeT, True)
        Me.MaximumCableSizeT.IntegralHeight = False
        Me.MaximumCableSizeT.ItemHeight = 17
        Me.MaximumCableSizeT.Location = New System.Drawing.Point(230, 100)
        Me.MaximumCableSizeT.Name = "MaximumCableSizeT"
        Me.MaximumCableSizeT.Size = New System.Drawing.Size(80, 23)
        Me.MaximumCableSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.MaximumCableSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("MaximumCableSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MaximumCableSizeT.TabIndex = 453
        Me.MaximumCableSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaximumCableSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumCableSizeT.WatermarkText = "Maximum Cable Size Permitted"
        '
        'MinimumCableSizeT
        '
        Me.MinimumCableSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinimumCableSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinimumCableSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinimumCableSizeT.DisplayMember = "Text"
        Me.MinimumCableSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MinimumCableSizeT.DropDownHeight = 100
        Me.MinimumCableSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinimumCableSizeT.DropDownWidth = 150
        Me.MinimumCableSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MinimumCableSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumCableSizeT.ForeColor = System.Drawing.Color.Blue
        Me.MinimumCableSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.MinimumCableSizeT, True)
        Me.MinimumCableSizeT.IntegralHeight = False
        Me.MinimumCableSizeT.ItemHeight = 17
        Me.MinimumCableSizeT.Location = New System.Drawing.Point(230, 70)
        Me.MinimumCableSizeT.Name = "MinimumCableSizeT"
        Me.MinimumCableSizeT.Size = New System.Drawing.Size(80, 23)
        Me.MinimumCableSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.MinimumCableSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Minimum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("MinimumCableSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MinimumCableSizeT.TabIndex = 452
        Me.MinimumCableSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinimumCableSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumCableSizeT.WatermarkText = "Minimum Cable Size Permitted"
        '
        'MaxNoCablesPermittedT
        '
        Me.MaxNoCablesPermittedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaxNoCablesPermittedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaxNoCablesPermittedT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MaxNoCablesPermittedT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaxNoCablesPermittedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaxNoCablesPermittedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaxNoCablesPermittedT.DisplayFormat = "0.##"
        Me.MaxNoCablesPermittedT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.MaxNoCablesPermittedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxNoCablesPermittedT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MaxNoCablesPermittedT, True)
        Me.MaxNoCablesPermittedT.Increment = 0.01R
        Me.MaxNoCablesPermittedT.Location = New System.Drawing.Point(230, 40)
        Me.MaxNoCablesPermittedT.MaxValue = 50.0R
        Me.MaxNoCablesPermittedT.MinValue = 1.0R
        Me.MaxNoCablesPermittedT.Name = "MaxNoCablesPermittedT"
        Me.MaxNoCablesPermittedT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MaxNoCablesPermittedT, New DevComponents.DotNetBar.SuperTooltipInfo("No. Of Cables", "dradaRio", "Max. quantity of Cables Permitted In The Calculation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 1 To 99", Nothing, CType(resources.GetObject("MaxNoCablesPermittedT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MaxNoCablesPermittedT.TabIndex = 451
        Me.MaxNoCablesPermittedT.Value = 10.0R
        Me.MaxNoCablesPermittedT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaxNoCablesPermittedT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxNoCablesPermittedT.WatermarkText = "% 3rd Harmonic Current"
        '
        'SwitchGearDFT
        '
        Me.SwitchGearDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchGearDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SwitchGearDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearDFT.DisplayFormat = "##0.###"
        Me.SwitchGearDFT.Enabled = False
        Me.SwitchGearDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearDFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SwitchGearDFT, True)
        Me.SwitchGearDFT.Increment = 1.0R
        Me.SwitchGearDFT.Location = New System.Drawing.Point(130, 40)
        Me.SwitchGearDFT.MaxValue = 1.0R
        Me.SwitchGearDFT.MinValue = 0.001R
        Me.SwitchGearDFT.Name = "SwitchGearDFT"
        Me.SwitchGearDFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SwitchGearDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Switchgear Derating Factor", "dradaRio", "Refer Manufacturer's Temperature Deration Chart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Input Range: 0.5 To 1.0", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SwitchGearDFT.TabIndex = 456
        Me.SwitchGearDFT.Value = 0.8R
        Me.SwitchGearDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearDFT.WatermarkText = "Derated Factor"
        '
        'SwitchGearT
        '
        Me.SwitchGearT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SwitchGearT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.DisplayMember = "Text"
        Me.SwitchGearT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SwitchGearT.DropDownHeight = 100
        Me.SwitchGearT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SwitchGearT.DropDownWidth = 150
        Me.SwitchGearT.Enabled = False
        Me.SwitchGearT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SwitchGearT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.ForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.SwitchGearT, True)
        Me.SwitchGearT.IntegralHeight = False
        Me.SwitchGearT.ItemHeight = 17
        Me.SwitchGearT.Location = New System.Drawing.Point(130, 10)
        Me.SwitchGearT.Name = "SwitchGearT"
        Me.SwitchGearT.Size = New System.Drawing.Size(80, 23)
        Me.SwitchGearT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.SwitchGearT, New DevComponents.DotNetBar.SuperTooltipInfo("Protecting Switchgear On Input Of Cable", "dradaRio", "Select Type Of Switchgear From List", Nothing, CType(resources.GetObject("SwitchGearT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SwitchGearT.TabIndex = 455
        Me.SwitchGearT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.WatermarkText = "SwitchGear"
        '
        'SupplierT
        '
        Me.SupplierT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SupplierT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierT.DisplayMember = "Text"
        Me.SupplierT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SupplierT.DropDownHeight = 100
        Me.SupplierT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierT.DropDownWidth = 150
        Me.SupplierT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SupplierT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierT.ForeColor = System.Drawing.Color.Blue
        Me.SupplierT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.SupplierT, True)
        Me.SupplierT.IntegralHeight = False
        Me.SupplierT.ItemHeight = 17
        Me.SupplierT.Location = New System.Drawing.Point(230, 130)
        Me.SupplierT.Name = "SupplierT"
        Me.SupplierT.Size = New System.Drawing.Size(80, 23)
        Me.SupplierT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.SupplierT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("SupplierT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SupplierT.TabIndex = 454
        Me.SupplierT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SupplierT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierT.WatermarkText = "Maximum Cable Size Permitted"
        '
        'MinNoCablesPermittedT
        '
        Me.MinNoCablesPermittedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinNoCablesPermittedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinNoCablesPermittedT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MinNoCablesPermittedT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinNoCablesPermittedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinNoCablesPermittedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinNoCablesPermittedT.DisplayFormat = "0.##"
        Me.MinNoCablesPermittedT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.MinNoCablesPermittedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinNoCablesPermittedT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MinNoCablesPermittedT, True)
        Me.MinNoCablesPermittedT.Increment = 0.01R
        Me.MinNoCablesPermittedT.Location = New System.Drawing.Point(230, 10)
        Me.MinNoCablesPermittedT.MaxValue = 50.0R
        Me.MinNoCablesPermittedT.MinValue = 1.0R
        Me.MinNoCablesPermittedT.Name = "MinNoCablesPermittedT"
        Me.MinNoCablesPermittedT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MinNoCablesPermittedT, New DevComponents.DotNetBar.SuperTooltipInfo("No. Of Cables", "dradaRio", "Max. quantity of Cables Permitted In The Calculation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 1 To 99", Nothing, CType(resources.GetObject("MinNoCablesPermittedT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MinNoCablesPermittedT.TabIndex = 450
        Me.MinNoCablesPermittedT.Value = 1.0R
        Me.MinNoCablesPermittedT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinNoCablesPermittedT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinNoCablesPermittedT.WatermarkText = "% 3rd Harmonic Current"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        '
        'eDTabControl.Bar
        '
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        '
        'eDTabControl.Button
        '
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.CompareTabT, Me.ConfiTabT, Me.T1TabT, Me.T2TabT, Me.T3TabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(809, 541)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.MotorisedLoadG)
        Me.InputTabT.Controls.Add(Me.eDCalculationOptionsHG)
        Me.InputTabT.Controls.Add(Me.eDHarmonicsLoadDetailsHG)
        Me.InputTabT.Controls.Add(Me.eDPDConfigurastonHG)
        Me.InputTabT.Controls.Add(Me.DeratingFactorG)
        Me.InputTabT.Controls.Add(Me.ShortCircuitRatingG)
        Me.InputTabT.Controls.Add(Me.NominalVoltageDropG)
        Me.InputTabT.Controls.Add(Me.CurrentCarringCapacityG)
        Me.InputTabT.Controls.Add(Me.CableConfigurationG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(759, 539)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'MotorisedLoadG
        '
        Me.MotorisedLoadG.AllowButtonSpecToolTips = True
        Me.MotorisedLoadG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.MotorisedCB})
        Me.MotorisedLoadG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.MotorisedLoadG.HeaderVisibleSecondary = False
        Me.MotorisedLoadG.Location = New System.Drawing.Point(10, 400)
        Me.MotorisedLoadG.Name = "MotorisedLoadG"
        '
        'MotorisedLoadG.Panel
        '
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StartingVoltageDropLimitT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.InrushAmpT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.LoadFactorT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StarterT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StartingPFT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.MotorEfficiencyT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel99)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel98)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel33)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel32)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel31)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel29)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel28)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel100)
        Me.MotorisedLoadG.Size = New System.Drawing.Size(740, 100)
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadG.TabIndex = 653
        Me.MotorisedLoadG.Tag = ""
        Me.MotorisedLoadG.ValuesPrimary.Heading = "Motorised Load Calculation"
        Me.MotorisedLoadG.ValuesPrimary.Image = Nothing
        Me.MotorisedLoadG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'MotorisedCB
        '
        Me.MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.MotorisedCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.MotorisedCB.Image = CType(resources.GetObject("MotorisedCB.Image"), System.Drawing.Image)
        Me.MotorisedCB.ToolTipBody = "Select In Case Of Motorised Load"
        Me.MotorisedCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.MotorisedCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.MotorisedCB.ToolTipTitle = "dradaRio"
        Me.MotorisedCB.UniqueName = "F81CEDE0000441FE788C7697FF2B2DA2"
        '
        'KryptonLabel99
        '
        Me.KryptonLabel99.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel99.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel99.Location = New System.Drawing.Point(200, 40)
        Me.KryptonLabel99.Name = "KryptonLabel99"
        Me.KryptonLabel99.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel99.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel99.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel99.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel99.TabIndex = 456
        Me.KryptonLabel99.Values.Text = "%"
        '
        'KryptonLabel98
        '
        Me.KryptonLabel98.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel98.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel98.Location = New System.Drawing.Point(200, 10)
        Me.KryptonLabel98.Name = "KryptonLabel98"
        Me.KryptonLabel98.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel98.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel98.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel98.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel98.TabIndex = 455
        Me.KryptonLabel98.Values.Text = "%"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(98, 33)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 454
        Me.KryptonLabel33.Values.Text = "Starting Voltage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel32.Location = New System.Drawing.Point(220, 40)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 452
        Me.KryptonLabel32.Values.Text = "Inrush Amp"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel31.Location = New System.Drawing.Point(480, 40)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 450
        Me.KryptonLabel31.Values.Text = "Load Factor"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel29.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(91, 33)
        Me.KryptonLabel29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 448
        Me.KryptonLabel29.Values.Text = "Starting Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel28.Location = New System.Drawing.Point(220, 10)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(48, 18)
        Me.KryptonLabel28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 256
        Me.KryptonLabel28.Values.Text = "Starter"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(97, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 254
        Me.KryptonLabel12.Values.Text = "Motor Efficiency"
        '
        'KryptonLabel100
        '
        Me.KryptonLabel100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel100.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel100.Location = New System.Drawing.Point(399, 38)
        Me.KryptonLabel100.Name = "KryptonLabel100"
        Me.KryptonLabel100.Size = New System.Drawing.Size(68, 33)
        Me.KryptonLabel100.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel100.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel100.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel100.TabIndex = 458
        Me.KryptonLabel100.Values.Text = "x of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FL Current"
        '
        'eDCalculationOptionsHG
        '
        Me.eDCalculationOptionsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.eDCalculationOptionsHG.HeaderVisibleSecondary = False
        Me.eDCalculationOptionsHG.Location = New System.Drawing.Point(510, 510)
        Me.eDCalculationOptionsHG.Name = "eDCalculationOptionsHG"
        Me.eDCalculationOptionsHG.Size = New System.Drawing.Size(240, 22)
        Me.eDCalculationOptionsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationOptionsHG.TabIndex = 474
        Me.eDCalculationOptionsHG.Tag = ""
        Me.eDCalculationOptionsHG.ValuesPrimary.Heading = "Calculation Options"
        Me.eDCalculationOptionsHG.ValuesPrimary.Image = CType(resources.GetObject("eDCalculationOptionsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCalculationOptionsHG.ValuesSecondary.Heading = ""
        '
        'eDHarmonicsLoadDetailsHG
        '
        Me.eDHarmonicsLoadDetailsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.eDHarmonicsLoadDetailsHG.HeaderVisibleSecondary = False
        Me.eDHarmonicsLoadDetailsHG.Location = New System.Drawing.Point(260, 510)
        Me.eDHarmonicsLoadDetailsHG.Name = "eDHarmonicsLoadDetailsHG"
        Me.eDHarmonicsLoadDetailsHG.Size = New System.Drawing.Size(240, 22)
        Me.eDHarmonicsLoadDetailsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.TabIndex = 473
        Me.eDHarmonicsLoadDetailsHG.Tag = ""
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Heading = "Harmonics Load Details"
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Image = CType(resources.GetObject("eDHarmonicsLoadDetailsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDHarmonicsLoadDetailsHG.ValuesSecondary.Heading = ""
        '
        'eDPDConfigurastonHG
        '
        Me.eDPDConfigurastonHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.eDPDConfigurastonHG.HeaderVisibleSecondary = False
        Me.eDPDConfigurastonHG.Location = New System.Drawing.Point(10, 510)
        Me.eDPDConfigurastonHG.Name = "eDPDConfigurastonHG"
        Me.eDPDConfigurastonHG.Size = New System.Drawing.Size(240, 22)
        Me.eDPDConfigurastonHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.TabIndex = 472
        Me.eDPDConfigurastonHG.Tag = ""
        Me.eDPDConfigurastonHG.ValuesPrimary.Heading = "Protective Device Configuration"
        Me.eDPDConfigurastonHG.ValuesPrimary.Image = CType(resources.GetObject("eDPDConfigurastonHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPDConfigurastonHG.ValuesSecondary.Heading = ""
        '
        'DeratingFactorG
        '
        Me.DeratingFactorG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.DeratingFactorG.HeaderVisibleSecondary = False
        Me.DeratingFactorG.Location = New System.Drawing.Point(10, 270)
        Me.DeratingFactorG.Name = "DeratingFactorG"
        '
        'DeratingFactorG.Panel
        '
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel18)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.DeratingFactorG.Panel.Controls.Add(Me.OverAllDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.InstalationMethodT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroupFactorDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SoilDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.AmbientTempT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SoilThermalT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel24)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SelectedDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.DeratingFactorG.Panel.Controls.Add(Me.AmbientTempDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroundDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroundTempT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.LayingDepthT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel22)
        Me.DeratingFactorG.Panel.Controls.Add(Me.LayingDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel23)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.DeratingFactorG.Size = New System.Drawing.Size(740, 120)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.TabIndex = 470
        Me.DeratingFactorG.Tag = ""
    End Sub

End Class
