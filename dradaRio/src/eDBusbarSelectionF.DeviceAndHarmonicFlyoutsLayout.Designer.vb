Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
        Me.LabelX7.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX7.Location = New System.Drawing.Point(10, 130)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(110, 18)
        Me.LabelX7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.TabIndex = 420
        Me.LabelX7.Values.Text = "Busbar Resistance"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(270, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 33)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 485
        Me.Label17.Values.Text = "Internal Earth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conductor Area"
        '
        'IEartCondCossAreaTT
        '
        Me.IEartCondCossAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IEartCondCossAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IEartCondCossAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IEartCondCossAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IEartCondCossAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.IEartCondCossAreaTT.DisplayFormat = "#######0.##"
        Me.IEartCondCossAreaTT.Enabled = False
        Me.IEartCondCossAreaTT.Increment = 1.0R
        Me.IEartCondCossAreaTT.Location = New System.Drawing.Point(380, 50)
        Me.IEartCondCossAreaTT.MinValue = -1.7976R
        Me.IEartCondCossAreaTT.Name = "IEartCondCossAreaTT"
        Me.IEartCondCossAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.IEartCondCossAreaTT.TabIndex = 441
        Me.IEartCondCossAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.IEartCondCossAreaTT.WatermarkText = "Internal Earth Conductor Area"
        '
        'OverallHeightTT
        '
        Me.OverallHeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallHeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallHeightTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallHeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallHeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallHeightTT.DisplayFormat = "#######0.##"
        Me.OverallHeightTT.Enabled = False
        Me.OverallHeightTT.Increment = 1.0R
        Me.OverallHeightTT.Location = New System.Drawing.Point(630, 50)
        Me.OverallHeightTT.MinValue = -1.7976R
        Me.OverallHeightTT.Name = "OverallHeightTT"
        Me.OverallHeightTT.Size = New System.Drawing.Size(80, 22)
        Me.OverallHeightTT.TabIndex = 477
        Me.OverallHeightTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverallHeightTT.WatermarkText = "Overall Height"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(270, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 486
        Me.Label20.Values.Text = "Weight"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(220, 130)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 422
        Me.Label33.Values.Text = "µΩ/Mtr"
        '
        'BusbarResistanceTT
        '
        Me.BusbarResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarResistanceTT.DisplayFormat = "#######0.#########"
        Me.BusbarResistanceTT.Enabled = False
        Me.BusbarResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarResistanceTT.Increment = 1.0R
        Me.BusbarResistanceTT.Location = New System.Drawing.Point(140, 130)
        Me.BusbarResistanceTT.MinValue = -1.7976R
        Me.BusbarResistanceTT.Name = "BusbarResistanceTT"
        Me.BusbarResistanceTT.Size = New System.Drawing.Size(80, 22)
        Me.BusbarResistanceTT.TabIndex = 421
        Me.BusbarResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarResistanceTT.WatermarkText = "Busbar Resistance"
        '
        'EEartCondCossAreaTT
        '
        Me.EEartCondCossAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EEartCondCossAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EEartCondCossAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EEartCondCossAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EEartCondCossAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EEartCondCossAreaTT.DisplayFormat = "#######0.##"
        Me.EEartCondCossAreaTT.Enabled = False
        Me.EEartCondCossAreaTT.Increment = 1.0R
        Me.EEartCondCossAreaTT.Location = New System.Drawing.Point(140, 170)
        Me.EEartCondCossAreaTT.MinValue = -1.7976R
        Me.EEartCondCossAreaTT.Name = "EEartCondCossAreaTT"
        Me.EEartCondCossAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.EEartCondCossAreaTT.TabIndex = 455
        Me.EEartCondCossAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EEartCondCossAreaTT.WatermarkText = "External Earth Conductor Dimension"
        '
        'T2TabT
        '
        Me.T2TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T2TabT.Controls.Add(Me.eDProtectedDeviceFlyPanel)
        Me.T2TabT.Controls.Add(Me.eDHarmonicFlyPanel)
        Me.T2TabT.Controls.Add(Me.eDSelectBusbarDGT)
        Me.T2TabT.Flags = 65534
        Me.T2TabT.LastVisibleSet = True
        Me.T2TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T2TabT.Name = "T2TabT"
        Me.T2TabT.Size = New System.Drawing.Size(749, 450)
        Me.T2TabT.Text = "2"
        Me.T2TabT.ToolTipTitle = "Page ToolTip"
        Me.T2TabT.UniqueName = "F41757E7B4C74C474F925D6381B7F37D"
        Me.T2TabT.Visible = False
        '
        'eDProtectedDeviceFlyPanel
        '
        Me.eDProtectedDeviceFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDProtectedDeviceFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDProtectedDeviceFlyPanel.IsSplitterFixed = True
        Me.eDProtectedDeviceFlyPanel.Location = New System.Drawing.Point(21, 120)
        Me.eDProtectedDeviceFlyPanel.Name = "eDProtectedDeviceFlyPanel"
        Me.eDProtectedDeviceFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDProtectedDeviceFlyPanel.Panel1
        '
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.eDProtectedDeviceFlyOutCloseB)
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDProtectedDeviceFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDProtectedDeviceFlyPanel.Panel2
        '
        Me.eDProtectedDeviceFlyPanel.Panel2.Controls.Add(Me.ProtectiveDeviceConfigurationG)
        Me.eDProtectedDeviceFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Size = New System.Drawing.Size(310, 93)
        Me.eDProtectedDeviceFlyPanel.SplitterDistance = 25
        Me.eDProtectedDeviceFlyPanel.SplitterWidth = 0
        Me.eDProtectedDeviceFlyPanel.TabIndex = 648
        '
        'eDProtectedDeviceFlyOutCloseB
        '
        Me.eDProtectedDeviceFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDProtectedDeviceFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDProtectedDeviceFlyOutCloseB.Location = New System.Drawing.Point(285, 0)
        Me.eDProtectedDeviceFlyOutCloseB.Name = "eDProtectedDeviceFlyOutCloseB"
        Me.eDProtectedDeviceFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDProtectedDeviceFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyOutCloseB.TabIndex = 9
        Me.eDProtectedDeviceFlyOutCloseB.Values.Image = CType(resources.GetObject("eDProtectedDeviceFlyOutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDProtectedDeviceFlyOutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDProtectedDeviceFlyOutCloseB.Values.Text = ""
        '
        'eDFlyHeaderText
        '
        Me.eDFlyHeaderText.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDFlyHeaderText.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(89, 25)
        Me.eDFlyHeaderText.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFlyHeaderText.TabIndex = 4
        Me.eDFlyHeaderText.Values.Image = CType(resources.GetObject("eDFlyHeaderText.Values.Image"), System.Drawing.Image)
        Me.eDFlyHeaderText.Values.Text = "dradaRio"
        '
        'ProtectiveDeviceConfigurationG
        '
        Me.ProtectiveDeviceConfigurationG.AllowButtonSpecToolTips = True
        Me.ProtectiveDeviceConfigurationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SwitchgearCB})
        Me.ProtectiveDeviceConfigurationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProtectiveDeviceConfigurationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ProtectiveDeviceConfigurationG.HeaderVisibleSecondary = False
        Me.ProtectiveDeviceConfigurationG.Location = New System.Drawing.Point(0, 0)
        Me.ProtectiveDeviceConfigurationG.Name = "ProtectiveDeviceConfigurationG"
        '
        'ProtectiveDeviceConfigurationG.Panel
        '
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.SwitchGearDFT)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.SwitchGearT)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.Label34)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.Label30)
        Me.ProtectiveDeviceConfigurationG.Size = New System.Drawing.Size(310, 68)
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveDeviceConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveDeviceConfigurationG.TabIndex = 531
        Me.ProtectiveDeviceConfigurationG.Tag = ""
        Me.ProtectiveDeviceConfigurationG.ValuesPrimary.Heading = "Protective Device Configuration"
        Me.ProtectiveDeviceConfigurationG.ValuesPrimary.Image = Nothing
        Me.ProtectiveDeviceConfigurationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SwitchgearCB
        '
        Me.SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.SwitchgearCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.SwitchgearCB.Image = CType(resources.GetObject("SwitchgearCB.Image"), System.Drawing.Image)
        Me.SwitchgearCB.ToolTipBody = "Select In Case Of PEC Data"
        Me.SwitchgearCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.SwitchgearCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SwitchgearCB.ToolTipTitle = "dradaRio"
        Me.SwitchgearCB.UniqueName = "11D6A42ED8C046A14CB4E42996270B05"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(190, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(25, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 223
        Me.Label34.Values.Text = "DF"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 221
        Me.Label30.Values.Text = "SwitchGear"
        '
        'eDHarmonicFlyPanel
        '
        Me.eDHarmonicFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDHarmonicFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDHarmonicFlyPanel.IsSplitterFixed = True
        Me.eDHarmonicFlyPanel.Location = New System.Drawing.Point(21, 20)
        Me.eDHarmonicFlyPanel.Name = "eDHarmonicFlyPanel"
        Me.eDHarmonicFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDHarmonicFlyPanel.Panel1
        '
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.eDHarmonicFlyoutCloseB)
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.KryptonLabel39)
        Me.eDHarmonicFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDHarmonicFlyPanel.Panel2
        '
        Me.eDHarmonicFlyPanel.Panel2.Controls.Add(Me.HarmnicsLoadDetailsG)
        Me.eDHarmonicFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Size = New System.Drawing.Size(310, 90)
        Me.eDHarmonicFlyPanel.SplitterDistance = 25
        Me.eDHarmonicFlyPanel.SplitterWidth = 0
        Me.eDHarmonicFlyPanel.TabIndex = 647
        '
        'eDHarmonicFlyoutCloseB
        '
        Me.eDHarmonicFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDHarmonicFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDHarmonicFlyoutCloseB.Location = New System.Drawing.Point(285, 0)
        Me.eDHarmonicFlyoutCloseB.Name = "eDHarmonicFlyoutCloseB"
        Me.eDHarmonicFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDHarmonicFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyoutCloseB.TabIndex = 9
        Me.eDHarmonicFlyoutCloseB.Values.Image = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel39.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 4
        Me.KryptonLabel39.Values.Image = CType(resources.GetObject("KryptonLabel39.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel39.Values.Text = "dradaRio"
        '
        'HarmnicsLoadDetailsG
        '
        Me.HarmnicsLoadDetailsG.AllowButtonSpecToolTips = True
        Me.HarmnicsLoadDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HarmonicsCB})
        Me.HarmnicsLoadDetailsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HarmnicsLoadDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.HarmnicsLoadDetailsG.HeaderVisibleSecondary = False
        Me.HarmnicsLoadDetailsG.Location = New System.Drawing.Point(0, 0)
        Me.HarmnicsLoadDetailsG.Name = "HarmnicsLoadDetailsG"
        '
        'HarmnicsLoadDetailsG.Panel
        '
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.THDT)
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.ThdDFT)
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.Label38)
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.Label37)
        Me.HarmnicsLoadDetailsG.Size = New System.Drawing.Size(310, 65)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.TabIndex = 535
        Me.HarmnicsLoadDetailsG.Tag = ""
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Heading = "Harmonics Load Details"
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Image = Nothing
        Me.HarmnicsLoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'HarmonicsCB
        '
        Me.HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.HarmonicsCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.HarmonicsCB.Image = CType(resources.GetObject("HarmonicsCB.Image"), System.Drawing.Image)
        Me.HarmonicsCB.ToolTipBody = "Select In Case Of Harmonics Load"
        Me.HarmonicsCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.HarmonicsCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.HarmonicsCB.ToolTipTitle = "dradaRio"
        Me.HarmonicsCB.UniqueName = "D4F68A76AE8441D1F4A1E3505313AF98"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(190, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 223
        Me.Label38.Values.Text = "DF"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 221
        Me.Label37.Values.Text = "% THD"
        '
        'eDSelectBusbarDGT
        '
        Me.eDSelectBusbarDGT.AllowUserToAddRows = False
        Me.eDSelectBusbarDGT.AllowUserToDeleteRows = False
        Me.eDSelectBusbarDGT.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.eDSelectBusbarDGT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.eDSelectBusbarDGT.ContextMenuStrip = Me.eDCM
        Me.eDSelectBusbarDGT.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortAndFilterButtons
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGT.DefaultCellStyle = DataGridViewCellStyle3
        Me.eDSelectBusbarDGT.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.GroupByYearMonthDay
        Me.eDSelectBusbarDGT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDSelectBusbarDGT.EnableHeadersVisualStyles = False
        Me.eDSelectBusbarDGT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDSelectBusbarDGT.Location = New System.Drawing.Point(21, 230)
        Me.eDSelectBusbarDGT.MultiSelect = False
        Me.eDSelectBusbarDGT.Name = "eDSelectBusbarDGT"
        Me.eDSelectBusbarDGT.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGT.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.eDSelectBusbarDGT.RowHeadersWidth = 20
        DataGridViewCellStyle5.NullValue = "0"
        Me.eDSelectBusbarDGT.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.eDSelectBusbarDGT.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eDSelectBusbarDGT.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
        Me.eDSelectBusbarDGT.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGT.RowTemplate.Height = 20
        Me.eDSelectBusbarDGT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDSelectBusbarDGT.Size = New System.Drawing.Size(310, 100)
        Me.eDSelectBusbarDGT.TabIndex = 646
        '
        'eDCM
        '
        Me.eDCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSelectB, Me.eDClearFilterB})
        Me.eDCM.Name = "eDCM"
        Me.eDCM.Size = New System.Drawing.Size(225, 48)
        '
        'eDSelectB
        '
        Me.eDSelectB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSelectB.Image = CType(resources.GetObject("eDSelectB.Image"), System.Drawing.Image)
        Me.eDSelectB.Name = "eDSelectB"
        Me.eDSelectB.Size = New System.Drawing.Size(224, 22)
        Me.eDSelectB.Text = "&Select Busbar Configuration"
        '
        'eDClearFilterB
        '
        Me.eDClearFilterB.Image = CType(resources.GetObject("eDClearFilterB.Image"), System.Drawing.Image)
        Me.eDClearFilterB.Name = "eDClearFilterB"
        Me.eDClearFilterB.Size = New System.Drawing.Size(224, 22)
        Me.eDClearFilterB.Text = "&Clear Filter"
        '
        'eDBusbarParametersFlyout
        '
        Me.eDBusbarParametersFlyout.BackColor = System.Drawing.SystemColors.Control
        Me.eDBusbarParametersFlyout.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate), DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDBusbarParametersFlyout.Content = Me.eDBusbarParametersFlyPanel
        Me.eDBusbarParametersFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDBusbarParametersFlyout.DropShadow = False
        Me.eDBusbarParametersFlyout.TargetControl = Me.eDResultingParametersHG
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'KryptonContextMenuItem1
        '
        Me.KryptonContextMenuItem1.Text = "Menu Item"
        '
        'KryptonContextMenuLinkLabel1
        '
        Me.KryptonContextMenuLinkLabel1.ExtraText = ""
        '
        'KryptonContextMenuHeading1
        '
        Me.KryptonContextMenuHeading1.ExtraText = ""
        '
        'eDHarmonicFlyout
        '
        Me.eDHarmonicFlyout.Content = Me.eDHarmonicFlyPanel
        Me.eDHarmonicFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDHarmonicFlyout.DropShadow = False
        Me.eDHarmonicFlyout.TargetControl = Me.eDHarmonicsLoadDetailsHG
        '
        'eDProtectedDeviceFlyOut
        '
        Me.eDProtectedDeviceFlyOut.Content = Me.eDProtectedDeviceFlyPanel
        Me.eDProtectedDeviceFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDProtectedDeviceFlyOut.DropShadow = False
        Me.eDProtectedDeviceFlyOut.TargetControl = Me.eDPDConfigurastonHG
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "A600B17FF9194624C9933B89B0960DAC"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "6925A6F260894D33E1B1D3BF7AC4AC36"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "eDOpenProject"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "eDSaveProject"
        Me.eDSaveProject.Visible = False
        '
        'eDBusbarSelectionF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(799, 452)
        Me.Controls.Add(Me.eDTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDBusbarSelectionF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0

    End Sub

End Class
