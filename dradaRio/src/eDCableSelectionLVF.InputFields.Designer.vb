Imports DevComponents.Editors
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon.KryptonRibbon
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Telerik.WinControls.UI
Imports Microsoft.VisualBasic.PowerPacks.DataRepeater
Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.OverAllDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverAllDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OverAllDFT, True)
        Me.OverAllDFT.Increment = 1.0R
        Me.OverAllDFT.Location = New System.Drawing.Point(320, 70)
        Me.OverAllDFT.MaxValue = 1000.0R
        Me.OverAllDFT.MinValue = -1.0R
        Me.OverAllDFT.Name = "OverAllDFT"
        Me.OverAllDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OverAllDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 1 To 1100 Volts", Nothing, CType(resources.GetObject("OverAllDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.OverAllDFT.TabIndex = 25
        Me.OverAllDFT.Value = 1.0R
        Me.OverAllDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverAllDFT.WatermarkText = "Selected DF"
        '
        'InstalationMethodT
        '
        Me.InstalationMethodT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstalationMethodT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InstalationMethodT.DisplayMember = "Text"
        Me.InstalationMethodT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InstalationMethodT.DropDownHeight = 100
        Me.InstalationMethodT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InstalationMethodT.DropDownWidth = 150
        Me.InstalationMethodT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InstalationMethodT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationMethodT.ForeColor = System.Drawing.Color.Blue
        Me.InstalationMethodT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InstalationMethodT, True)
        Me.InstalationMethodT.IntegralHeight = False
        Me.InstalationMethodT.ItemHeight = 17
        Me.InstalationMethodT.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6, Me.ComboItem7})
        Me.InstalationMethodT.Location = New System.Drawing.Point(120, 10)
        Me.InstalationMethodT.Name = "InstalationMethodT"
        Me.InstalationMethodT.Size = New System.Drawing.Size(80, 23)
        Me.InstalationMethodT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.InstalationMethodT, New DevComponents.DotNetBar.SuperTooltipInfo("Cable Installation Method", "dradaRio", "Options:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ground / Duct / Air", Nothing, CType(resources.GetObject("InstalationMethodT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.InstalationMethodT.TabIndex = 15
        Me.InstalationMethodT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InstalationMethodT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationMethodT.WatermarkText = "Installation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Method"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Ground"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Duct"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Air"
        '
        'GroupFactorDFT
        '
        Me.GroupFactorDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupFactorDFT.ButtonCustom.Visible = True
        Me.GroupFactorDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GroupFactorDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupFactorDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GroupFactorDFT.DisplayFormat = "#####0.###"
        Me.GroupFactorDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupFactorDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GroupFactorDFT, True)
        Me.GroupFactorDFT.Increment = 1.0R
        Me.GroupFactorDFT.Location = New System.Drawing.Point(120, 40)
        Me.GroupFactorDFT.MaxValue = 1.0R
        Me.GroupFactorDFT.MinValue = 0.1R
        Me.GroupFactorDFT.Name = "GroupFactorDFT"
        Me.GroupFactorDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.GroupFactorDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Cable Installation Grouping Factor", "dradaRio", "Select From Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Input Range (Manual): 0.1 To 1.0", Nothing, CType(resources.GetObject("GroupFactorDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.GroupFactorDFT.TabIndex = 20
        Me.GroupFactorDFT.Value = 1.0R
        Me.GroupFactorDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GroupFactorDFT.WatermarkText = "Operating  Load"
        '
        'SoilDFT
        '
        Me.SoilDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoilDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SoilDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SoilDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SoilDFT.DisplayFormat = "###0.###"
        Me.SoilDFT.Enabled = False
        Me.SoilDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SoilDFT, True)
        Me.SoilDFT.Increment = 1.0R
        Me.SoilDFT.Location = New System.Drawing.Point(650, 40)
        Me.SoilDFT.MaxValue = 2.0R
        Me.SoilDFT.MinValue = 0.0R
        Me.SoilDFT.Name = "SoilDFT"
        Me.SoilDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SoilDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 1 To 1100 Volts", Nothing, CType(resources.GetObject("SoilDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.SoilDFT.TabIndex = 24
        Me.SoilDFT.Value = 1.0R
        Me.SoilDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SoilDFT.WatermarkText = "Operating PF"
        '
        'AmbientTempT
        '
        Me.AmbientTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayMember = "Text"
        Me.AmbientTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AmbientTempT.DropDownHeight = 100
        Me.AmbientTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmbientTempT.DropDownWidth = 150
        Me.AmbientTempT.Enabled = False
        Me.AmbientTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempT, True)
        Me.AmbientTempT.IntegralHeight = False
        Me.AmbientTempT.ItemHeight = 17
        Me.AmbientTempT.Location = New System.Drawing.Point(320, 10)
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 23)
        Me.AmbientTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temperature In ° C.", "dradaRio", "Applicable For Cable Installation In Air" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Temperature From List", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.AmbientTempT.TabIndex = 16
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.WatermarkText = "Ambient Temp"
        '
        'SoilThermalT
        '
        Me.SoilThermalT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SoilThermalT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SoilThermalT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SoilThermalT.DisplayMember = "Text"
        Me.SoilThermalT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SoilThermalT.DropDownHeight = 100
        Me.SoilThermalT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SoilThermalT.DropDownWidth = 150
        Me.SoilThermalT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SoilThermalT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilThermalT.ForeColor = System.Drawing.Color.Blue
        Me.SoilThermalT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SoilThermalT, True)
        Me.SoilThermalT.IntegralHeight = False
        Me.SoilThermalT.ItemHeight = 17
        Me.SoilThermalT.Location = New System.Drawing.Point(570, 40)
        Me.SoilThermalT.Name = "SoilThermalT"
        Me.SoilThermalT.Size = New System.Drawing.Size(80, 23)
        Me.SoilThermalT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.SoilThermalT, New DevComponents.DotNetBar.SuperTooltipInfo("Soil Thermal Resistivity In ° C.-cm/W", "dradaRio", "Applicable For Cable Installation In Ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Soil Thermal Resistivity From List", Nothing, CType(resources.GetObject("SoilThermalT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.SoilThermalT.TabIndex = 23
        Me.SoilThermalT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SoilThermalT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilThermalT.WatermarkText = "Soil Thermal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistivity"
        '
        'SelectedDFT
        '
        Me.SelectedDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelectedDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SelectedDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SelectedDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SelectedDFT.DisplayFormat = "0.###"
        Me.SelectedDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SelectedDFT, True)
        Me.SelectedDFT.Increment = 1.0R
        Me.SelectedDFT.Location = New System.Drawing.Point(570, 70)
        Me.SelectedDFT.MaxValue = 1.0R
        Me.SelectedDFT.MinValue = 0.1R
        Me.SelectedDFT.Name = "SelectedDFT"
        Me.SelectedDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SelectedDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Selected Derating Factor", "dradaRio", "(Overiding Calculated DF)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Input Range: 0.1 To 1.0", Nothing, CType(resources.GetObject("SelectedDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.SelectedDFT.TabIndex = 26
        Me.SelectedDFT.Value = 1.0R
        Me.SelectedDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SelectedDFT.WatermarkText = "Selected DF"
        '
        'AmbientTempDFT
        '
        Me.AmbientTempDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbientTempDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmbientTempDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempDFT.DisplayFormat = "###0.###"
        Me.AmbientTempDFT.Enabled = False
        Me.AmbientTempDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempDFT, True)
        Me.AmbientTempDFT.Increment = 1.0R
        Me.AmbientTempDFT.Location = New System.Drawing.Point(400, 10)
        Me.AmbientTempDFT.MaxValue = 2.0R
        Me.AmbientTempDFT.MinValue = 0.0R
        Me.AmbientTempDFT.Name = "AmbientTempDFT"
        Me.AmbientTempDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 1 To 1100 Volts", Nothing, CType(resources.GetObject("AmbientTempDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.AmbientTempDFT.TabIndex = 17
        Me.AmbientTempDFT.Value = 1.0R
        Me.AmbientTempDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempDFT.WatermarkText = "Operating PF"
        '
        'GroundDFT
        '
        Me.GroundDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroundDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GroundDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroundDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GroundDFT.DisplayFormat = "###0.###"
        Me.GroundDFT.Enabled = False
        Me.GroundDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroundDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GroundDFT, True)
        Me.GroundDFT.Increment = 1.0R
        Me.GroundDFT.Location = New System.Drawing.Point(650, 10)
        Me.GroundDFT.MaxValue = 2.0R
        Me.GroundDFT.MinValue = 0.0R
        Me.GroundDFT.Name = "GroundDFT"
        Me.GroundDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.GroundDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 1 To 1100 Volts", Nothing, CType(resources.GetObject("GroundDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.GroundDFT.TabIndex = 19
        Me.GroundDFT.Value = 1.0R
        Me.GroundDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GroundDFT.WatermarkText = "Operating PF"
        '
        'GroundTempT
        '
        Me.GroundTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GroundTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroundTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GroundTempT.DisplayMember = "Text"
        Me.GroundTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GroundTempT.DropDownHeight = 100
        Me.GroundTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroundTempT.DropDownWidth = 150
        Me.GroundTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.GroundTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroundTempT.ForeColor = System.Drawing.Color.Blue
        Me.GroundTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.GroundTempT, True)
        Me.GroundTempT.IntegralHeight = False
        Me.GroundTempT.ItemHeight = 17
        Me.GroundTempT.Location = New System.Drawing.Point(570, 10)
        Me.GroundTempT.Name = "GroundTempT"
        Me.GroundTempT.Size = New System.Drawing.Size(80, 23)
        Me.GroundTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.GroundTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ground Temperature In Deg. C.", "dradaRio", "Applicable For Cable Installation In Ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Temperature From List", Nothing, CType(resources.GetObject("GroundTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.GroundTempT.TabIndex = 18
        Me.GroundTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GroundTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroundTempT.WatermarkText = "Ground Temp"
        '
        'LayingDepthT
        '
        Me.LayingDepthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LayingDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LayingDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LayingDepthT.DisplayMember = "Text"
        Me.LayingDepthT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LayingDepthT.DropDownHeight = 100
        Me.LayingDepthT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayingDepthT.DropDownWidth = 150
        Me.LayingDepthT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LayingDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayingDepthT.ForeColor = System.Drawing.Color.Blue
        Me.LayingDepthT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LayingDepthT, True)
        Me.LayingDepthT.IntegralHeight = False
        Me.LayingDepthT.ItemHeight = 17
        Me.LayingDepthT.Location = New System.Drawing.Point(320, 40)
        Me.LayingDepthT.Name = "LayingDepthT"
        Me.LayingDepthT.Size = New System.Drawing.Size(80, 23)
        Me.LayingDepthT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.LayingDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Cable Laying Depth", "dradaRio", "Applicable For Cable Installation In Ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Depth From List", Nothing, CType(resources.GetObject("LayingDepthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.LayingDepthT.TabIndex = 21
        Me.LayingDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LayingDepthT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayingDepthT.WatermarkText = "Laying Depth"
        '
        'LayingDFT
        '
        Me.LayingDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LayingDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LayingDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LayingDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LayingDFT.DisplayFormat = "###0.###"
        Me.LayingDFT.Enabled = False
        Me.LayingDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayingDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LayingDFT, True)
        Me.LayingDFT.Increment = 1.0R
        Me.LayingDFT.Location = New System.Drawing.Point(400, 40)
        Me.LayingDFT.MaxValue = 2.0R
        Me.LayingDFT.MinValue = 0.0R
        Me.LayingDFT.Name = "LayingDFT"
        Me.LayingDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LayingDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 1 To 1100 Volts", Nothing, CType(resources.GetObject("LayingDFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.LayingDFT.TabIndex = 22
        Me.LayingDFT.Value = 1.0R
        Me.LayingDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LayingDFT.WatermarkText = "Operating PF"
        '
        'TripTimeT
        '
        Me.TripTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TripTimeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TripTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TripTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TripTimeT.DisplayFormat = "0.###"
        Me.TripTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTimeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TripTimeT, True)
        Me.TripTimeT.Increment = 1.0R
        Me.TripTimeT.Location = New System.Drawing.Point(250, 10)
        Me.TripTimeT.MaxValue = 3.0R
        Me.TripTimeT.MinValue = 0.001R
        Me.TripTimeT.Name = "TripTimeT"
        Me.TripTimeT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TripTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Trip Time Of Tripping Device On Input Of Cable", "dradaRio", "Input Range: 0.001 To 3 Second", Nothing, CType(resources.GetObject("TripTimeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.TripTimeT.TabIndex = 14
        Me.TripTimeT.Value = 0.1R
        Me.TripTimeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TripTimeT.WatermarkText = "Operating PF"
        '
        'SCCurrentT
        '
        Me.SCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentT.DisplayFormat = "##0.###"
        Me.SCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentT, True)
        Me.SCCurrentT.Increment = 1.0R
        Me.SCCurrentT.Location = New System.Drawing.Point(100, 10)
        Me.SCCurrentT.MaxValue = 200.0R
        Me.SCCurrentT.MinValue = 0.001R
        Me.SCCurrentT.Name = "SCCurrentT"
        Me.SCCurrentT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Input Range: 0.001 To 200 kA", Nothing, CType(resources.GetObject("SCCurrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.SCCurrentT.TabIndex = 13
        Me.SCCurrentT.Value = 5.0R
        Me.SCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentT.WatermarkText = "Operating  Load"
        '
        'NominalVoltageDropLimitT
        '
        Me.NominalVoltageDropLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalVoltageDropLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropLimitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropLimitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropLimitT.DisplayFormat = "#0.##"
        Me.NominalVoltageDropLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropLimitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NominalVoltageDropLimitT, True)
        Me.NominalVoltageDropLimitT.Increment = 1.0R
        Me.NominalVoltageDropLimitT.Location = New System.Drawing.Point(120, 10)
        Me.NominalVoltageDropLimitT.MaxValue = 25.0R
        Me.NominalVoltageDropLimitT.MinValue = 0.01R
        Me.NominalVoltageDropLimitT.Name = "NominalVoltageDropLimitT"
        Me.NominalVoltageDropLimitT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NominalVoltageDropLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Nominal Voltage Drop Limit (Allowed Voltage Drop In Cable)", "dradaRio", "Input Range: 0.01 To 25", Nothing, CType(resources.GetObject("NominalVoltageDropLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.NominalVoltageDropLimitT.TabIndex = 11
        Me.NominalVoltageDropLimitT.Value = 5.0R
        Me.NominalVoltageDropLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NominalVoltageDropLimitT.WatermarkText = "Operating  Load"
        '
        'CableLengthT
        '
        Me.CableLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableLengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CableLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CableLengthT.DisplayFormat = "###0.##"
        Me.CableLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CableLengthT, True)
        Me.CableLengthT.Increment = 1.0R
        Me.CableLengthT.Location = New System.Drawing.Point(290, 10)
        Me.CableLengthT.MaxValue = 9999.0R
        Me.CableLengthT.MinValue = 1.0R
        Me.CableLengthT.Name = "CableLengthT"
        Me.CableLengthT.Size = New System.Drawing.Size(60, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CableLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length Of Cable", "dradaRio", "Input Range: 1 To 9999", Nothing, CType(resources.GetObject("CableLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.CableLengthT.TabIndex = 12
        Me.CableLengthT.Value = 10.0R
        Me.CableLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableLengthT.WatermarkText = "Operating PF"
        '
        'OperatingPFT
        '
        Me.OperatingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OperatingPFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingPFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingPFT.DisplayFormat = "0.###"
        Me.OperatingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingPFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingPFT, True)
        Me.OperatingPFT.Increment = 1.0R
        Me.OperatingPFT.Location = New System.Drawing.Point(570, 10)
        Me.OperatingPFT.MaxValue = 1.0R
        Me.OperatingPFT.MinValue = 0.001R
        Me.OperatingPFT.Name = "OperatingPFT"
        Me.OperatingPFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Power Factor Of Load", "dradaRio", "Input Range: 0.001 To 1.0", Nothing, CType(resources.GetObject("OperatingPFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.OperatingPFT.TabIndex = 10
        Me.OperatingPFT.Value = 0.8R
        Me.OperatingPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingPFT.WatermarkText = "Operating PF"
        '
        'UnitT
        '
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownHeight = 100
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.DropDownWidth = 150
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
        Me.UnitT.IntegralHeight = False
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem46, Me.ComboItem47, Me.ComboItem48})
        Me.UnitT.Location = New System.Drawing.Point(400, 10)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(70, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.UnitT.TabIndex = 9
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Operating Load Unit"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "KW"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "HP"
        '
        'ComboItem46
        '
        Me.ComboItem46.Text = "KVA"
        '
        'ComboItem47
        '
        Me.ComboItem47.Text = "KVAR"
        '
        'ComboItem48
        '
        Me.ComboItem48.Text = "AMP"
        '
        'OperatingLoadT
        '
        Me.OperatingLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingLoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OperatingLoadT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingLoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingLoadT.DisplayFormat = "#####0.###"
        Me.OperatingLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingLoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingLoadT, True)
        Me.OperatingLoadT.Increment = 1.0R
        Me.OperatingLoadT.Location = New System.Drawing.Point(320, 10)
        Me.OperatingLoadT.MaxValue = 10000.0R
        Me.OperatingLoadT.MinValue = 0.001R
        Me.OperatingLoadT.Name = "OperatingLoadT"
        Me.OperatingLoadT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Load", "dradaRio", "Input Range: 0.001 To 10000", Nothing, CType(resources.GetObject("OperatingLoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.OperatingLoadT.TabIndex = 8
        Me.OperatingLoadT.Value = 100.0R
        Me.OperatingLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingLoadT.WatermarkText = "Operating  Load"
        '
        'OperatingVoltageT
        '
        Me.OperatingVoltageT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingVoltageT.DisplayMember = "Text"
        Me.OperatingVoltageT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OperatingVoltageT.DropDownHeight = 100
        Me.OperatingVoltageT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperatingVoltageT.DropDownWidth = 150
        Me.OperatingVoltageT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OperatingVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.OperatingVoltageT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageT, True)
        Me.OperatingVoltageT.IntegralHeight = False
        Me.OperatingVoltageT.ItemHeight = 17
        Me.OperatingVoltageT.Location = New System.Drawing.Point(120, 10)
        Me.OperatingVoltageT.Name = "OperatingVoltageT"
        Me.OperatingVoltageT.Size = New System.Drawing.Size(80, 23)
        Me.OperatingVoltageT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Nominal Operating Voltage Of Cable", "dradaRio", "Select From List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Update Database of Voltage From Library in case of Unavailability of Data)", Nothing, CType(resources.GetObject("OperatingVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.OperatingVoltageT.TabIndex = 7
        Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.WatermarkText = "Operating Voltage"
        '
        'PhaseT
        '
        Me.PhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseT.DisplayMember = "Text"
        Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseT.DropDownHeight = 100
        Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseT.DropDownWidth = 150
        Me.PhaseT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseT, True)
        Me.PhaseT.IntegralHeight = False
        Me.PhaseT.ItemHeight = 17
        Me.PhaseT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.PhaseT.Location = New System.Drawing.Point(570, 40)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "1-Phase Or 3-Phase Cable", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.PhaseT.TabIndex = 6
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "1"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "3"
        '
        'ArmourT
        '
        Me.ArmourT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourT.DisplayMember = "Text"
        Me.ArmourT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourT.DropDownHeight = 100
        Me.ArmourT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourT.DropDownWidth = 150
        Me.ArmourT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourT, True)
        Me.ArmourT.IntegralHeight = False
        Me.ArmourT.ItemHeight = 17
        Me.ArmourT.Location = New System.Drawing.Point(320, 40)
        Me.ArmourT.Name = "ArmourT"
        Me.ArmourT.Size = New System.Drawing.Size(80, 23)
        Me.ArmourT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.ArmourT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From The List", Nothing, CType(resources.GetObject("ArmourT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.ArmourT.TabIndex = 5
        Me.ArmourT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourT.WatermarkText = "Armour"
        '
        'CoreT
        '
        Me.CoreT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CoreT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreT.DisplayMember = "Text"
        Me.CoreT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreT.DropDownHeight = 100
        Me.CoreT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreT.DropDownWidth = 150
        Me.CoreT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CoreT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.ForeColor = System.Drawing.Color.Blue
        Me.CoreT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreT, True)
        Me.CoreT.IntegralHeight = False
        Me.CoreT.ItemHeight = 17
        Me.CoreT.Location = New System.Drawing.Point(120, 40)
        Me.CoreT.Name = "CoreT"
        Me.CoreT.Size = New System.Drawing.Size(80, 23)
        Me.CoreT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.CoreT, New DevComponents.DotNetBar.SuperTooltipInfo("Cables Core", "dradaRio", "Select Cable Cores:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1C    (1-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2C    (1" &
                "-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3C    (1-Phase / 3-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.5C (3-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4C    (4-Phase)", Nothing, CType(resources.GetObject("CoreT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.CoreT.TabIndex = 4
        Me.CoreT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.WatermarkText = "Core"
        '
        'ArmourTypeT
        '
        Me.ArmourTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTypeT.DisplayMember = "Text"
        Me.ArmourTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourTypeT.DropDownHeight = 100
        Me.ArmourTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourTypeT.DropDownWidth = 150
        Me.ArmourTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourTypeT, True)
        Me.ArmourTypeT.IntegralHeight = False
        Me.ArmourTypeT.ItemHeight = 17
        Me.ArmourTypeT.Location = New System.Drawing.Point(570, 10)
        Me.ArmourTypeT.Name = "ArmourTypeT"
        Me.ArmourTypeT.Size = New System.Drawing.Size(80, 23)
        Me.ArmourTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.ArmourTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "General Tip:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Fl" &
                "at Strip"" To Be Used For Cables >  25 sqmm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For < 25 sqmm Cable Size Selection, Select ""Rou" &
                "nd Wire""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "", Nothing, CType(resources.GetObject("ArmourTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.ArmourTypeT.TabIndex = 3
        Me.ArmourTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeT.WatermarkText = "Armour Type"
        '
        'InsulationTypeT
        '
        Me.InsulationTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeT.DisplayMember = "Text"
        Me.InsulationTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeT.DropDownHeight = 100
        Me.InsulationTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeT.DropDownWidth = 150
        Me.InsulationTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeT, True)
        Me.InsulationTypeT.IntegralHeight = False
        Me.InsulationTypeT.ItemHeight = 17
        Me.InsulationTypeT.Location = New System.Drawing.Point(320, 10)
        Me.InsulationTypeT.Name = "InsulationTypeT"
        Me.InsulationTypeT.Size = New System.Drawing.Size(80, 23)
        Me.InsulationTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulationTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulation Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulationTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Blue))
        Me.InsulationTypeT.TabIndex = 2
        Me.InsulationTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.WatermarkText = "Insulation Type"
        '
        'PhaseConductorT
        '
        Me.PhaseConductorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorT.DisplayMember = "Text"
        Me.PhaseConductorT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorT.DropDownHeight = 100
        Me.PhaseConductorT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorT.DropDownWidth = 150
        Me.PhaseConductorT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
    End Sub
End Class
