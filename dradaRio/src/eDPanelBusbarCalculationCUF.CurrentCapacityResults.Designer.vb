Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Toolkit
Partial Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationCUF))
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
        Me.PFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PFT.DisplayFormat = "0.##"
        Me.PFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.ForeColor = System.Drawing.Color.Blue
        Me.PFT.Increment = 1.0R
        Me.PFT.Location = New System.Drawing.Point(130, 70)
        Me.PFT.MaxValue = 1.0R
        Me.PFT.MinValue = 0.01R
        Me.PFT.Name = "PFT"
        Me.PFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PFT, New DevComponents.DotNetBar.SuperTooltipInfo("Power Factor", "dradaRio", "Range : 0.01 To 1", Nothing, CType(resources.GetObject("PFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PFT.TabIndex = 15
        Me.PFT.Value = 0.8R
        Me.PFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PFT.WatermarkText = "Power Factor"
        '
        'CurrentCarryingCapacityG
        '
        Me.CurrentCarryingCapacityG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.CurrentCarryingCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarryingCapacityG.Location = New System.Drawing.Point(10, 325)
        Me.CurrentCarryingCapacityG.Name = "CurrentCarryingCapacityG"
        '
        'CurrentCarryingCapacityG.Panel
        '
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label68)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel85)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel86)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel87)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel88)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label72)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D5TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.CurrentCapCT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D1TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.ActualAmpCapacityTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D4TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel56)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel54)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.AmpacityMarginTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label79)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.AmpereDensityTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label80)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D2TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label81)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.OverallDFTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D3TT)
        Me.CurrentCarryingCapacityG.Size = New System.Drawing.Size(810, 153)
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarryingCapacityG.TabIndex = 589
        Me.CurrentCarryingCapacityG.Tag = ""
        Me.CurrentCarryingCapacityG.ValuesPrimary.Heading = "Current Carrying Capacity"
        Me.CurrentCarryingCapacityG.ValuesPrimary.Image = Nothing
        Me.CurrentCarryingCapacityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Maroon
        Me.Label68.Location = New System.Drawing.Point(240, 70)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 18)
        Me.Label68.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label68.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.TabIndex = 457
        Me.Label68.Values.Text = "Overall DF"
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel85.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(109, 33)
        Me.KryptonLabel85.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.TabIndex = 478
        Me.KryptonLabel85.Values.Text = "K1-Ambient Temp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'KryptonLabel86
        '
        Me.KryptonLabel86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel86.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel86.Location = New System.Drawing.Point(530, 10)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(132, 18)
        Me.KryptonLabel86.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel86.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel86.TabIndex = 480
        Me.KryptonLabel86.Values.Text = "K3-Enclosure Deration"
        '
        'KryptonLabel87
        '
        Me.KryptonLabel87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel87.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel87.Location = New System.Drawing.Point(240, 10)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.Size = New System.Drawing.Size(121, 18)
        Me.KryptonLabel87.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel87.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel87.TabIndex = 479
        Me.KryptonLabel87.Values.Text = "K2-Altitude Deration"
        '
        'KryptonLabel88
        '
        Me.KryptonLabel88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel88.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(87, 33)
        Me.KryptonLabel88.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel88.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.TabIndex = 481
        Me.KryptonLabel88.Values.Text = "K4-Skin Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Maroon
        Me.Label72.Location = New System.Drawing.Point(240, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(114, 33)
        Me.Label72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.TabIndex = 482
        Me.Label72.Values.Text = "K5-Proximity Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'D5TT
        '
        Me.D5TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D5TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D5TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D5TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D5TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D5TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D5TT.DisplayFormat = "#######0.###"
        Me.D5TT.Enabled = False
        Me.D5TT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.D5TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D5TT.ForeColor = System.Drawing.Color.Blue
        Me.D5TT.Increment = 0.001R
        Me.D5TT.Location = New System.Drawing.Point(380, 40)
        Me.D5TT.Name = "D5TT"
        Me.D5TT.Size = New System.Drawing.Size(80, 22)
        Me.D5TT.TabIndex = 477
        Me.D5TT.Value = 10.0R
        Me.D5TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D5TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D5TT.WatermarkText = "Busbar Length"
        '
        'CurrentCapCT
        '
        Me.CurrentCapCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentCapCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentCapCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentCapCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CurrentCapCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentCapCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentCapCT.Enabled = False
        Me.CurrentCapCT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.CurrentCapCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCapCT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentCapCT.Increment = 0.001R
        Me.CurrentCapCT.Location = New System.Drawing.Point(230, 100)
        Me.CurrentCapCT.Name = "CurrentCapCT"
        Me.CurrentCapCT.Size = New System.Drawing.Size(570, 23)
        Me.CurrentCapCT.TabIndex = 475
        Me.CurrentCapCT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.CurrentCapCT.WatermarkColor = System.Drawing.Color.Red
        Me.CurrentCapCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCapCT.WatermarkText = "CT"
        '
        'D1TT
        '
        Me.D1TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D1TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D1TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D1TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D1TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D1TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D1TT.DisplayFormat = "#######0.###"
        Me.D1TT.Enabled = False
        Me.D1TT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.D1TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1TT.ForeColor = System.Drawing.Color.Blue
        Me.D1TT.Increment = 0.001R
        Me.D1TT.Location = New System.Drawing.Point(130, 10)
        Me.D1TT.Name = "D1TT"
        Me.D1TT.Size = New System.Drawing.Size(80, 22)
        Me.D1TT.TabIndex = 373
        Me.D1TT.Value = 0.815R
        Me.D1TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D1TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1TT.WatermarkText = "Busbar Length"
        '
        'ActualAmpCapacityTT
        '
        Me.ActualAmpCapacityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ActualAmpCapacityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ActualAmpCapacityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ActualAmpCapacityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActualAmpCapacityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ActualAmpCapacityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ActualAmpCapacityTT.DisplayFormat = "#######0.###"
        Me.ActualAmpCapacityTT.Enabled = False
        Me.ActualAmpCapacityTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ActualAmpCapacityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualAmpCapacityTT.ForeColor = System.Drawing.Color.Blue
        Me.ActualAmpCapacityTT.Increment = 0.001R
        Me.ActualAmpCapacityTT.Location = New System.Drawing.Point(130, 70)
        Me.ActualAmpCapacityTT.Name = "ActualAmpCapacityTT"
        Me.ActualAmpCapacityTT.Size = New System.Drawing.Size(80, 22)
        Me.ActualAmpCapacityTT.TabIndex = 460
        Me.ActualAmpCapacityTT.Value = 10.0R
        Me.ActualAmpCapacityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ActualAmpCapacityTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualAmpCapacityTT.WatermarkText = "Busbar Length"
        '
        'D4TT
        '
        Me.D4TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D4TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D4TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D4TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D4TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D4TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D4TT.DisplayFormat = "#######0.###"
        Me.D4TT.Enabled = False
        Me.D4TT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.D4TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4TT.ForeColor = System.Drawing.Color.Blue
        Me.D4TT.Increment = 0.001R
        Me.D4TT.Location = New System.Drawing.Point(130, 40)
        Me.D4TT.Name = "D4TT"
        Me.D4TT.Size = New System.Drawing.Size(80, 22)
        Me.D4TT.TabIndex = 448
        Me.D4TT.Value = 10.0R
        Me.D4TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D4TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4TT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel56.Location = New System.Drawing.Point(740, 70)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 474
        Me.KryptonLabel56.Values.Text = "Amp."
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel55.Location = New System.Drawing.Point(740, 40)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(49, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 473
        Me.KryptonLabel55.Values.Text = "A/mm²"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel54.Location = New System.Drawing.Point(210, 70)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel54.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel54.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.TabIndex = 472
        Me.KryptonLabel54.Values.Text = "Amp."
        '
        'AmpacityMarginTT
        '
        Me.AmpacityMarginTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmpacityMarginTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmpacityMarginTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmpacityMarginTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmpacityMarginTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmpacityMarginTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmpacityMarginTT.DisplayFormat = "#######0.###"
        Me.AmpacityMarginTT.Enabled = False
        Me.AmpacityMarginTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.AmpacityMarginTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpacityMarginTT.ForeColor = System.Drawing.Color.Blue
        Me.AmpacityMarginTT.Increment = 0.001R
        Me.AmpacityMarginTT.Location = New System.Drawing.Point(660, 70)
        Me.AmpacityMarginTT.Name = "AmpacityMarginTT"
        Me.AmpacityMarginTT.Size = New System.Drawing.Size(80, 22)
        Me.AmpacityMarginTT.TabIndex = 464
        Me.AmpacityMarginTT.Value = 10.0R
        Me.AmpacityMarginTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmpacityMarginTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpacityMarginTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(-110, -550)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel6.TabIndex = 372
        Me.KryptonLabel6.Values.Text = "Load Current"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Maroon
        Me.Label79.Location = New System.Drawing.Point(530, 70)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(101, 18)
        Me.Label79.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label79.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.TabIndex = 463
        Me.Label79.Values.Text = "Ampacity Margin"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(370, -550)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel5.TabIndex = 380
        Me.KryptonLabel5.Values.Text = "Material Constant K"
        '
        'AmpereDensityTT
        '
        Me.AmpereDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmpereDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmpereDensityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmpereDensityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmpereDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmpereDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmpereDensityTT.DisplayFormat = "#######0.###"
        Me.AmpereDensityTT.Enabled = False
        Me.AmpereDensityTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.AmpereDensityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpereDensityTT.ForeColor = System.Drawing.Color.Blue
        Me.AmpereDensityTT.Increment = 0.001R
        Me.AmpereDensityTT.Location = New System.Drawing.Point(660, 40)
        Me.AmpereDensityTT.Name = "AmpereDensityTT"
        Me.AmpereDensityTT.Size = New System.Drawing.Size(80, 22)
        Me.AmpereDensityTT.TabIndex = 462
        Me.AmpereDensityTT.Value = 10.0R
        Me.AmpereDensityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmpereDensityTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpereDensityTT.WatermarkText = "Busbar Length"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Maroon
        Me.Label80.Location = New System.Drawing.Point(530, 40)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(97, 18)
        Me.Label80.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label80.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.TabIndex = 461
        Me.Label80.Values.Text = "Ampere Density"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(140, -550)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel4.TabIndex = 374
        Me.KryptonLabel4.Values.Text = "Actual Current"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(140, -520)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(84, 36)
        Me.KryptonLabel3.TabIndex = 449
        Me.KryptonLabel3.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        '
        'D2TT
        '
        Me.D2TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D2TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D2TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D2TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D2TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D2TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D2TT.DisplayFormat = "#######0.###"
        Me.D2TT.Enabled = False
        Me.D2TT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.D2TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2TT.ForeColor = System.Drawing.Color.Blue
        Me.D2TT.Increment = 0.001R
        Me.D2TT.Location = New System.Drawing.Point(380, 10)
        Me.D2TT.Name = "D2TT"
        Me.D2TT.Size = New System.Drawing.Size(80, 22)
        Me.D2TT.TabIndex = 375
        Me.D2TT.Value = 10.0R
        Me.D2TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D2TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2TT.WatermarkText = "Busbar Length"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Maroon
        Me.Label81.Location = New System.Drawing.Point(10, 70)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(122, 18)
        Me.Label81.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label81.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.TabIndex = 459
        Me.Label81.Values.Text = "Actual Amp Capacity"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(-110, -520)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(120, 36)
        Me.KryptonLabel2.TabIndex = 447
        Me.KryptonLabel2.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 D Cen."
        '
        'OverallDFTT
        '
        Me.OverallDFTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallDFTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallDFTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallDFTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OverallDFTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallDFTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallDFTT.DisplayFormat = "#######0.###"
        Me.OverallDFTT.Enabled = False
        Me.OverallDFTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.OverallDFTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallDFTT.ForeColor = System.Drawing.Color.Blue
        Me.OverallDFTT.Increment = 0.001R
        Me.OverallDFTT.Location = New System.Drawing.Point(380, 70)
        Me.OverallDFTT.Name = "OverallDFTT"
        Me.OverallDFTT.Size = New System.Drawing.Size(80, 22)
        Me.OverallDFTT.TabIndex = 458
        Me.OverallDFTT.Value = 10.0R
        Me.OverallDFTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverallDFTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallDFTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(370, -520)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel1.TabIndex = 451
        Me.KryptonLabel1.Values.Text = "Min. BusBar for S.C."
        '
        'D3TT
        '
        Me.D3TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D3TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D3TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D3TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D3TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D3TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D3TT.DisplayFormat = "#######0.###"
        Me.D3TT.Enabled = False
        Me.D3TT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.D3TT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3TT.ForeColor = System.Drawing.Color.Blue
        Me.D3TT.Increment = 0.001R
        Me.D3TT.Location = New System.Drawing.Point(660, 10)
        Me.D3TT.Name = "D3TT"
        Me.D3TT.Size = New System.Drawing.Size(80, 22)
        Me.D3TT.TabIndex = 446
        Me.D3TT.Value = 10.0R
        Me.D3TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D3TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3TT.WatermarkText = "Busbar Length"
        '
        'VoltageDropCalculationsG
        '
        Me.VoltageDropCalculationsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoltageDropCalculationsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.VoltageDropCalculationsG.HeaderVisibleSecondary = False
        Me.VoltageDropCalculationsG.Location = New System.Drawing.Point(0, 0)
        Me.VoltageDropCalculationsG.Name = "VoltageDropCalculationsG"
        '
        'VoltageDropCalculationsG.Panel
        '
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel44)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VDCT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.ACResistanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.RBPhReceivingTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.ImpedanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel53)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel52)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel48)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel51)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel50)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel49)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel47)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltageDropDPTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel46)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel45)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.KryptonLabel41)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltImbalancePTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltImbalanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label61)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label65)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label62)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.YPhReceivingTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label66)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label55)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.DCResistanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label67)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.YPhVoltDropTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label64)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.InductanceTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.VoltageDropTT)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label51)
        Me.VoltageDropCalculationsG.Panel.Controls.Add(Me.Label63)
        Me.VoltageDropCalculationsG.Size = New System.Drawing.Size(810, 165)
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.VoltageDropCalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageDropCalculationsG.TabIndex = 588
        Me.VoltageDropCalculationsG.Tag = ""
        Me.VoltageDropCalculationsG.ValuesPrimary.Heading = "Voltage Drop Calculations"
        Me.VoltageDropCalculationsG.ValuesPrimary.Image = Nothing
        Me.VoltageDropCalculationsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel44.Location = New System.Drawing.Point(210, 40)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(47, 33)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 462
        Me.KryptonLabel44.Values.Text = "µΩ/km" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'VDCT
        '
        Me.VDCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VDCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VDCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VDCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VDCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VDCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VDCT.Enabled = False
        Me.VDCT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.VDCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VDCT.ForeColor = System.Drawing.Color.Blue
        Me.VDCT.Increment = 0.001R
        Me.VDCT.Location = New System.Drawing.Point(250, 110)
        Me.VDCT.Name = "VDCT"
        Me.VDCT.Size = New System.Drawing.Size(550, 23)
        Me.VDCT.TabIndex = 472
        Me.VDCT.WatermarkAlignment = CType(1, DevComponents.Editors.eTextAlignment)
        Me.VDCT.WatermarkColor = System.Drawing.Color.Red
        Me.VDCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VDCT.WatermarkText = "CT"
        '
        'ACResistanceTT
        '
        Me.ACResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ACResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ACResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
    End Sub
End Class
