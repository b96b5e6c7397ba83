Partial Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 164
        Me.Label34.Values.Text = "Spacing(mm)"
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(260, 180)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 500
        Me.Label64.Values.Text = "600"
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(650, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 165
        Me.Label21.Values.Text = "Spacing(mm)"
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(210, 180)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(31, 18)
        Me.Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.TabIndex = 499
        Me.Label63.Values.Text = "450"
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(330, 430)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(81, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 167
        Me.Label48.Values.Text = "Group Factor"
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(160, 180)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 18)
        Me.Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.TabIndex = 498
        Me.Label62.Values.Text = "300"
        Me.GFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GFT.Enabled = False
        Me.GFT.Increment = 1
        Me.GFT.Location = New System.Drawing.Point(420, 430)
        Me.GFT.MinValue = -1.7976
        Me.GFT.Name = "GFT"
        Me.GFT.Size = New System.Drawing.Size(93, 22)
        Me.GFT.TabIndex = 483
        Me.GFT.WatermarkColor = System.Drawing.Color.Blue
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(110, 180)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 497
        Me.Label61.Values.Text = "150"
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(20, 200)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 18)
        Me.Label49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.TabIndex = 485
        Me.Label49.Values.Text = "2"
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Maroon
        Me.Label60.Location = New System.Drawing.Point(70, 180)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 496
        Me.Label60.Values.Text = "0"
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(20, 220)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 486
        Me.Label50.Values.Text = "3"
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(20, 400)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 495
        Me.Label59.Values.Text = "12"
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(20, 240)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 487
        Me.Label51.Values.Text = "4"
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Maroon
        Me.Label58.Location = New System.Drawing.Point(20, 380)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 18)
        Me.Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.TabIndex = 494
        Me.Label58.Values.Text = "11"
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Maroon
        Me.Label52.Location = New System.Drawing.Point(20, 260)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 18)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.TabIndex = 488
        Me.Label52.Values.Text = "5"
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Maroon
        Me.Label57.Location = New System.Drawing.Point(20, 360)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 493
        Me.Label57.Values.Text = "10"
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Maroon
        Me.Label53.Location = New System.Drawing.Point(20, 280)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 18)
        Me.Label53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.TabIndex = 489
        Me.Label53.Values.Text = "6"
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Maroon
        Me.Label56.Location = New System.Drawing.Point(20, 340)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 492
        Me.Label56.Values.Text = "9"
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(20, 300)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 18)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label54.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.TabIndex = 490
        Me.Label54.Values.Text = "7"
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Maroon
        Me.Label55.Location = New System.Drawing.Point(20, 320)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 18)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.TabIndex = 491
        Me.Label55.Values.Text = "8"
        Me.T2TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T2TabT.Controls.Add(Me.eDProtectedDeviceFlyPanel)
        Me.T2TabT.Controls.Add(Me.eDCalculationOptionsPanel)
        Me.T2TabT.Controls.Add(Me.eDHarmonicFlyPanel)
        Me.T2TabT.Flags = 65534
        Me.T2TabT.LastVisibleSet = True
        Me.T2TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T2TabT.Name = "T2TabT"
        Me.T2TabT.Size = New System.Drawing.Size(759, 560)
        Me.T2TabT.Text = "2"
        Me.T2TabT.ToolTipTitle = "Page ToolTip"
        Me.T2TabT.UniqueName = "49C84718AF1A47FD99B42018CE85B7F4"
        Me.T2TabT.Visible = False
        Me.eDProtectedDeviceFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDProtectedDeviceFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDProtectedDeviceFlyPanel.IsSplitterFixed = True
        Me.eDProtectedDeviceFlyPanel.Location = New System.Drawing.Point(15, 14)
        Me.eDProtectedDeviceFlyPanel.Name = "eDProtectedDeviceFlyPanel"
        Me.eDProtectedDeviceFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDProtectedDeviceFlyPanel.Panel1
        '
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.eDProtectedDeviceFlyOutCloseB)
        Me.eDProtectedDeviceFlyPanel.Panel1.Controls.Add(Me.KryptonLabel56)
        CType(Me.eDProtectedDeviceFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDProtectedDeviceFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDProtectedDeviceFlyPanel.Panel2
        '
        Me.eDProtectedDeviceFlyPanel.Panel2.Controls.Add(Me.ProtectiveDeviceConfigurationG)
        CType(Me.eDProtectedDeviceFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDProtectedDeviceFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDProtectedDeviceFlyPanel.Size = New System.Drawing.Size(240, 120)
        Me.eDProtectedDeviceFlyPanel.SplitterDistance = 25
        Me.eDProtectedDeviceFlyPanel.SplitterWidth = 0
        Me.eDProtectedDeviceFlyPanel.TabIndex = 650
        Me.eDProtectedDeviceFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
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
        Me.KryptonLabel56.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel56.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 4
        Me.KryptonLabel56.Values.Image = CType(resources.GetObject("KryptonLabel56.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel56.Values.Text = "dradaRio"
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
        Me.ProtectiveDeviceConfigurationG.Panel.Controls.Add(Me.KryptonLabel58)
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
        Me.SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.SwitchgearCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.SwitchgearCB.Image = CType(resources.GetObject("SwitchgearCB.Image"), System.Drawing.Image)
        Me.SwitchgearCB.ToolTipBody = "Select In Case Of PEC Data"
        Me.SwitchgearCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.SwitchgearCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SwitchgearCB.ToolTipTitle = "dradaRio"
        Me.SwitchgearCB.UniqueName = "F55BEC1670D04C1D18B69C703B6FD65C"
        Me.KryptonLabel58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel58.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(95, 18)
        Me.KryptonLabel58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 457
        Me.KryptonLabel58.Values.Text = "Derating Factor"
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
        Me.eDCalculationOptionsPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCalculationOptionsPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCalculationOptionsPanel.IsSplitterFixed = True
        Me.eDCalculationOptionsPanel.Location = New System.Drawing.Point(15, 144)
        Me.eDCalculationOptionsPanel.Name = "eDCalculationOptionsPanel"
        Me.eDCalculationOptionsPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCalculationOptionsPanel.Panel1
        '
        Me.eDCalculationOptionsPanel.Panel1.Controls.Add(Me.eDCalculationOptionsFlyoutCloseB)
        Me.eDCalculationOptionsPanel.Panel1.Controls.Add(Me.KryptonLabel52)
        CType(Me.eDCalculationOptionsPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDCalculationOptionsPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCalculationOptionsPanel.Panel2
        '
        Me.eDCalculationOptionsPanel.Panel2.Controls.Add(Me.CalculationOptionsG)
        CType(Me.eDCalculationOptionsPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDCalculationOptionsPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCalculationOptionsPanel.Size = New System.Drawing.Size(320, 210)
        Me.eDCalculationOptionsPanel.SplitterDistance = 25
        Me.eDCalculationOptionsPanel.SplitterWidth = 0
        Me.eDCalculationOptionsPanel.TabIndex = 649
        Me.eDCalculationOptionsFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDCalculationOptionsFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCalculationOptionsFlyoutCloseB.Location = New System.Drawing.Point(295, 0)
        Me.eDCalculationOptionsFlyoutCloseB.Name = "eDCalculationOptionsFlyoutCloseB"
        Me.eDCalculationOptionsFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCalculationOptionsFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCalculationOptionsFlyoutCloseB.TabIndex = 9
        Me.eDCalculationOptionsFlyoutCloseB.Values.Image = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.Text = ""
        Me.KryptonLabel52.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel52.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 4
        Me.KryptonLabel52.Values.Image = CType(resources.GetObject("KryptonLabel52.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel52.Values.Text = "dradaRio"
        Me.CalculationOptionsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalculationOptionsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CalculationOptionsG.HeaderVisibleSecondary = False
        Me.CalculationOptionsG.Location = New System.Drawing.Point(0, 0)
        Me.CalculationOptionsG.Name = "CalculationOptionsG"
        '
        'CalculationOptionsG.Panel
        '
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MinNoCablesPermittedT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel97)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.SupplierT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel61)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MaximumCableSizeT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MinimumCableSizeT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel54)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MaxNoCablesPermittedT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel53)
        Me.CalculationOptionsG.Size = New System.Drawing.Size(320, 185)
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculationOptionsG.TabIndex = 535
        Me.CalculationOptionsG.Tag = ""
        Me.CalculationOptionsG.ValuesPrimary.Heading = "Calculation Options"
        Me.CalculationOptionsG.ValuesPrimary.Image = Nothing
        Me.CalculationOptionsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel97.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel97.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel97.Name = "KryptonLabel97"
        Me.KryptonLabel97.Size = New System.Drawing.Size(212, 18)
        Me.KryptonLabel97.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel97.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel97.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel97.TabIndex = 461
        Me.KryptonLabel97.Values.Text = "Minimum No Cables/Phase Permitted"
        Me.KryptonLabel61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel61.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(79, 18)
        Me.KryptonLabel61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.TabIndex = 458
        Me.KryptonLabel61.Values.Text = "Select Brand"
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel55.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(179, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 454
        Me.KryptonLabel55.Values.Text = "Maximum Cable Size Permitted"
        Me.KryptonLabel54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel54.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(176, 18)
        Me.KryptonLabel54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel54.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.TabIndex = 452
        Me.KryptonLabel54.Values.Text = "Minimum Cable Size Permitted"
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
        Me.eDHarmonicFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDHarmonicFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDHarmonicFlyPanel.IsSplitterFixed = True
        Me.eDHarmonicFlyPanel.Location = New System.Drawing.Point(345, 16)
        Me.eDHarmonicFlyPanel.Name = "eDHarmonicFlyPanel"
        Me.eDHarmonicFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDHarmonicFlyPanel.Panel1
        '
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.eDHarmonicFlyoutCloseB)
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.KryptonLabel39)
        CType(Me.eDHarmonicFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDHarmonicFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDHarmonicFlyPanel.Panel2
        '
        Me.eDHarmonicFlyPanel.Panel2.Controls.Add(Me.TableGP)
        Me.eDHarmonicFlyPanel.Panel2.Controls.Add(Me.HarmnicsLoadDetailsG)
        CType(Me.eDHarmonicFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        CType(Me.eDHarmonicFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Size = New System.Drawing.Size(310, 300)
        Me.eDHarmonicFlyPanel.SplitterDistance = 25
        Me.eDHarmonicFlyPanel.SplitterWidth = 0
        Me.eDHarmonicFlyPanel.TabIndex = 648
        Me.eDHarmonicFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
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
        Me.KryptonLabel39.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel39.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 4
        Me.KryptonLabel39.Values.Image = CType(resources.GetObject("KryptonLabel39.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel39.Values.Text = "dradaRio"
        Me.TableGP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.TableGP.HeaderVisibleSecondary = False
        Me.TableGP.Location = New System.Drawing.Point(10, 80)
        Me.TableGP.Name = "TableGP"
        '
        'TableGP.Panel
        '
        Me.TableGP.Panel.Controls.Add(Me.Line3)
        Me.TableGP.Panel.Controls.Add(Me.Line2)
        Me.TableGP.Panel.Controls.Add(Me.Line1)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel50)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel51)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel49)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel48)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel46)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel47)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel44)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel45)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel43)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel42)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel41)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel40)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel38)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel37)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel36)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel35)
        Me.TableGP.Size = New System.Drawing.Size(290, 190)
        Me.TableGP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TableGP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TableGP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableGP.TabIndex = 536
        Me.TableGP.Tag = ""
        Me.TableGP.ValuesPrimary.Heading = "IEC 60364-5-52(Table D.52.1)"
        Me.TableGP.ValuesPrimary.Image = Nothing
        Me.TableGP.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.Line3.Location = New System.Drawing.Point(10, 70)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(270, 1)
        Me.Line3.TabIndex = 463
        Me.Line3.Text = "Line3"
        Me.Line2.Location = New System.Drawing.Point(200, 30)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 130)
        Me.Line2.TabIndex = 462
        Me.Line2.Text = "Line2"
        Me.Line2.VerticalLine = True
        Me.Line1.Location = New System.Drawing.Point(120, 10)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 150)
        Me.Line1.TabIndex = 461
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        Me.KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel50.Location = New System.Drawing.Point(240, 90)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.TabIndex = 460
        Me.KryptonLabel50.Values.Text = "-"
        Me.KryptonLabel51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel51.Location = New System.Drawing.Point(240, 70)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    End Sub
End Class
