Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationALF))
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
        eDSuperTooltip.SetSuperTooltip(Me.PFT, New DevComponents.DotNetBar.SuperTooltipInfo("Power Factor", "dradaRio", "Range : 1 To 0.01", Nothing, CType(resources.GetObject("PFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PFT.TabIndex = 12
        Me.PFT.Value = 0.8R
        Me.PFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PFT.WatermarkText = "Power Factor"
        '
        'CurrentCarryingCapacityG
        '
        Me.CurrentCarryingCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupGeneral
        Me.CurrentCarryingCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarryingCapacityG.Location = New System.Drawing.Point(10, 305)
        Me.CurrentCarryingCapacityG.Name = "CurrentCarryingCapacityG"
        '
        'CurrentCarryingCapacityG.Panel
        '
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D6TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D3TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D2TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D5TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.CurrentCapCT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D1TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.ActualAmpCapacityTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D4TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D7TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel56)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel54)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.AmpacityMarginTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label77)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label79)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label78)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.AmpereDensityTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label80)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label76)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label81)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.OverallDFTT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label68)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.D8TT)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label73)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label69)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label72)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label70)
        Me.CurrentCarryingCapacityG.Panel.Controls.Add(Me.Label71)
        Me.CurrentCarryingCapacityG.Size = New System.Drawing.Size(810, 185)
        Me.CurrentCarryingCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        'D6TT
        '
        Me.D6TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D6TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D6TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D6TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D6TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D6TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D6TT.DisplayFormat = "#######0.##"
        Me.D6TT.Enabled = False
        Me.D6TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D6TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D6TT.ForeColor = System.Drawing.Color.Blue
        Me.D6TT.Increment = 0.001R
        Me.D6TT.Location = New System.Drawing.Point(640, 40)
        Me.D6TT.Name = "D6TT"
        Me.D6TT.Size = New System.Drawing.Size(80, 23)
        Me.D6TT.TabIndex = 452
        Me.D6TT.Value = 10.0R
        Me.D6TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D6TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D6TT.WatermarkText = "Busbar Length"
        '
        'D3TT
        '
        Me.D3TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D3TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D3TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D3TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D3TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D3TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D3TT.DisplayFormat = "#######0.##"
        Me.D3TT.Enabled = False
        Me.D3TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D3TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3TT.ForeColor = System.Drawing.Color.Blue
        Me.D3TT.Increment = 0.001R
        Me.D3TT.Location = New System.Drawing.Point(640, 10)
        Me.D3TT.Name = "D3TT"
        Me.D3TT.Size = New System.Drawing.Size(80, 23)
        Me.D3TT.TabIndex = 446
        Me.D3TT.Value = 10.0R
        Me.D3TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D3TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3TT.WatermarkText = "Busbar Length"
        '
        'D2TT
        '
        Me.D2TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D2TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D2TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D2TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D2TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D2TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D2TT.DisplayFormat = "#######0.##"
        Me.D2TT.Enabled = False
        Me.D2TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D2TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2TT.ForeColor = System.Drawing.Color.Blue
        Me.D2TT.Increment = 0.001R
        Me.D2TT.Location = New System.Drawing.Point(360, 10)
        Me.D2TT.Name = "D2TT"
        Me.D2TT.Size = New System.Drawing.Size(80, 23)
        Me.D2TT.TabIndex = 375
        Me.D2TT.Value = 10.0R
        Me.D2TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D2TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2TT.WatermarkText = "Busbar Length"
        '
        'D5TT
        '
        Me.D5TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D5TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D5TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D5TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D5TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D5TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D5TT.DisplayFormat = "#######0.##"
        Me.D5TT.Enabled = False
        Me.D5TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D5TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D5TT.ForeColor = System.Drawing.Color.Blue
        Me.D5TT.Increment = 0.001R
        Me.D5TT.Location = New System.Drawing.Point(360, 40)
        Me.D5TT.Name = "D5TT"
        Me.D5TT.Size = New System.Drawing.Size(80, 23)
        Me.D5TT.TabIndex = 450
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
        Me.CurrentCapCT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CurrentCapCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentCapCT.Enabled = False
        Me.CurrentCapCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.CurrentCapCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCapCT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentCapCT.Increment = 0.001R
        Me.CurrentCapCT.Location = New System.Drawing.Point(10, 130)
        Me.CurrentCapCT.Name = "CurrentCapCT"
        Me.CurrentCapCT.Size = New System.Drawing.Size(790, 23)
        Me.CurrentCapCT.TabIndex = 475
        Me.CurrentCapCT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Center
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
        Me.D1TT.DisplayFormat = "#######0.##"
        Me.D1TT.Enabled = False
        Me.D1TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D1TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1TT.ForeColor = System.Drawing.Color.Blue
        Me.D1TT.Increment = 0.001R
        Me.D1TT.Location = New System.Drawing.Point(130, 10)
        Me.D1TT.Name = "D1TT"
        Me.D1TT.Size = New System.Drawing.Size(80, 23)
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
        Me.ActualAmpCapacityTT.DisplayFormat = "#######0.##"
        Me.ActualAmpCapacityTT.Enabled = False
        Me.ActualAmpCapacityTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.ActualAmpCapacityTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualAmpCapacityTT.ForeColor = System.Drawing.Color.Blue
        Me.ActualAmpCapacityTT.Increment = 0.001R
        Me.ActualAmpCapacityTT.Location = New System.Drawing.Point(130, 100)
        Me.ActualAmpCapacityTT.Name = "ActualAmpCapacityTT"
        Me.ActualAmpCapacityTT.Size = New System.Drawing.Size(80, 23)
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
        Me.D4TT.DisplayFormat = "#######0.##"
        Me.D4TT.Enabled = False
        Me.D4TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D4TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4TT.ForeColor = System.Drawing.Color.Blue
        Me.D4TT.Increment = 0.001R
        Me.D4TT.Location = New System.Drawing.Point(130, 40)
        Me.D4TT.Name = "D4TT"
        Me.D4TT.Size = New System.Drawing.Size(80, 23)
        Me.D4TT.TabIndex = 448
        Me.D4TT.Value = 10.0R
        Me.D4TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D4TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4TT.WatermarkText = "Busbar Length"
        '
        'D7TT
        '
        Me.D7TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D7TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D7TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D7TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D7TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D7TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D7TT.DisplayFormat = "#######0.##"
        Me.D7TT.Enabled = False
        Me.D7TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D7TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D7TT.ForeColor = System.Drawing.Color.Blue
        Me.D7TT.Increment = 0.001R
        Me.D7TT.Location = New System.Drawing.Point(130, 70)
        Me.D7TT.Name = "D7TT"
        Me.D7TT.Size = New System.Drawing.Size(80, 23)
        Me.D7TT.TabIndex = 454
        Me.D7TT.Value = 10.0R
        Me.D7TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D7TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D7TT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel56.Location = New System.Drawing.Point(720, 100)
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
        Me.KryptonLabel55.Location = New System.Drawing.Point(440, 100)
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
        Me.KryptonLabel54.Location = New System.Drawing.Point(210, 100)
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
        Me.AmpacityMarginTT.DisplayFormat = "#######0.##"
        Me.AmpacityMarginTT.Enabled = False
        Me.AmpacityMarginTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.AmpacityMarginTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpacityMarginTT.ForeColor = System.Drawing.Color.Blue
        Me.AmpacityMarginTT.Increment = 0.001R
        Me.AmpacityMarginTT.Location = New System.Drawing.Point(640, 100)
        Me.AmpacityMarginTT.Name = "AmpacityMarginTT"
        Me.AmpacityMarginTT.Size = New System.Drawing.Size(80, 23)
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
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Maroon
        Me.Label77.Location = New System.Drawing.Point(10, 10)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(109, 33)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.TabIndex = 372
        Me.Label77.Values.Text = "K1-Ambient Temp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Maroon
        Me.Label79.Location = New System.Drawing.Point(520, 100)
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
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Maroon
        Me.Label78.Location = New System.Drawing.Point(520, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(126, 33)
        Me.Label78.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label78.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.TabIndex = 380
        Me.Label78.Values.Text = "K3-Alluminium Grade" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'AmpereDensityTT
        '
        Me.AmpereDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmpereDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmpereDensityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmpereDensityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmpereDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmpereDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmpereDensityTT.DisplayFormat = "#######0.##"
        Me.AmpereDensityTT.Enabled = False
        Me.AmpereDensityTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.AmpereDensityTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmpereDensityTT.ForeColor = System.Drawing.Color.Blue
        Me.AmpereDensityTT.Increment = 0.001R
        Me.AmpereDensityTT.Location = New System.Drawing.Point(360, 100)
        Me.AmpereDensityTT.Name = "AmpereDensityTT"
        Me.AmpereDensityTT.Size = New System.Drawing.Size(80, 23)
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
        Me.Label80.Location = New System.Drawing.Point(250, 100)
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
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Maroon
        Me.Label76.Location = New System.Drawing.Point(250, 10)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(71, 33)
        Me.Label76.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label76.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.TabIndex = 374
        Me.Label76.Values.Text = "K2-Altitude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Maroon
        Me.Label81.Location = New System.Drawing.Point(10, 100)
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
        Me.OverallDFTT.DisplayFormat = "#######0.##"
        Me.OverallDFTT.Enabled = False
        Me.OverallDFTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.OverallDFTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallDFTT.ForeColor = System.Drawing.Color.Blue
        Me.OverallDFTT.Increment = 0.001R
        Me.OverallDFTT.Location = New System.Drawing.Point(640, 70)
        Me.OverallDFTT.Name = "OverallDFTT"
        Me.OverallDFTT.Size = New System.Drawing.Size(80, 23)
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
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Maroon
        Me.Label68.Location = New System.Drawing.Point(520, 70)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 18)
        Me.Label68.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label68.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.TabIndex = 457
        Me.Label68.Values.Text = "Overall DF"
        '
        'D8TT
        '
        Me.D8TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D8TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D8TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D8TT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.D8TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.D8TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D8TT.DisplayFormat = "#######0.##"
        Me.D8TT.Enabled = False
        Me.D8TT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.D8TT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D8TT.ForeColor = System.Drawing.Color.Blue
        Me.D8TT.Increment = 0.001R
        Me.D8TT.Location = New System.Drawing.Point(360, 70)
        Me.D8TT.Name = "D8TT"
        Me.D8TT.Size = New System.Drawing.Size(80, 23)
        Me.D8TT.TabIndex = 456
        Me.D8TT.Value = 10.0R
        Me.D8TT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.D8TT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D8TT.WatermarkText = "Busbar Length"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Maroon
        Me.Label73.Location = New System.Drawing.Point(10, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(81, 33)
        Me.Label73.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label73.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label73.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.TabIndex = 447
        Me.Label73.Values.Text = "K4-Enclosure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Maroon
        Me.Label69.Location = New System.Drawing.Point(250, 70)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(109, 33)
        Me.Label69.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label69.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.TabIndex = 455
        Me.Label69.Values.Text = "K8-Frequency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Variation Deration"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Maroon
        Me.Label72.Location = New System.Drawing.Point(250, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(87, 33)
        Me.Label72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.TabIndex = 449
        Me.Label72.Values.Text = "K5-Skin Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Maroon
        Me.Label70.Location = New System.Drawing.Point(10, 70)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(115, 33)
        Me.Label70.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label70.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.TabIndex = 453
        Me.Label70.Values.Text = "K7-Black Paint/PVC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sleeve Deration"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Maroon
        Me.Label71.Location = New System.Drawing.Point(520, 40)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(114, 33)
        Me.Label71.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label71.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.TabIndex = 451
        Me.Label71.Values.Text = "K6-Proximity Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deration"
        '
        'VoltageDropCalculationsG
        '
        Me.VoltageDropCalculationsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoltageDropCalculationsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupGeneral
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
    End Sub

End Class
