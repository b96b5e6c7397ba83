Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'StartingVoltageDropTT
        '
        Me.StartingVoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartingVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.DisplayFormat = "#######0.##"
        Me.StartingVoltageDropTT.Enabled = False
        Me.StartingVoltageDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.StartingVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.Increment = 0.001R
        Me.StartingVoltageDropTT.Location = New System.Drawing.Point(510, 60)
        Me.StartingVoltageDropTT.MinValue = -1.7976R
        Me.StartingVoltageDropTT.Name = "StartingVoltageDropTT"
        Me.StartingVoltageDropTT.Size = New System.Drawing.Size(100, 22)
        Me.StartingVoltageDropTT.TabIndex = 460
        Me.StartingVoltageDropTT.WatermarkColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropTT.WatermarkText = "Cables-Starting VD %"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel70.Location = New System.Drawing.Point(620, 10)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(59, 18)
        Me.KryptonLabel70.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel70.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.TabIndex = 459
        Me.KryptonLabel70.Values.Text = "Selection"
        '
        'NoOfCablesSelectedTT
        '
        Me.NoOfCablesSelectedTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSelectedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSelectedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfCablesSelectedTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSelectedTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSelectedTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSelectedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSelectedTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSelectedTT.Enabled = False
        Me.NoOfCablesSelectedTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NoOfCablesSelectedTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSelectedTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSelectedTT.Increment = 0.001R
        Me.NoOfCablesSelectedTT.Location = New System.Drawing.Point(620, 30)
        Me.NoOfCablesSelectedTT.MinValue = -1.7976R
        Me.NoOfCablesSelectedTT.Name = "NoOfCablesSelectedTT"
        Me.NoOfCablesSelectedTT.Size = New System.Drawing.Size(110, 22)
        Me.NoOfCablesSelectedTT.TabIndex = 458
        Me.NoOfCablesSelectedTT.WatermarkColor = System.Drawing.Color.Red
        Me.NoOfCablesSelectedTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSelectedTT.WatermarkText = "Cables-Selected"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel69.Location = New System.Drawing.Point(510, 10)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(64, 18)
        Me.KryptonLabel69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.TabIndex = 457
        Me.KryptonLabel69.Values.Text = "On St. VD"
        '
        'NoOfCablesSVDTT
        '
        Me.NoOfCablesSVDTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSVDTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSVDTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfCablesSVDTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSVDTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSVDTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSVDTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSVDTT.Enabled = False
        Me.NoOfCablesSVDTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NoOfCablesSVDTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSVDTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.Increment = 0.001R
        Me.NoOfCablesSVDTT.Location = New System.Drawing.Point(510, 30)
        Me.NoOfCablesSVDTT.MinValue = -1.7976R
        Me.NoOfCablesSVDTT.Name = "NoOfCablesSVDTT"
        Me.NoOfCablesSVDTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesSVDTT.TabIndex = 456
        Me.NoOfCablesSVDTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSVDTT.WatermarkText = "Cables-Starting VD"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel68.Location = New System.Drawing.Point(390, 10)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.TabIndex = 455
        Me.KryptonLabel68.Values.Text = "On Nominal VD"
        '
        'NoOfCablesVDTT
        '
        Me.NoOfCablesVDTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesVDTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesVDTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfCablesVDTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesVDTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesVDTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesVDTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesVDTT.Enabled = False
        Me.NoOfCablesVDTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NoOfCablesVDTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesVDTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.Increment = 0.001R
        Me.NoOfCablesVDTT.Location = New System.Drawing.Point(390, 30)
        Me.NoOfCablesVDTT.MinValue = -1.7976R
        Me.NoOfCablesVDTT.Name = "NoOfCablesVDTT"
        Me.NoOfCablesVDTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesVDTT.TabIndex = 454
        Me.NoOfCablesVDTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesVDTT.WatermarkText = "Cables-Nominal VD"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel67.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel67.Location = New System.Drawing.Point(270, 10)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(90, 18)
        Me.KryptonLabel67.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel67.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel67.TabIndex = 453
        Me.KryptonLabel67.Values.Text = "On S.C. Rating"
        '
        'NoOfCablesSCRTT
        '
        Me.NoOfCablesSCRTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSCRTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSCRTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfCablesSCRTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSCRTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSCRTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSCRTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSCRTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSCRTT.Enabled = False
        Me.NoOfCablesSCRTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NoOfCablesSCRTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSCRTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSCRTT.Increment = 0.001R
        Me.NoOfCablesSCRTT.Location = New System.Drawing.Point(270, 30)
        Me.NoOfCablesSCRTT.MinValue = -1.7976R
        Me.NoOfCablesSCRTT.Name = "NoOfCablesSCRTT"
        Me.NoOfCablesSCRTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesSCRTT.TabIndex = 452
        Me.NoOfCablesSCRTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesSCRTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSCRTT.WatermarkText = "Cables-SC Rating"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel71.Location = New System.Drawing.Point(490, 60)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel71.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel71.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.TabIndex = 451
        Me.KryptonLabel71.Values.Text = "%"
        '
        'NominalVoltageDropTT
        '
        Me.NominalVoltageDropTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NominalVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NominalVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.DisplayFormat = "#######0.##"
        Me.NominalVoltageDropTT.Enabled = False
        Me.NominalVoltageDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NominalVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.Increment = 0.001R
        Me.NominalVoltageDropTT.Location = New System.Drawing.Point(390, 60)
        Me.NominalVoltageDropTT.MinValue = -1.7976R
        Me.NominalVoltageDropTT.Name = "NominalVoltageDropTT"
        Me.NominalVoltageDropTT.Size = New System.Drawing.Size(100, 22)
        Me.NominalVoltageDropTT.TabIndex = 449
        Me.NominalVoltageDropTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropTT.WatermarkText = "Cables-Nominal VD %"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel72.Location = New System.Drawing.Point(10, 60)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(192, 18)
        Me.KryptonLabel72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.TabIndex = 450
        Me.KryptonLabel72.Values.Text = "% Voltage Drop On Selected Size"
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel73.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel73.Location = New System.Drawing.Point(180, 10)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(56, 18)
        Me.KryptonLabel73.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel73.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel73.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel73.TabIndex = 448
        Me.KryptonLabel73.Values.Text = "On Load"
        '
        'NoOfCablesLoadTT
        '
        Me.NoOfCablesLoadTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesLoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesLoadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfCablesLoadTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesLoadTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesLoadTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesLoadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesLoadTT.Enabled = False
        Me.NoOfCablesLoadTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NoOfCablesLoadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesLoadTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.Increment = 0.001R
        Me.NoOfCablesLoadTT.Location = New System.Drawing.Point(150, 30)
        Me.NoOfCablesLoadTT.MinValue = -1.7976R
        Me.NoOfCablesLoadTT.Name = "NoOfCablesLoadTT"
        Me.NoOfCablesLoadTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesLoadTT.TabIndex = 446
        Me.NoOfCablesLoadTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesLoadTT.WatermarkText = "Cables-Load"
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel74.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel74.Location = New System.Drawing.Point(10, 30)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(118, 18)
        Me.KryptonLabel74.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel74.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel74.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel74.TabIndex = 447
        Me.KryptonLabel74.Values.Text = "No Of Cables/Phase"
        '
        'SelectCableG
        '
        Me.SelectCableG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SelectCableG.HeaderVisibleSecondary = False
        Me.SelectCableG.Location = New System.Drawing.Point(10, 160)
        Me.SelectCableG.Name = "SelectCableG"
        '
        'SelectCableG.Panel
        '
        Me.SelectCableG.Panel.Controls.Add(Me.SelectCableDataGridTT)
        Me.SelectCableG.Size = New System.Drawing.Size(740, 220)
        Me.SelectCableG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SelectCableG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SelectCableG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCableG.TabIndex = 563
        Me.SelectCableG.Tag = ""
        Me.SelectCableG.ValuesPrimary.Heading = "Selected Cable(s)"
        Me.SelectCableG.ValuesPrimary.Image = Nothing
        Me.SelectCableG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SelectCableDataGridTT
        '
        Me.SelectCableDataGridTT.AllowUserToAddRows = False
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SelectCableDataGridTT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.SelectCableDataGridTT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectCableDataGridTT.DefaultCellStyle = DataGridViewCellStyle35
        Me.SelectCableDataGridTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SelectCableDataGridTT.EnableHeadersVisualStyles = False
        Me.SelectCableDataGridTT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SelectCableDataGridTT.Location = New System.Drawing.Point(0, 0)
        Me.SelectCableDataGridTT.MultiSelect = False
        Me.SelectCableDataGridTT.Name = "SelectCableDataGridTT"
        Me.SelectCableDataGridTT.ReadOnly = True
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SelectCableDataGridTT.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.SelectCableDataGridTT.RowHeadersWidth = 30
        Me.SelectCableDataGridTT.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCableDataGridTT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SelectCableDataGridTT.Size = New System.Drawing.Size(738, 197)
        Me.SelectCableDataGridTT.TabIndex = 386
        '
        'CalculatedParameterG
        '
        Me.CalculatedParameterG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CalculatedParameterG.HeaderVisibleSecondary = False
        Me.CalculatedParameterG.Location = New System.Drawing.Point(10, 10)
        Me.CalculatedParameterG.Name = "CalculatedParameterG"
        '
        'CalculatedParameterG.Panel
        '
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel87)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.kAWithStand)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel86)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel85)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel84)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel63)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.NeutralCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.LabelX40)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel64)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel65)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.StartingCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel66)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel61)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.ActualSCCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel62)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel59)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.OverAllDeratedCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel60)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label37)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.FullLoadCurrentTT)
        Me.CalculatedParameterG.Size = New System.Drawing.Size(740, 140)
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterG.TabIndex = 562
        Me.CalculatedParameterG.Tag = ""
        Me.CalculatedParameterG.ValuesPrimary.Heading = "Calculated Paramters"
        Me.CalculatedParameterG.ValuesPrimary.Image = Nothing
        Me.CalculatedParameterG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel87
        '
        Me.KryptonLabel87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel87.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel87.Location = New System.Drawing.Point(250, 90)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.Size = New System.Drawing.Size(77, 18)
        Me.KryptonLabel87.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel87.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel87.TabIndex = 651
        Me.KryptonLabel87.Values.Text = "kA for 1 Sec"
        '
        'kAWithStand
        '
        Me.kAWithStand.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.kAWithStand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.kAWithStand.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.kAWithStand.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.kAWithStand.DisabledForeColor = System.Drawing.Color.Blue
        Me.kAWithStand.DisplayFormat = "#######0.##"
        Me.kAWithStand.Enabled = False
        Me.kAWithStand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kAWithStand.Increment = 1.0R
        Me.kAWithStand.Location = New System.Drawing.Point(170, 90)
        Me.kAWithStand.MinValue = -1.7976R
        Me.kAWithStand.Name = "kAWithStand"
        Me.kAWithStand.Size = New System.Drawing.Size(80, 22)
        Me.kAWithStand.TabIndex = 648
        Me.kAWithStand.WatermarkColor = System.Drawing.Color.Blue
        Me.kAWithStand.WatermarkText = "kA Withstand"
        '
        'KryptonLabel86
        '
        Me.KryptonLabel86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel86.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel86.Location = New System.Drawing.Point(700, 90)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel86.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel86.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel86.TabIndex = 650
        Me.KryptonLabel86.Values.Text = "Amp."
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel85.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(162, 18)
        Me.KryptonLabel85.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.TabIndex = 649
        Me.KryptonLabel85.Values.Text = "Through Fault Withstanding"
        '
        'KryptonLabel84
        '
        Me.KryptonLabel84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel84.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel84.Location = New System.Drawing.Point(260, 10)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(104, 18)
        Me.KryptonLabel84.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel84.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel84.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel84.TabIndex = 458
        Me.KryptonLabel84.Values.Text = "Full Load Current"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel63.Location = New System.Drawing.Point(700, 60)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel63.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.TabIndex = 457
        Me.KryptonLabel63.Values.Text = "Amp."
        '
        'NeutralCurrentTT
        '
        Me.NeutralCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NeutralCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NeutralCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralCurrentTT.DisplayFormat = "#######0.#####"
        Me.NeutralCurrentTT.Enabled = False
        Me.NeutralCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.NeutralCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.NeutralCurrentTT.Increment = 0.001R
        Me.NeutralCurrentTT.Location = New System.Drawing.Point(620, 60)
        Me.NeutralCurrentTT.MinValue = -1.7976R
        Me.NeutralCurrentTT.Name = "NeutralCurrentTT"
        Me.NeutralCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.NeutralCurrentTT.TabIndex = 455
        Me.NeutralCurrentTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NeutralCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralCurrentTT.WatermarkText = "Busbar Length"
        '
        'LabelX40
        '
        Me.LabelX40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX40.Location = New System.Drawing.Point(450, 90)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(167, 18)
        Me.LabelX40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.TabIndex = 645
        Me.LabelX40.Values.Text = "Protective Switchgear Rating"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel64.Location = New System.Drawing.Point(450, 60)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(165, 18)
        Me.KryptonLabel64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.TabIndex = 456
        Me.KryptonLabel64.Values.Text = "Neutral Current (Harmonics)"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel65.Location = New System.Drawing.Point(700, 30)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel65.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel65.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.TabIndex = 454
        Me.KryptonLabel65.Values.Text = "Amp."
        '
        'StartingCurrentTT
        '
        Me.StartingCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StartingCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartingCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartingCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingCurrentTT.DisplayFormat = "#######0.##"
        Me.StartingCurrentTT.Enabled = False
        Me.StartingCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.StartingCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.StartingCurrentTT.Increment = 0.001R
        Me.StartingCurrentTT.Location = New System.Drawing.Point(620, 30)
        Me.StartingCurrentTT.MinValue = -1.7976R
        Me.StartingCurrentTT.Name = "StartingCurrentTT"
        Me.StartingCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.StartingCurrentTT.TabIndex = 452
        Me.StartingCurrentTT.WatermarkColor = System.Drawing.Color.Blue
        Me.StartingCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingCurrentTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel66.Location = New System.Drawing.Point(450, 30)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(133, 18)
        Me.KryptonLabel66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.TabIndex = 453
        Me.KryptonLabel66.Values.Text = "Motor Starting Current"
        '
        'ProtectiveSwitchgearRatingTT
        '
        Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProtectiveSwitchgearRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ProtectiveSwitchgearRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProtectiveSwitchgearRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTT.DisplayFormat = "#######0.##"
        Me.ProtectiveSwitchgearRatingTT.Enabled = False
        Me.ProtectiveSwitchgearRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingTT.Increment = 1.0R
        Me.ProtectiveSwitchgearRatingTT.Location = New System.Drawing.Point(620, 90)
        Me.ProtectiveSwitchgearRatingTT.MinValue = -1.7976R
        Me.ProtectiveSwitchgearRatingTT.Name = "ProtectiveSwitchgearRatingTT"
        Me.ProtectiveSwitchgearRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveSwitchgearRatingTT.TabIndex = 646
        Me.ProtectiveSwitchgearRatingTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTT.WatermarkText = "Protective Switchgear Rating"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel61.Location = New System.Drawing.Point(250, 60)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(77, 18)
        Me.KryptonLabel61.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel61.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.TabIndex = 451
        Me.KryptonLabel61.Values.Text = "kA for 1 Sec"
        '
        'ActualSCCurrentTT
        '
        Me.ActualSCCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ActualSCCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ActualSCCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ActualSCCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ActualSCCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActualSCCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ActualSCCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ActualSCCurrentTT.DisplayFormat = "#######0.#####"
        Me.ActualSCCurrentTT.Enabled = False
        Me.ActualSCCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ActualSCCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualSCCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.ActualSCCurrentTT.Increment = 0.001R
        Me.ActualSCCurrentTT.Location = New System.Drawing.Point(170, 60)
        Me.ActualSCCurrentTT.MinValue = -1.7976R
        Me.ActualSCCurrentTT.Name = "ActualSCCurrentTT"
        Me.ActualSCCurrentTT.Size = New System.Drawing.Size(80, 22)
    End Sub
End Class
