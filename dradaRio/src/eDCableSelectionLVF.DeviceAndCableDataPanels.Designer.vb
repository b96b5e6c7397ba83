Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.KryptonLabel53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel53.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(215, 18)
        Me.KryptonLabel53.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel53.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.TabIndex = 221
        Me.KryptonLabel53.Values.Text = "Maximum No Cables/Phase Permitted"
        '
        'eDProtectedDeviceFlyPanel
        '
        Me.eDProtectedDeviceFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDProtectedDeviceFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDProtectedDeviceFlyPanel.IsSplitterFixed = True
        Me.eDProtectedDeviceFlyPanel.Location = New System.Drawing.Point(10, 230)
        Me.eDProtectedDeviceFlyPanel.Name = "eDProtectedDeviceFlyPanel"
        Me.eDProtectedDeviceFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDProtectedDeviceFlyPanel.Panel1
        '
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.eDProtectedDeviceFlyOutCloseB)
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.KryptonLabel56)
        Me.eDProtectedDeviceFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDProtectedDeviceFlyPanel.Panel2
        '
        Me.eDProtectedDeviceFlyPanel.Panel2.Controls.Add(Me.ProtectiveDeviceConfigurationG)
        Me.eDProtectedDeviceFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Size = New System.Drawing.Size(240, 120)
        Me.eDProtectedDeviceFlyPanel.SplitterDistance = 25
        Me.eDProtectedDeviceFlyPanel.SplitterWidth = 0
        Me.eDProtectedDeviceFlyPanel.TabIndex = 653
        '
        'eDProtectedDeviceFlyOutCloseB
        '
        Me.eDProtectedDeviceFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDProtectedDeviceFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDProtectedDeviceFlyOutCloseB.Location = New System.Drawing.Point(215, 0)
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
        'KryptonLabel56
        '
        Me.KryptonLabel56.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel56.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 4
        Me.KryptonLabel56.Values.Image = CType(resources.GetObject("KryptonLabel56.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel56.Values.Text = "dradaRio"
        '
        'ProtectiveDeviceConfigurationG
        '
        Me.ProtectiveDeviceConfigurationG.AllowButtonSpecToolTips = True
        Me.ProtectiveDeviceConfigurationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SwitchgearCB})
        Me.ProtectiveDeviceConfigurationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProtectiveDeviceConfigurationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.ProtectiveDeviceConfigurationG.HeaderVisibleSecondary = False
        Me.ProtectiveDeviceConfigurationG.Location = New System.Drawing.Point(0, 0)
        Me.ProtectiveDeviceConfigurationG.Name = "ProtectiveDeviceConfigurationG"
        '
        'ProtectiveDeviceConfigurationG.Panel
        '
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.KryptonLabel92)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.SwitchGearDFT)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.SwitchGearT)
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.KryptonLabel57)
        Me.ProtectiveDeviceConfigurationG.Size = New System.Drawing.Size(240, 95)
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
        Me.ProtectiveDeviceConfigurationG.TabIndex = 535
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
        Me.SwitchgearCB.UniqueName = "F55BEC1670D04C1D18B69C703B6FD65C"
        '
        'KryptonLabel92
        '
        Me.KryptonLabel92.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel92.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel92.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel92.Name = "KryptonLabel92"
        Me.KryptonLabel92.Size = New System.Drawing.Size(95, 18)
        Me.KryptonLabel92.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel92.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel92.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel92.TabIndex = 458
        Me.KryptonLabel92.Values.Text = "Derating Factor"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel57.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(72, 18)
        Me.KryptonLabel57.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel57.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.TabIndex = 454
        Me.KryptonLabel57.Values.Text = "SwitchGear"
        '
        'T3TabT
        '
        Me.T3TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T3TabT.Controls.Add(Me.eDCalculatedParemetersFlyPanel)
        Me.T3TabT.Flags = 65534
        Me.T3TabT.LastVisibleSet = True
        Me.T3TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T3TabT.Name = "T3TabT"
        Me.T3TabT.Size = New System.Drawing.Size(759, 539)
        Me.T3TabT.Text = "3"
        Me.T3TabT.TextTitle = "3"
        Me.T3TabT.ToolTipTitle = "Page ToolTip"
        Me.T3TabT.UniqueName = "6A7A8BB61075429AE0B2F7860F3EB6ED"
        Me.T3TabT.Visible = False
        '
        'eDCalculatedParemetersFlyPanel
        '
        Me.eDCalculatedParemetersFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCalculatedParemetersFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCalculatedParemetersFlyPanel.IsSplitterFixed = True
        Me.eDCalculatedParemetersFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDCalculatedParemetersFlyPanel.Name = "eDCalculatedParemetersFlyPanel"
        Me.eDCalculatedParemetersFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCalculatedParemetersFlyPanel.Panel1
        '
        Me.eDCalculatedParemetersFlyPanel.Panel1.Controls.Add(Me.eDCalculatedParametersFlyoutCloseB)
        Me.eDCalculatedParemetersFlyPanel.Panel1.Controls.Add(Me.KryptonLabel76)
        Me.eDCalculatedParemetersFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCalculatedParemetersFlyPanel.Panel2
        '
        Me.eDCalculatedParemetersFlyPanel.Panel2.Controls.Add(Me.CalculatedHG)
        Me.eDCalculatedParemetersFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Size = New System.Drawing.Size(740, 460)
        Me.eDCalculatedParemetersFlyPanel.SplitterDistance = 25
        Me.eDCalculatedParemetersFlyPanel.SplitterWidth = 0
        Me.eDCalculatedParemetersFlyPanel.TabIndex = 643
        '
        'eDCalculatedParametersFlyoutCloseB
        '
        Me.eDCalculatedParametersFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDCalculatedParametersFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCalculatedParametersFlyoutCloseB.Location = New System.Drawing.Point(715, 0)
        Me.eDCalculatedParametersFlyoutCloseB.Name = "eDCalculatedParametersFlyoutCloseB"
        Me.eDCalculatedParametersFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCalculatedParametersFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParametersFlyoutCloseB.TabIndex = 9
        Me.eDCalculatedParametersFlyoutCloseB.Values.Image = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel76.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel76.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.TabIndex = 4
        Me.KryptonLabel76.Values.Image = CType(resources.GetObject("KryptonLabel76.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel76.Values.Text = "dradaRio"
        '
        'CalculatedHG
        '
        Me.CalculatedHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalculatedHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.CalculatedHG.HeaderVisibleSecondary = False
        Me.CalculatedHG.Location = New System.Drawing.Point(0, 0)
        Me.CalculatedHG.Name = "CalculatedHG"
        '
        'CalculatedHG.Panel
        '
        Me.CalculatedHG.Panel.Controls.Add(Me.Line38)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX21)
        Me.CalculatedHG.Panel.Controls.Add(Me.Line37)
        Me.CalculatedHG.Panel.Controls.Add(Me.InsulationTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel93)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel58)
        Me.CalculatedHG.Panel.Controls.Add(Me.Line36)
        Me.CalculatedHG.Panel.Controls.Add(Me.Line35)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel91)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel90)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel88)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel89)
        Me.CalculatedHG.Panel.Controls.Add(Me.I2RLOSS)
        Me.CalculatedHG.Panel.Controls.Add(Me.I2RLOSSP)
        Me.CalculatedHG.Panel.Controls.Add(Me.ResistanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel77)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel78)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX30)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel79)
        Me.CalculatedHG.Panel.Controls.Add(Me.CapacitanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.NeutralConductorSizeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.SupplierTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingAirTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallDiameterTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.VoltageRatingTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.NeutralConductorDCResistancTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX26)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel80)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel81)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel82)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX32)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX23)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label33)
        Me.CalculatedHG.Panel.Controls.Add(Me.CoresTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX6)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX31)
        Me.CalculatedHG.Panel.Controls.Add(Me.NominalThicknessofOuterSheathTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label85)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX33)
        Me.CalculatedHG.Panel.Controls.Add(Me.ShortCircuitWithstandCapacityTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX7)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label97)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label86)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX24)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorMaterialTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX20)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX4)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label122)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label87)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallWeightTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX5)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX29)
        Me.CalculatedHG.Panel.Controls.Add(Me.ImpedanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label88)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorDCResistancTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX25)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingDuctTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX19)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX28)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX34)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label90)
        Me.CalculatedHG.Panel.Controls.Add(Me.ReactanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX17)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX27)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX35)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label95)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingGroundTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX18)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorSizeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label96)
        Me.CalculatedHG.Size = New System.Drawing.Size(740, 435)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.TabIndex = 539
        Me.CalculatedHG.Tag = ""
        Me.CalculatedHG.ValuesPrimary.Heading = "More Parameters Of Selected Cable"
        Me.CalculatedHG.ValuesPrimary.Image = Nothing
        Me.CalculatedHG.ValuesSecondary.Heading = ""
        '
        'Line38
        '
        Me.Line38.BackColor = System.Drawing.Color.Transparent
        Me.Line38.ForeColor = System.Drawing.Color.Maroon
        Me.Line38.Location = New System.Drawing.Point(9, 150)
        Me.Line38.Name = "Line38"
        Me.Line38.Size = New System.Drawing.Size(720, 5)
        Me.Line38.TabIndex = 622
        Me.Line38.Text = "Line38"
        '
        'LabelX21
        '
        Me.LabelX21.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX21.Location = New System.Drawing.Point(490, 80)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(95, 18)
        Me.LabelX21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.TabIndex = 553
        Me.LabelX21.Values.Text = "Insulation Type"
        '
        'Line37
        '
        Me.Line37.BackColor = System.Drawing.Color.Transparent
        Me.Line37.ForeColor = System.Drawing.Color.Maroon
        Me.Line37.Location = New System.Drawing.Point(10, 110)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(720, 5)
        Me.Line37.TabIndex = 621
        Me.Line37.Text = "Line37"
        '
        'InsulationTypeTT
        '
        '
        '
        '
        Me.InsulationTypeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InsulationTypeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InsulationTypeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InsulationTypeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.DisplayFormat = "#######0.##"
        Me.InsulationTypeTT.Enabled = False
        Me.InsulationTypeTT.Increment = 1.0R
        Me.InsulationTypeTT.Location = New System.Drawing.Point(620, 80)
        Me.InsulationTypeTT.MinValue = -1.7976R
        Me.InsulationTypeTT.Name = "InsulationTypeTT"
        Me.InsulationTypeTT.Size = New System.Drawing.Size(70, 22)
        Me.InsulationTypeTT.TabIndex = 554
        Me.InsulationTypeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.WatermarkText = "Insulation Type"
        '
        'KryptonLabel93
        '
        Me.KryptonLabel93.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel93.Location = New System.Drawing.Point(10, 350)
        Me.KryptonLabel93.Name = "KryptonLabel93"
        Me.KryptonLabel93.Size = New System.Drawing.Size(193, 18)
        Me.KryptonLabel93.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel93.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel93.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel93.TabIndex = 617
        Me.KryptonLabel93.Values.Text = "Loss Parameters (Selected Cable)"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel58.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(207, 18)
        Me.KryptonLabel58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 616
        Me.KryptonLabel58.Values.Text = "Library Parameters (Selected Cable)"
        '
        'Line36
        '
        Me.Line36.BackColor = System.Drawing.Color.Transparent
        Me.Line36.ForeColor = System.Drawing.Color.Maroon
        Me.Line36.Location = New System.Drawing.Point(210, 350)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(520, 20)
        Me.Line36.TabIndex = 615
        Me.Line36.Text = "Line36"
        '
        'Line35
        '
        Me.Line35.BackColor = System.Drawing.Color.Transparent
        Me.Line35.ForeColor = System.Drawing.Color.Maroon
        Me.Line35.Location = New System.Drawing.Point(220, 10)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(510, 10)
        Me.Line35.TabIndex = 614
        Me.Line35.Text = "Line35"
        '
        'KryptonLabel91
        '
        Me.KryptonLabel91.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel91.Location = New System.Drawing.Point(490, 380)
        Me.KryptonLabel91.Name = "KryptonLabel91"
        Me.KryptonLabel91.Size = New System.Drawing.Size(131, 18)
        Me.KryptonLabel91.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel91.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel91.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel91.TabIndex = 613
        Me.KryptonLabel91.Values.Text = "Power Loss (I²R Loss)"
        '
        'KryptonLabel90
        '
        Me.KryptonLabel90.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel90.Location = New System.Drawing.Point(240, 380)
        Me.KryptonLabel90.Name = "KryptonLabel90"
        Me.KryptonLabel90.Size = New System.Drawing.Size(131, 18)
        Me.KryptonLabel90.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel90.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel90.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel90.TabIndex = 607
        Me.KryptonLabel90.Values.Text = "Power Loss (I²R Loss)"
        '
        'KryptonLabel88
        '
        Me.KryptonLabel88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel88.Location = New System.Drawing.Point(690, 380)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel88.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel88.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.TabIndex = 611
        Me.KryptonLabel88.Values.Text = "%"
        '
        'KryptonLabel89
        '
        Me.KryptonLabel89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel89.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel89.Location = New System.Drawing.Point(440, 380)
        Me.KryptonLabel89.Name = "KryptonLabel89"
        Me.KryptonLabel89.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel89.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel89.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel89.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel89.TabIndex = 610
        Me.KryptonLabel89.Values.Text = "kW"
        '
        'I2RLOSS
        '
        '
        '
        '
        Me.I2RLOSS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.I2RLOSS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.I2RLOSS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.I2RLOSS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I2RLOSS.DisabledForeColor = System.Drawing.Color.Blue
        Me.I2RLOSS.DisplayFormat = "#####0.####"
        Me.I2RLOSS.Enabled = False
        Me.I2RLOSS.Increment = 1.0R
        Me.I2RLOSS.Location = New System.Drawing.Point(370, 380)
        Me.I2RLOSS.MinValue = -1.7976R
        Me.I2RLOSS.Name = "I2RLOSS"
        Me.I2RLOSS.Size = New System.Drawing.Size(70, 22)
        Me.I2RLOSS.TabIndex = 609
        Me.I2RLOSS.WatermarkColor = System.Drawing.Color.Blue
        Me.I2RLOSS.WatermarkText = "I2R Loss"
        '
        'I2RLOSSP
        '
        '
        '
        '
        Me.I2RLOSSP.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.I2RLOSSP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.I2RLOSSP.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.I2RLOSSP.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I2RLOSSP.DisabledForeColor = System.Drawing.Color.Blue
        Me.I2RLOSSP.DisplayFormat = "#0.###"
        Me.I2RLOSSP.Enabled = False
        Me.I2RLOSSP.Increment = 1.0R
        Me.I2RLOSSP.Location = New System.Drawing.Point(620, 380)
        Me.I2RLOSSP.MinValue = -1.7976R
        Me.I2RLOSSP.Name = "I2RLOSSP"
        Me.I2RLOSSP.Size = New System.Drawing.Size(70, 22)
        Me.I2RLOSSP.TabIndex = 608
        Me.I2RLOSSP.WatermarkColor = System.Drawing.Color.Blue
        Me.I2RLOSSP.WatermarkText = "I2R Loss"
        '
        'ResistanceTT
        '
        '
        '
        '
        Me.ResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResistanceTT.DisplayFormat = "#######0.##"
        Me.ResistanceTT.Enabled = False
        Me.ResistanceTT.Increment = 1.0R
        Me.ResistanceTT.Location = New System.Drawing.Point(370, 240)
        Me.ResistanceTT.MinValue = -1.7976R
        Me.ResistanceTT.Name = "ResistanceTT"
        Me.ResistanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ResistanceTT.TabIndex = 568
        Me.ResistanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ResistanceTT.WatermarkText = "Resistance "
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel77.Location = New System.Drawing.Point(690, 280)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel77.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel77.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.TabIndex = 605
        Me.KryptonLabel77.Values.Text = "mm"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel78.Location = New System.Drawing.Point(440, 280)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.TabIndex = 604
        Me.KryptonLabel78.Values.Text = "Ω/km"
        '
        'LabelX30
        '
        Me.LabelX30.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX30.Location = New System.Drawing.Point(240, 240)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(133, 33)
        Me.LabelX30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.TabIndex = 567
        Me.LabelX30.Values.Text = "Resistance At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PVC-70 °C XLPE-90 °C"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel79.Location = New System.Drawing.Point(190, 240)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(52, 33)
        Me.KryptonLabel79.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel79.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.TabIndex = 603
        Me.KryptonLabel79.Values.Text = "Ω/Mtr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at 20°C"
        '
        'CapacitanceTT
        '
        '
        '
        '
        Me.CapacitanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapacitanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapacitanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.DisplayFormat = "#######0.##"
        Me.CapacitanceTT.Enabled = False
        Me.CapacitanceTT.Increment = 1.0R
        Me.CapacitanceTT.Location = New System.Drawing.Point(120, 280)
        Me.CapacitanceTT.MinValue = -1.7976R
        Me.CapacitanceTT.Name = "CapacitanceTT"
        Me.CapacitanceTT.Size = New System.Drawing.Size(70, 22)
        Me.CapacitanceTT.TabIndex = 570
        Me.CapacitanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.WatermarkText = "Capacitance"
        '
        'NeutralConductorSizeTT
        '
        '
        '
        '
        Me.NeutralConductorSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralConductorSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralConductorSizeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralConductorSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralConductorSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralConductorSizeTT.DisplayFormat = "#######0.##"
        Me.NeutralConductorSizeTT.Enabled = False
        Me.NeutralConductorSizeTT.Increment = 1.0R
        Me.NeutralConductorSizeTT.Location = New System.Drawing.Point(370, 40)
        Me.NeutralConductorSizeTT.MinValue = -1.7976R
        Me.NeutralConductorSizeTT.Name = "NeutralConductorSizeTT"
        Me.NeutralConductorSizeTT.Size = New System.Drawing.Size(70, 22)
        Me.NeutralConductorSizeTT.TabIndex = 552
        Me.NeutralConductorSizeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NeutralConductorSizeTT.WatermarkText = "Neutral Conductor Size"
        '
        'SupplierTT
        '
        '
        '
        '
        Me.SupplierTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SupplierTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SupplierTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SupplierTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierTT.DisplayFormat = "#######0.##"
        Me.SupplierTT.Enabled = False
        Me.SupplierTT.Increment = 1.0R
        Me.SupplierTT.Location = New System.Drawing.Point(120, 320)
        Me.SupplierTT.MinValue = -1.7976R
        Me.SupplierTT.Name = "SupplierTT"
        Me.SupplierTT.Size = New System.Drawing.Size(70, 22)
        Me.SupplierTT.TabIndex = 583
        Me.SupplierTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SupplierTT.WatermarkText = "Supplier"
        '
        'CurrentRatingAirTT
        '
        '
        '
        '
        Me.CurrentRatingAirTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingAirTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingAirTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingAirTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingAirTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingAirTT.Enabled = False
        Me.CurrentRatingAirTT.Increment = 1.0R
        Me.CurrentRatingAirTT.Location = New System.Drawing.Point(620, 120)
        Me.CurrentRatingAirTT.MinValue = -1.7976R
        Me.CurrentRatingAirTT.Name = "CurrentRatingAirTT"
        Me.CurrentRatingAirTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingAirTT.TabIndex = 573
        Me.CurrentRatingAirTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.WatermarkText = "Current Rating In Air"
        '
        'OverallDiameterTT
        '
        '
        '
        '
        Me.OverallDiameterTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallDiameterTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallDiameterTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallDiameterTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallDiameterTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.DisplayFormat = "#######0.##"
        Me.OverallDiameterTT.Enabled = False
        Me.OverallDiameterTT.Increment = 1.0R
        Me.OverallDiameterTT.Location = New System.Drawing.Point(120, 200)
        Me.OverallDiameterTT.MinValue = -1.7976R
        Me.OverallDiameterTT.Name = "OverallDiameterTT"
        Me.OverallDiameterTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallDiameterTT.TabIndex = 559
        Me.OverallDiameterTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.WatermarkText = "Over all diameter"
        '
        'VoltageRatingTT
        '
        '
        '
        '
        Me.VoltageRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageRatingTT.DisplayFormat = "#######0.##"
        Me.VoltageRatingTT.Enabled = False
        Me.VoltageRatingTT.Increment = 1.0R
        Me.VoltageRatingTT.Location = New System.Drawing.Point(370, 80)
        Me.VoltageRatingTT.MinValue = -1.7976R
        Me.VoltageRatingTT.Name = "VoltageRatingTT"
        Me.VoltageRatingTT.Size = New System.Drawing.Size(70, 22)
        Me.VoltageRatingTT.TabIndex = 550
        Me.VoltageRatingTT.WatermarkColor = System.Drawing.Color.Blue
        Me.VoltageRatingTT.WatermarkText = "Voltage Rating"
        '
        'ArmourTT
        '
        '
        '
        '
        Me.ArmourTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ArmourTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmourTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ArmourTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTT.DisplayFormat = "#######0.##"
        Me.ArmourTT.Enabled = False
        Me.ArmourTT.Increment = 1.0R
        Me.ArmourTT.Location = New System.Drawing.Point(120, 160)
        Me.ArmourTT.MinValue = -1.7976R
        Me.ArmourTT.Name = "ArmourTT"
    End Sub
End Class
