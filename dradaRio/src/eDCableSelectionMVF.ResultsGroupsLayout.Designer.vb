Partial Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        Me.eDCalculatedParameters.ValuesPrimary.Heading = "More Parameters Of Selected Cable"
        CType(Me.eDCalculatedParameters.ValuesPrimary, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Image = CType(resources.GetObject("eDCalculatedParameters.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCalculatedParameters.ValuesSecondary.Heading = ""
        Me.ResultantParametersG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBoxLightProfessional
        Me.ResultantParametersG.HeaderVisibleSecondary = False
        Me.ResultantParametersG.Location = New System.Drawing.Point(10, 410)
        Me.ResultantParametersG.Name = "ResultantParametersG"
        '
        'ResultantParametersG.Panel
        '
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel75)
        Me.ResultantParametersG.Panel.Controls.Add(Me.StartingVoltageDropTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel70)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSelectedTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel69)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSVDTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel68)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesVDTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel67)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSCRTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel71)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NominalVoltageDropTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel72)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel73)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesLoadTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel74)
        Me.ResultantParametersG.Size = New System.Drawing.Size(740, 110)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Red
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Red
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.TabIndex = 564
        Me.ResultantParametersG.Tag = ""
        Me.ResultantParametersG.ValuesPrimary.Heading = "Cable Selection"
        CType(Me.ResultantParametersG.ValuesPrimary, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Image = Nothing
        Me.ResultantParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel75.Location = New System.Drawing.Point(600, 60)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel75.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.TabIndex = 461
        Me.KryptonLabel75.Values.Text = "%"
        '
        'StartingVoltageDropTT
        '
        '
        '
        '
        Me.StartingVoltageDropTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StartingVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartingVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.StartingVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingVoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StartingVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.DisplayFormat = "#######0.##"
        Me.StartingVoltageDropTT.Enabled = False
        Me.StartingVoltageDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.StartingVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.Increment = 0.001R
        Me.StartingVoltageDropTT.Location = New System.Drawing.Point(500, 60)
        Me.StartingVoltageDropTT.MinValue = -1.7976R
        Me.StartingVoltageDropTT.Name = "StartingVoltageDropTT"
        Me.StartingVoltageDropTT.Size = New System.Drawing.Size(100, 22)
        Me.StartingVoltageDropTT.TabIndex = 460
        Me.StartingVoltageDropTT.WatermarkColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel70.Location = New System.Drawing.Point(630, 10)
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
        '
        '
        '
        Me.NoOfCablesSelectedTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSelectedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSelectedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfCablesSelectedTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSelectedTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSelectedTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSelectedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSelectedTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSelectedTT.Enabled = False
        Me.NoOfCablesSelectedTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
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
        Me.NoOfCablesSelectedTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel69.Location = New System.Drawing.Point(500, 10)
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
        '
        '
        '
        Me.NoOfCablesSVDTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSVDTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSVDTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfCablesSVDTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSVDTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSVDTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSVDTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSVDTT.Enabled = False
        Me.NoOfCablesSVDTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.NoOfCablesSVDTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSVDTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.Increment = 0.001R
        Me.NoOfCablesSVDTT.Location = New System.Drawing.Point(500, 30)
        Me.NoOfCablesSVDTT.MinValue = -1.7976R
        Me.NoOfCablesSVDTT.Name = "NoOfCablesSVDTT"
        Me.NoOfCablesSVDTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesSVDTT.TabIndex = 456
        Me.NoOfCablesSVDTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesSVDTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesSVDTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel68.Location = New System.Drawing.Point(380, 10)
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
        '
        '
        '
        Me.NoOfCablesVDTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesVDTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesVDTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfCablesVDTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesVDTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesVDTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesVDTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesVDTT.Enabled = False
        Me.NoOfCablesVDTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.NoOfCablesVDTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesVDTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.Increment = 0.001R
        Me.NoOfCablesVDTT.Location = New System.Drawing.Point(380, 30)
        Me.NoOfCablesVDTT.MinValue = -1.7976R
        Me.NoOfCablesVDTT.Name = "NoOfCablesVDTT"
        Me.NoOfCablesVDTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesVDTT.TabIndex = 454
        Me.NoOfCablesVDTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesVDTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesVDTT.WatermarkText = "Busbar Length"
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
        '
        '
        '
        Me.NoOfCablesSCRTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesSCRTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesSCRTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfCablesSCRTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesSCRTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesSCRTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesSCRTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesSCRTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesSCRTT.Enabled = False
        Me.NoOfCablesSCRTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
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
        Me.NoOfCablesSCRTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel71.Location = New System.Drawing.Point(480, 60)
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
        '
        '
        '
        Me.NominalVoltageDropTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NominalVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NominalVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NominalVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.DisplayFormat = "#######0.##"
        Me.NominalVoltageDropTT.Enabled = False
        Me.NominalVoltageDropTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.NominalVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.Increment = 0.001R
        Me.NominalVoltageDropTT.Location = New System.Drawing.Point(380, 60)
        Me.NominalVoltageDropTT.MinValue = -1.7976R
        Me.NominalVoltageDropTT.Name = "NominalVoltageDropTT"
        Me.NominalVoltageDropTT.Size = New System.Drawing.Size(100, 22)
        Me.NominalVoltageDropTT.TabIndex = 449
        Me.NominalVoltageDropTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel72.Location = New System.Drawing.Point(10, 60)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(176, 18)
        Me.KryptonLabel72.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.TabIndex = 450
        Me.KryptonLabel72.Values.Text = "Voltage Drop On Selected Size"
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
        '
        '
        '
        Me.NoOfCablesLoadTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoOfCablesLoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfCablesLoadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfCablesLoadTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfCablesLoadTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoOfCablesLoadTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfCablesLoadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.DisplayFormat = "#######0.##"
        Me.NoOfCablesLoadTT.Enabled = False
        Me.NoOfCablesLoadTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.NoOfCablesLoadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesLoadTT.ForeColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.Increment = 0.001R
        Me.NoOfCablesLoadTT.Location = New System.Drawing.Point(160, 30)
        Me.NoOfCablesLoadTT.MinValue = -1.7976R
        Me.NoOfCablesLoadTT.Name = "NoOfCablesLoadTT"
        Me.NoOfCablesLoadTT.Size = New System.Drawing.Size(100, 22)
        Me.NoOfCablesLoadTT.TabIndex = 446
        Me.NoOfCablesLoadTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NoOfCablesLoadTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfCablesLoadTT.WatermarkText = "Busbar Length"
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
        Me.SelectCableG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBoxLightProfessional
        Me.SelectCableG.HeaderVisibleSecondary = False
        Me.SelectCableG.Location = New System.Drawing.Point(10, 160)
        Me.SelectCableG.Name = "SelectCableG"
        '
        'SelectCableG.Panel
        '
        Me.SelectCableG.Panel.Controls.Add(Me.SelectCableDataGridTT)
        Me.SelectCableG.Size = New System.Drawing.Size(740, 240)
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
        CType(Me.SelectCableG.ValuesPrimary, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Image = Nothing
        Me.SelectCableG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SelectCableDataGridTT
        '
        Me.SelectCableDataGridTT.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SelectCableDataGridTT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SelectCableDataGridTT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectCableDataGridTT.DefaultCellStyle = DataGridViewCellStyle2
        Me.SelectCableDataGridTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SelectCableDataGridTT.EnableHeadersVisualStyles = False
        Me.SelectCableDataGridTT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SelectCableDataGridTT.Location = New System.Drawing.Point(0, 0)
        Me.SelectCableDataGridTT.MultiSelect = False
        Me.SelectCableDataGridTT.Name = "SelectCableDataGridTT"
        Me.SelectCableDataGridTT.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SelectCableDataGridTT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SelectCableDataGridTT.RowHeadersWidth = 30
        Me.SelectCableDataGridTT.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCableDataGridTT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SelectCableDataGridTT.Size = New System.Drawing.Size(738, 217)
        Me.SelectCableDataGridTT.TabIndex = 386
        '
        'CalculatedParameterG
        '
        Me.CalculatedParameterG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBoxLightProfessional
        Me.CalculatedParameterG.HeaderVisibleSecondary = False
        Me.CalculatedParameterG.Location = New System.Drawing.Point(10, 10)
        Me.CalculatedParameterG.Name = "CalculatedParameterG"
        '
        'CalculatedParameterG.Panel
        '
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel111)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel107)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.kAWithStand)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel108)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel109)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel110)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.ProtectiveSwitchgearRatingTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel63)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.HarmonicsCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel64)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel65)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.StartingCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel66)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.ActualSCCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel62)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel59)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.OverAllDeratedCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel60)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label37)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.FullLoadCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label16)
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
        CType(Me.CalculatedParameterG.ValuesPrimary, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Image = Nothing
        Me.CalculatedParameterG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel111
        '
        Me.KryptonLabel111.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel111.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel111.Location = New System.Drawing.Point(250, 60)
        Me.KryptonLabel111.Name = "KryptonLabel111"
        Me.KryptonLabel111.Size = New System.Drawing.Size(77, 18)
        Me.KryptonLabel111.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel111.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel111.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel111.TabIndex = 658
        Me.KryptonLabel111.Values.Text = "kA for 1 Sec"
        '
        'KryptonLabel107
        '
        Me.KryptonLabel107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel107.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel107.Location = New System.Drawing.Point(250, 90)
        Me.KryptonLabel107.Name = "KryptonLabel107"
        Me.KryptonLabel107.Size = New System.Drawing.Size(77, 18)
        Me.KryptonLabel107.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel107.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel107.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel107.TabIndex = 657
        Me.KryptonLabel107.Values.Text = "kA for 1 Sec"
        '
        'kAWithStand
        '
        '
        '
        '
        Me.kAWithStand.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.kAWithStand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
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
        Me.kAWithStand.TabIndex = 654
        Me.kAWithStand.WatermarkColor = System.Drawing.Color.Blue
        Me.kAWithStand.WatermarkText = "kA Withstand"
        '
        'KryptonLabel108
        '
        Me.KryptonLabel108.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel108.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel108.Location = New System.Drawing.Point(695, 90)
        Me.KryptonLabel108.Name = "KryptonLabel108"
        Me.KryptonLabel108.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel108.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel108.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel108.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel108.TabIndex = 656
        Me.KryptonLabel108.Values.Text = "Amp."
        '
        'KryptonLabel109
        '
        Me.KryptonLabel109.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel109.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel109.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel109.Name = "KryptonLabel109"
        Me.KryptonLabel109.Size = New System.Drawing.Size(162, 18)
        Me.KryptonLabel109.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel109.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel109.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel109.TabIndex = 655
        Me.KryptonLabel109.Values.Text = "Through Fault Withstanding"
        '
        'KryptonLabel110
        '
        Me.KryptonLabel110.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel110.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel110.Location = New System.Drawing.Point(440, 90)
        Me.KryptonLabel110.Name = "KryptonLabel110"
        Me.KryptonLabel110.Size = New System.Drawing.Size(167, 18)
        Me.KryptonLabel110.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel110.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel110.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel110.TabIndex = 652
        Me.KryptonLabel110.Values.Text = "Protective Switchgear Rating"
        '
        'ProtectiveSwitchgearRatingTT
        '
        '
        '
        '
        Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ProtectiveSwitchgearRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ProtectiveSwitchgearRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ProtectiveSwitchgearRatingTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProtectiveSwitchgearRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProtectiveSwitchgearRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTT.DisplayFormat = "#######0.##"
        Me.ProtectiveSwitchgearRatingTT.Enabled = False
        Me.ProtectiveSwitchgearRatingTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.ProtectiveSwitchgearRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingTT.ForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTT.Increment = 0.001R
        Me.ProtectiveSwitchgearRatingTT.Location = New System.Drawing.Point(610, 90)
        Me.ProtectiveSwitchgearRatingTT.MinValue = -1.7976R
        Me.ProtectiveSwitchgearRatingTT.Name = "ProtectiveSwitchgearRatingTT"
        Me.ProtectiveSwitchgearRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveSwitchgearRatingTT.TabIndex = 627
        Me.ProtectiveSwitchgearRatingTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingTT.WatermarkText = "Protective"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel63.Location = New System.Drawing.Point(690, 60)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel63.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.TabIndex = 457
        Me.KryptonLabel63.Values.Text = "Amp."
        '
        'HarmonicsCurrentTT
        '
        '
        '
        '
        Me.HarmonicsCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HarmonicsCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HarmonicsCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.HarmonicsCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HarmonicsCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HarmonicsCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HarmonicsCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HarmonicsCurrentTT.DisplayFormat = "#######0.##"
        Me.HarmonicsCurrentTT.Enabled = False
        Me.HarmonicsCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.TabNewLine
        Me.HarmonicsCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmonicsCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.HarmonicsCurrentTT.Increment = 0.001R
        Me.HarmonicsCurrentTT.Location = New System.Drawing.Point(610, 60)
        Me.HarmonicsCurrentTT.MinValue = -1.7976R
        Me.HarmonicsCurrentTT.Name = "HarmonicsCurrentTT"
        Me.HarmonicsCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.HarmonicsCurrentTT.TabIndex = 455
        Me.HarmonicsCurrentTT.WatermarkColor = System.Drawing.Color.Blue
        Me.HarmonicsCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmonicsCurrentTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel64.Location = New System.Drawing.Point(440, 60)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(112, 18)
        Me.KryptonLabel64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.TabIndex = 456
        Me.KryptonLabel64.Values.Text = "Harmonics Current"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
