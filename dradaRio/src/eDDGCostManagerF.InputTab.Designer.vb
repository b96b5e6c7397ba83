Partial Class eDDGCostManagerF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGCostManagerF))
        '
        'PerYearServiceCostTT
        '
        '
        '
        '
        Me.PerYearServiceCostTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PerYearServiceCostTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PerYearServiceCostTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PerYearServiceCostTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PerYearServiceCostTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PerYearServiceCostTT.DisplayFormat = "#######0.##"
        Me.PerYearServiceCostTT.Enabled = False
        Me.PerYearServiceCostTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerYearServiceCostTT.ForeColor = System.Drawing.Color.Blue
        Me.PerYearServiceCostTT.Increment = 1.0R
        Me.PerYearServiceCostTT.Location = New System.Drawing.Point(480, 140)
        Me.PerYearServiceCostTT.MaxValue = 1.0E+308R
        Me.PerYearServiceCostTT.MinValue = 0.0R
        Me.PerYearServiceCostTT.Name = "PerYearServiceCostTT"
        Me.PerYearServiceCostTT.Size = New System.Drawing.Size(80, 22)
        Me.PerYearServiceCostTT.TabIndex = 427
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(390, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(66, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 421
        Me.Label43.Values.Text = "Per Month"
        '
        'PerYearLubOilCostTT
        '
        '
        '
        '
        Me.PerYearLubOilCostTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PerYearLubOilCostTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PerYearLubOilCostTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PerYearLubOilCostTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PerYearLubOilCostTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PerYearLubOilCostTT.DisplayFormat = "#######0.##"
        Me.PerYearLubOilCostTT.Enabled = False
        Me.PerYearLubOilCostTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerYearLubOilCostTT.ForeColor = System.Drawing.Color.Blue
        Me.PerYearLubOilCostTT.Increment = 1.0R
        Me.PerYearLubOilCostTT.Location = New System.Drawing.Point(480, 110)
        Me.PerYearLubOilCostTT.MaxValue = 1.0E+308R
        Me.PerYearLubOilCostTT.MinValue = 0.0R
        Me.PerYearLubOilCostTT.Name = "PerYearLubOilCostTT"
        Me.PerYearLubOilCostTT.Size = New System.Drawing.Size(80, 22)
        Me.PerYearLubOilCostTT.TabIndex = 426
        '
        'PerYearDieselCosnumptionTT
        '
        '
        '
        '
        Me.PerYearDieselCosnumptionTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PerYearDieselCosnumptionTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PerYearDieselCosnumptionTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PerYearDieselCosnumptionTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PerYearDieselCosnumptionTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PerYearDieselCosnumptionTT.DisplayFormat = "#######0.##"
        Me.PerYearDieselCosnumptionTT.Enabled = False
        Me.PerYearDieselCosnumptionTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerYearDieselCosnumptionTT.ForeColor = System.Drawing.Color.Blue
        Me.PerYearDieselCosnumptionTT.Increment = 1.0R
        Me.PerYearDieselCosnumptionTT.Location = New System.Drawing.Point(480, 50)
        Me.PerYearDieselCosnumptionTT.MaxValue = 1.0E+308R
        Me.PerYearDieselCosnumptionTT.MinValue = 0.0R
        Me.PerYearDieselCosnumptionTT.Name = "PerYearDieselCosnumptionTT"
        Me.PerYearDieselCosnumptionTT.Size = New System.Drawing.Size(80, 22)
        Me.PerYearDieselCosnumptionTT.TabIndex = 422
        '
        'PerYearDieselCostTT
        '
        '
        '
        '
        Me.PerYearDieselCostTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PerYearDieselCostTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PerYearDieselCostTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PerYearDieselCostTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PerYearDieselCostTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PerYearDieselCostTT.DisplayFormat = "#######0.##"
        Me.PerYearDieselCostTT.Enabled = False
        Me.PerYearDieselCostTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerYearDieselCostTT.ForeColor = System.Drawing.Color.Blue
        Me.PerYearDieselCostTT.Increment = 1.0R
        Me.PerYearDieselCostTT.Location = New System.Drawing.Point(480, 80)
        Me.PerYearDieselCostTT.MaxValue = 1.0E+308R
        Me.PerYearDieselCostTT.MinValue = 0.0R
        Me.PerYearDieselCostTT.Name = "PerYearDieselCostTT"
        Me.PerYearDieselCostTT.Size = New System.Drawing.Size(80, 22)
        Me.PerYearDieselCostTT.TabIndex = 423
        '
        'PowerGenerationG
        '
        Me.PowerGenerationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.PowerGenerationG.HeaderVisibleSecondary = False
        Me.PowerGenerationG.Location = New System.Drawing.Point(10, 10)
        Me.PowerGenerationG.Name = "PowerGenerationG"
        '
        'PowerGenerationG.Panel
        '
        Me.PowerGenerationG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.PowerGenerationG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.PowerGenerationG.Panel.Controls.Add(Me.Label40)
        Me.PowerGenerationG.Panel.Controls.Add(Me.UnitGeneratedPerLtrDieselTT)
        Me.PowerGenerationG.Panel.Controls.Add(Me.Label39)
        Me.PowerGenerationG.Panel.Controls.Add(Me.Label36)
        Me.PowerGenerationG.Panel.Controls.Add(Me.UnitGeneratedPerYearTT)
        Me.PowerGenerationG.Panel.Controls.Add(Me.UnitGeneratedPerHourTT)
        Me.PowerGenerationG.Panel.Controls.Add(Me.Label37)
        Me.PowerGenerationG.Size = New System.Drawing.Size(580, 100)
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PowerGenerationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerGenerationG.TabIndex = 566
        Me.PowerGenerationG.Tag = ""
        Me.PowerGenerationG.ValuesPrimary.Heading = "Power Generation"
        Me.PowerGenerationG.ValuesPrimary.Image = Nothing
        Me.PowerGenerationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel4.Location = New System.Drawing.Point(520, 10)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 402
        Me.KryptonLabel4.Values.Text = "kWH"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(220, 10)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 401
        Me.KryptonLabel3.Values.Text = "kWH"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(360, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 400
        Me.Label40.Values.Text = "(Average)"
        '
        'UnitGeneratedPerLtrDieselTT
        '
        '
        '
        '
        Me.UnitGeneratedPerLtrDieselTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UnitGeneratedPerLtrDieselTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.UnitGeneratedPerLtrDieselTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UnitGeneratedPerLtrDieselTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitGeneratedPerLtrDieselTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerLtrDieselTT.DisplayFormat = "#######0.##"
        Me.UnitGeneratedPerLtrDieselTT.Enabled = False
        Me.UnitGeneratedPerLtrDieselTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitGeneratedPerLtrDieselTT.ForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerLtrDieselTT.Increment = 1.0R
        Me.UnitGeneratedPerLtrDieselTT.Location = New System.Drawing.Point(280, 40)
        Me.UnitGeneratedPerLtrDieselTT.Name = "UnitGeneratedPerLtrDieselTT"
        Me.UnitGeneratedPerLtrDieselTT.Size = New System.Drawing.Size(80, 22)
        Me.UnitGeneratedPerLtrDieselTT.TabIndex = 399
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(100, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(175, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 398
        Me.Label39.Values.Text = "Unit Generated / Ltr. of Diesel"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(280, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(130, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 371
        Me.Label36.Values.Text = "Unit Generated / Year"
        '
        'UnitGeneratedPerYearTT
        '
        '
        '
        '
        Me.UnitGeneratedPerYearTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UnitGeneratedPerYearTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.UnitGeneratedPerYearTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UnitGeneratedPerYearTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitGeneratedPerYearTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerYearTT.DisplayFormat = "#######0.##"
        Me.UnitGeneratedPerYearTT.Enabled = False
        Me.UnitGeneratedPerYearTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitGeneratedPerYearTT.ForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerYearTT.Increment = 1.0R
        Me.UnitGeneratedPerYearTT.Location = New System.Drawing.Point(440, 10)
        Me.UnitGeneratedPerYearTT.Name = "UnitGeneratedPerYearTT"
        Me.UnitGeneratedPerYearTT.Size = New System.Drawing.Size(80, 22)
        Me.UnitGeneratedPerYearTT.TabIndex = 372
        '
        'UnitGeneratedPerHourTT
        '
        '
        '
        '
        Me.UnitGeneratedPerHourTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UnitGeneratedPerHourTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.UnitGeneratedPerHourTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UnitGeneratedPerHourTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitGeneratedPerHourTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerHourTT.DisplayFormat = "#######0.##"
        Me.UnitGeneratedPerHourTT.Enabled = False
        Me.UnitGeneratedPerHourTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitGeneratedPerHourTT.ForeColor = System.Drawing.Color.Blue
        Me.UnitGeneratedPerHourTT.Increment = 1.0R
        Me.UnitGeneratedPerHourTT.Location = New System.Drawing.Point(140, 10)
        Me.UnitGeneratedPerHourTT.Name = "UnitGeneratedPerHourTT"
        Me.UnitGeneratedPerHourTT.Size = New System.Drawing.Size(80, 22)
        Me.UnitGeneratedPerHourTT.TabIndex = 374
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 373
        Me.Label37.Values.Text = "Unit Generated / Hour"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(470, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(470, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(470, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        '
        '
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "R0"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "R1"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "R2"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "R3"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "R4"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "R5"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "R6"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "R7"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "R8"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "R9"
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "R10"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(578, 383)
        Me.SavedDataGridT.TabIndex = 2
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DGSetModelT
        '
        '
        '
        '
        Me.DGSetModelT.Border.Class = "TextBoxBorder"
        Me.DGSetModelT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DGSetModelT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DGSetModelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGSetModelT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DGSetModelT, True)
        Me.DGSetModelT.Location = New System.Drawing.Point(140, 10)
        Me.DGSetModelT.Name = "DGSetModelT"
        Me.DGSetModelT.PreventEnterBeep = True
        Me.DGSetModelT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DGSetModelT, New DevComponents.DotNetBar.SuperTooltipInfo("Engine Make", "dradaRio", "Message", Nothing, CType(resources.GetObject("DGSetModelT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DGSetModelT.TabIndex = 408
        Me.DGSetModelT.Text = "Cummins"
        Me.DGSetModelT.WatermarkText = "DG Set Model No"
        '
        'EngineModelT
        '
        '
        '
        '
        Me.EngineModelT.Border.Class = "TextBoxBorder"
        Me.EngineModelT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EngineModelT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EngineModelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngineModelT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EngineModelT, True)
        Me.EngineModelT.Location = New System.Drawing.Point(140, 70)
        Me.EngineModelT.Name = "EngineModelT"
        Me.EngineModelT.PreventEnterBeep = True
        Me.EngineModelT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.EngineModelT, New DevComponents.DotNetBar.SuperTooltipInfo("Engine Make", "dradaRio", "Message", Nothing, CType(resources.GetObject("EngineModelT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.EngineModelT.TabIndex = 409
        Me.EngineModelT.Text = "Cummins"
        Me.EngineModelT.WatermarkText = "Engine Model"
        '
        'TechnicalDetailsG
        '
        Me.TechnicalDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.TechnicalDetailsG.HeaderVisibleSecondary = False
        Me.TechnicalDetailsG.Location = New System.Drawing.Point(10, 150)
        Me.TechnicalDetailsG.Name = "TechnicalDetailsG"
        '
        'TechnicalDetailsG.Panel
        '
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label34)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label33)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label9)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label8)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label4)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label1)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label27)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.AvgOpHoursperyearT)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label12)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.AverageOperatingLoadT)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label23)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label13)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label22)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.DieselCostT)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.Label21)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.FanHpT)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.AlternatorEfficiencyT)
        Me.TechnicalDetailsG.Panel.Controls.Add(Me.SpFuelConsumptionT)
        Me.TechnicalDetailsG.Size = New System.Drawing.Size(580, 130)
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TechnicalDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechnicalDetailsG.TabIndex = 2
        Me.TechnicalDetailsG.Tag = ""
        Me.TechnicalDetailsG.ValuesPrimary.Heading = "Technical Details"
        Me.TechnicalDetailsG.ValuesPrimary.Image = Nothing
        Me.TechnicalDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'GeneralG
        '
        Me.GeneralG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.GeneralG.HeaderVisibleSecondary = False
        Me.GeneralG.Location = New System.Drawing.Point(10, 10)
        Me.GeneralG.Name = "GeneralG"
        '
        'GeneralG.Panel
        '
        Me.GeneralG.Panel.Controls.Add(Me.EngineModelT)
        Me.GeneralG.Panel.Controls.Add(Me.DGSetModelT)
        Me.GeneralG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.GeneralG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.GeneralG.Panel.Controls.Add(Me.EngineMakeT)
        Me.GeneralG.Panel.Controls.Add(Me.Label2)
        Me.GeneralG.Panel.Controls.Add(Me.DGsetDutyT)
        Me.GeneralG.Panel.Controls.Add(Me.Label3)
        Me.GeneralG.Panel.Controls.Add(Me.DGSetCapacitykWeT)
        Me.GeneralG.Panel.Controls.Add(Me.Label5)
        Me.GeneralG.Panel.Controls.Add(Me.DGSetCapacitykVAT)
        Me.GeneralG.Panel.Controls.Add(Me.Label32)
        Me.GeneralG.Panel.Controls.Add(Me.Label11)
        Me.GeneralG.Panel.Controls.Add(Me.Label6)
        Me.GeneralG.Size = New System.Drawing.Size(580, 130)
        Me.GeneralG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GeneralG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.GeneralG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.GeneralG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.GeneralG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.GeneralG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.GeneralG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.GeneralG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralG.TabIndex = 1
        Me.GeneralG.Tag = ""
        Me.GeneralG.ValuesPrimary.Heading = "General Information"
        Me.GeneralG.ValuesPrimary.Image = Nothing
        Me.GeneralG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel2.Location = New System.Drawing.Point(520, 40)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(34, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 407
        Me.KryptonLabel2.Values.Text = "kWe"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel1.Location = New System.Drawing.Point(520, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 406
        Me.KryptonLabel1.Values.Text = "kVA"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(650, 432)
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
        Me.InputTabT.Controls.Add(Me.KryptonHeaderGroup1)
        Me.InputTabT.Controls.Add(Me.TechnicalDetailsG)
        Me.InputTabT.Controls.Add(Me.GeneralG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(600, 430)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(10, 290)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label19)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ServiceperiodT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label15)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label29)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label31)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label30)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ManDayCostT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label25)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label18)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.AvgConsumrableCostT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label17)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.SumpcapacityT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label24)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LubOilCostT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label14)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(580, 130)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
    End Sub

End Class
