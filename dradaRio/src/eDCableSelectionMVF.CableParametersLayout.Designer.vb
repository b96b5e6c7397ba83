Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the form
    'It can be modified using the form editor
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.Label97.Location = New System.Drawing.Point(260, 250)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(102, 33)
        Me.Label97.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label97.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label97.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.TabIndex = 607
        Me.Label97.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Impedance"
        '
        'SystemTT
        '
        Me.SystemTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SystemTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SystemTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SystemTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SystemTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SystemTT.DisplayFormat = "#######0.##"
        Me.SystemTT.Enabled = False
        Me.SystemTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemTT.Increment = 1.0R
        Me.SystemTT.Location = New System.Drawing.Point(140, 290)
        Me.SystemTT.MinValue = -1.7976R
        Me.SystemTT.Name = "SystemTT"
        Me.SystemTT.Size = New System.Drawing.Size(70, 22)
        Me.SystemTT.TabIndex = 589
        Me.SystemTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SystemTT.WatermarkText = "System"
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.Maroon
        Me.Label85.Location = New System.Drawing.Point(10, 290)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(50, 18)
        Me.Label85.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label85.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.TabIndex = 593
        Me.Label85.Values.Text = "System"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(10, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(102, 33)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 564
        Me.Label33.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size"
        '
        'NominalThicknessofOuterSheathTT
        '
        Me.NominalThicknessofOuterSheathTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalThicknessofOuterSheathTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalThicknessofOuterSheathTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalThicknessofOuterSheathTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NominalThicknessofOuterSheathTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalThicknessofOuterSheathTT.DisplayFormat = "#######0.##"
        Me.NominalThicknessofOuterSheathTT.Enabled = False
        Me.NominalThicknessofOuterSheathTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalThicknessofOuterSheathTT.Increment = 1.0R
        Me.NominalThicknessofOuterSheathTT.Location = New System.Drawing.Point(630, 250)
        Me.NominalThicknessofOuterSheathTT.MinValue = -1.7976R
        Me.NominalThicknessofOuterSheathTT.Name = "NominalThicknessofOuterSheathTT"
        Me.NominalThicknessofOuterSheathTT.Size = New System.Drawing.Size(70, 22)
        Me.NominalThicknessofOuterSheathTT.TabIndex = 598
        Me.NominalThicknessofOuterSheathTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NominalThicknessofOuterSheathTT.WatermarkText = "Nominal Thickness of"
        '
        'LabelX4
        '
        Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX4.Location = New System.Drawing.Point(260, 290)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(55, 18)
        Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.TabIndex = 595
        Me.LabelX4.Values.Text = "Supplier"
        '
        'CoresTT
        '
        Me.CoresTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CoresTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CoresTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CoresTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoresTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoresTT.DisplayFormat = "#######0.##"
        Me.CoresTT.Enabled = False
        Me.CoresTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoresTT.Increment = 1.0R
        Me.CoresTT.Location = New System.Drawing.Point(630, 10)
        Me.CoresTT.MinValue = -1.7976R
        Me.CoresTT.Name = "CoresTT"
        Me.CoresTT.Size = New System.Drawing.Size(70, 22)
        Me.CoresTT.TabIndex = 568
        Me.CoresTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CoresTT.WatermarkText = "Cores"
        '
        'Label96
        '
        Me.Label96.ForeColor = System.Drawing.Color.Maroon
        Me.Label96.Location = New System.Drawing.Point(10, 250)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(102, 33)
        Me.Label96.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label96.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label96.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.TabIndex = 606
        Me.Label96.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Capacitance"
        '
        'ArmourTypeTT
        '
        Me.ArmourTypeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ArmourTypeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmourTypeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ArmourTypeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTypeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeTT.DisplayFormat = "#######0.##"
        Me.ArmourTypeTT.Enabled = False
        Me.ArmourTypeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeTT.Increment = 1.0R
        Me.ArmourTypeTT.Location = New System.Drawing.Point(630, 130)
        Me.ArmourTypeTT.MinValue = -1.7976R
        Me.ArmourTypeTT.Name = "ArmourTypeTT"
        Me.ArmourTypeTT.Size = New System.Drawing.Size(70, 22)
        Me.ArmourTypeTT.TabIndex = 579
        Me.ArmourTypeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ArmourTypeTT.WatermarkText = "Armour Type"
        '
        'OverallWeightTT
        '
        Me.OverallWeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallWeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallWeightTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallWeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallWeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallWeightTT.DisplayFormat = "#######0.##"
        Me.OverallWeightTT.Enabled = False
        Me.OverallWeightTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallWeightTT.Increment = 1.0R
        Me.OverallWeightTT.Location = New System.Drawing.Point(630, 170)
        Me.OverallWeightTT.MinValue = -1.7976R
        Me.OverallWeightTT.Name = "OverallWeightTT"
        Me.OverallWeightTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallWeightTT.TabIndex = 586
        Me.OverallWeightTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallWeightTT.WatermarkText = "Overall Weight "
        '
        'PhaseConductorSizeTT
        '
        Me.PhaseConductorSizeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PhaseConductorSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseConductorSizeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorSizeTT.DisplayFormat = "#######0.##"
        Me.PhaseConductorSizeTT.Enabled = False
        Me.PhaseConductorSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorSizeTT.Increment = 1.0R
        Me.PhaseConductorSizeTT.Location = New System.Drawing.Point(140, 10)
        Me.PhaseConductorSizeTT.MinValue = -1.7976R
        Me.PhaseConductorSizeTT.Name = "PhaseConductorSizeTT"
        Me.PhaseConductorSizeTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorSizeTT.TabIndex = 590
        Me.PhaseConductorSizeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorSizeTT.WatermarkText = "Phase Conductor"
        '
        'ReactanceTT
        '
        Me.ReactanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReactanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReactanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ReactanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReactanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ReactanceTT.DisplayFormat = "#######0.##"
        Me.ReactanceTT.Enabled = False
        Me.ReactanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactanceTT.Increment = 1.0R
        Me.ReactanceTT.Location = New System.Drawing.Point(630, 210)
        Me.ReactanceTT.MinValue = -1.7976R
        Me.ReactanceTT.Name = "ReactanceTT"
        Me.ReactanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ReactanceTT.TabIndex = 588
        Me.ReactanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ReactanceTT.WatermarkText = "Reactance"
        '
        'LabelX29
        '
        Me.LabelX29.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX29.Location = New System.Drawing.Point(500, 210)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(133, 33)
        Me.LabelX29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.TabIndex = 581
        Me.LabelX29.Values.Text = "Reactance At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PVC-70 °C XLPE-90 °C"
        '
        'CapacitanceTT
        '
        Me.CapacitanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapacitanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapacitanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.DisplayFormat = "#######0.##"
        Me.CapacitanceTT.Enabled = False
        Me.CapacitanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapacitanceTT.Increment = 1.0R
        Me.CapacitanceTT.Location = New System.Drawing.Point(140, 250)
        Me.CapacitanceTT.MinValue = -1.7976R
        Me.CapacitanceTT.Name = "CapacitanceTT"
        Me.CapacitanceTT.Size = New System.Drawing.Size(70, 22)
        Me.CapacitanceTT.TabIndex = 584
        Me.CapacitanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.WatermarkText = "Capacitance"
        '
        'LabelX27
        '
        Me.LabelX27.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX27.Location = New System.Drawing.Point(500, 170)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(91, 18)
        Me.LabelX27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.TabIndex = 580
        Me.LabelX27.Values.Text = "Overall Weight "
        '
        'Label95
        '
        Me.Label95.ForeColor = System.Drawing.Color.Maroon
        Me.Label95.Location = New System.Drawing.Point(500, 50)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(104, 33)
        Me.Label95.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label95.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label95.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.TabIndex = 605
        Me.Label95.Values.Text = "Current Rating in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ground"
        '
        'InsulationTypeTT
        '
        Me.InsulationTypeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InsulationTypeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InsulationTypeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InsulationTypeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.DisplayFormat = "#######0.##"
        Me.InsulationTypeTT.Enabled = False
        Me.InsulationTypeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeTT.Increment = 1.0R
        Me.InsulationTypeTT.Location = New System.Drawing.Point(630, 90)
        Me.InsulationTypeTT.MinValue = -1.7976R
        Me.InsulationTypeTT.Name = "InsulationTypeTT"
        Me.InsulationTypeTT.Size = New System.Drawing.Size(70, 22)
        Me.InsulationTypeTT.TabIndex = 574
        Me.InsulationTypeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.WatermarkText = "Insulation Type"
        '
        'PhaseConductorMaterialTT
        '
        Me.PhaseConductorMaterialTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorMaterialTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseConductorMaterialTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorMaterialTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorMaterialTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTT.DisplayFormat = "#######0.##"
        Me.PhaseConductorMaterialTT.Enabled = False
        Me.PhaseConductorMaterialTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialTT.Increment = 1.0R
        Me.PhaseConductorMaterialTT.Location = New System.Drawing.Point(390, 10)
        Me.PhaseConductorMaterialTT.MinValue = -1.7976R
        Me.PhaseConductorMaterialTT.Name = "PhaseConductorMaterialTT"
        Me.PhaseConductorMaterialTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorMaterialTT.TabIndex = 566
        Me.PhaseConductorMaterialTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTT.WatermarkText = "Protective Switchgear Rating"
        '
        'LabelX34
        '
        Me.LabelX34.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX34.Location = New System.Drawing.Point(10, 210)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(122, 33)
        Me.LabelX34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.TabIndex = 599
        Me.LabelX34.Values.Text = "Phase Conductor DC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Impedance"
        '
        'ShortCircuitWithstandCapacityTT
        '
        Me.ShortCircuitWithstandCapacityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitWithstandCapacityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShortCircuitWithstandCapacityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShortCircuitWithstandCapacityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitWithstandCapacityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitWithstandCapacityTT.DisplayFormat = "#######0.##"
        Me.ShortCircuitWithstandCapacityTT.Enabled = False
        Me.ShortCircuitWithstandCapacityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitWithstandCapacityTT.Increment = 1.0R
        Me.ShortCircuitWithstandCapacityTT.Location = New System.Drawing.Point(140, 170)
        Me.ShortCircuitWithstandCapacityTT.MinValue = -1.7976R
        Me.ShortCircuitWithstandCapacityTT.Name = "ShortCircuitWithstandCapacityTT"
        Me.ShortCircuitWithstandCapacityTT.Size = New System.Drawing.Size(70, 22)
        Me.ShortCircuitWithstandCapacityTT.TabIndex = 576
        Me.ShortCircuitWithstandCapacityTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ShortCircuitWithstandCapacityTT.WatermarkText = "Short Circuit Withstand"
        '
        'SupplierTT
        '
        Me.SupplierTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SupplierTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SupplierTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SupplierTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierTT.DisplayFormat = "#######0.##"
        Me.SupplierTT.Enabled = False
        Me.SupplierTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierTT.Increment = 1.0R
        Me.SupplierTT.Location = New System.Drawing.Point(390, 290)
        Me.SupplierTT.MinValue = -1.7976R
        Me.SupplierTT.Name = "SupplierTT"
        Me.SupplierTT.Size = New System.Drawing.Size(70, 22)
        Me.SupplierTT.TabIndex = 597
        Me.SupplierTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SupplierTT.WatermarkText = "Supplier"
        '
        'LabelX5
        '
        Me.LabelX5.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX5.Location = New System.Drawing.Point(260, 10)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(102, 33)
        Me.LabelX5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.TabIndex = 565
        Me.LabelX5.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'VoltageRatingUnEarthTT
        '
        Me.VoltageRatingUnEarthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageRatingUnEarthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageRatingUnEarthTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageRatingUnEarthTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageRatingUnEarthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageRatingUnEarthTT.DisplayFormat = "#######0.##"
        Me.VoltageRatingUnEarthTT.Enabled = False
        Me.VoltageRatingUnEarthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageRatingUnEarthTT.Increment = 1.0R
        Me.VoltageRatingUnEarthTT.Location = New System.Drawing.Point(390, 50)
        Me.VoltageRatingUnEarthTT.MinValue = -1.7976R
        Me.VoltageRatingUnEarthTT.Name = "VoltageRatingUnEarthTT"
        Me.VoltageRatingUnEarthTT.Size = New System.Drawing.Size(70, 22)
        Me.VoltageRatingUnEarthTT.TabIndex = 603
        Me.VoltageRatingUnEarthTT.WatermarkColor = System.Drawing.Color.Blue
        Me.VoltageRatingUnEarthTT.WatermarkText = "Voltage Rating UnEarth"
        '
        'Label84
        '
        Me.Label84.ForeColor = System.Drawing.Color.Maroon
        Me.Label84.Location = New System.Drawing.Point(500, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 18)
        Me.Label84.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label84.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label84.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.TabIndex = 592
        Me.Label84.Values.Text = "Cores"
        '
        'ResistanceTT
        '
        Me.ResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResistanceTT.DisplayFormat = "#######0.##"
        Me.ResistanceTT.Enabled = False
        Me.ResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistanceTT.Increment = 1.0R
        Me.ResistanceTT.Location = New System.Drawing.Point(390, 210)
        Me.ResistanceTT.Name = "ResistanceTT"
        Me.ResistanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ResistanceTT.TabIndex = 583
        Me.ResistanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ResistanceTT.WatermarkText = "Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)"
        '
        'LabelX8
        '
        Me.LabelX8.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX8.Location = New System.Drawing.Point(260, 50)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(138, 18)
        Me.LabelX8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.TabIndex = 601
        Me.LabelX8.Values.Text = "Voltage Rating UnEarth"
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.Color.Maroon
        Me.Label89.Location = New System.Drawing.Point(10, 90)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(90, 33)
        Me.Label89.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label89.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label89.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.TabIndex = 604
        Me.Label89.Values.Text = "Current Rating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Duct"
        '
        'LabelX19
        '
        Me.LabelX19.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX19.Location = New System.Drawing.Point(10, 50)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(123, 18)
        Me.LabelX19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.TabIndex = 572
        Me.LabelX19.Values.Text = "Voltage Rating Earth"
        '
        'LabelX17
        '
        Me.LabelX17.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX17.Location = New System.Drawing.Point(260, 90)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(104, 33)
        Me.LabelX17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.TabIndex = 569
        Me.LabelX17.Values.Text = "Current Rating in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Air"
        '
        'ArmourTT
        '
        Me.ArmourTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ArmourTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmourTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ArmourTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTT.DisplayFormat = "#######0.##"
        Me.ArmourTT.Enabled = False
        Me.ArmourTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTT.Increment = 1.0R
        Me.ArmourTT.Location = New System.Drawing.Point(390, 130)
        Me.ArmourTT.MinValue = -1.7976R
        Me.ArmourTT.Name = "ArmourTT"
        Me.ArmourTT.Size = New System.Drawing.Size(70, 22)
        Me.ArmourTT.TabIndex = 571
        Me.ArmourTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ArmourTT.WatermarkText = "Armour"
        '
        'LabelX23
        '
        Me.LabelX23.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX23.Location = New System.Drawing.Point(10, 170)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(136, 33)
        Me.LabelX23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.TabIndex = 575
        Me.LabelX23.Values.Text = "Short Circuit Withstand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Capacity "
        '
        'PhaseConductorDCResistancTT
        '
        Me.PhaseConductorDCResistancTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorDCResistancTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseConductorDCResistancTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorDCResistancTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorDCResistancTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorDCResistancTT.DisplayFormat = "#######0.##"
        Me.PhaseConductorDCResistancTT.Enabled = False
        Me.PhaseConductorDCResistancTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorDCResistancTT.Increment = 1.0R
        Me.PhaseConductorDCResistancTT.Location = New System.Drawing.Point(140, 210)
        Me.PhaseConductorDCResistancTT.MinValue = -1.7976R
        Me.PhaseConductorDCResistancTT.Name = "PhaseConductorDCResistancTT"
        Me.PhaseConductorDCResistancTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorDCResistancTT.TabIndex = 587
        Me.PhaseConductorDCResistancTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorDCResistancTT.WatermarkText = "Phase Conductor DC"
        '
        'LabelX35
        '
        Me.LabelX35.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX35.Location = New System.Drawing.Point(500, 250)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(126, 33)
        Me.LabelX35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.TabIndex = 591
        Me.LabelX35.Values.Text = "Nominal Thickness of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Outer Sheath"
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.Maroon
        Me.Label88.Location = New System.Drawing.Point(500, 130)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(81, 18)
        Me.Label88.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label88.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.TabIndex = 602
        Me.Label88.Values.Text = "Armour Type"
        '
        'VoltageRatingEarthTT
        '
        Me.VoltageRatingEarthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageRatingEarthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageRatingEarthTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageRatingEarthTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageRatingEarthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageRatingEarthTT.DisplayFormat = "#######0.##"
        Me.VoltageRatingEarthTT.Enabled = False
        Me.VoltageRatingEarthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageRatingEarthTT.Increment = 1.0R
        Me.VoltageRatingEarthTT.Location = New System.Drawing.Point(140, 50)
        Me.VoltageRatingEarthTT.MinValue = -1.7976R
        Me.VoltageRatingEarthTT.Name = "VoltageRatingEarthTT"
        Me.VoltageRatingEarthTT.Size = New System.Drawing.Size(70, 22)
        Me.VoltageRatingEarthTT.TabIndex = 573
        Me.VoltageRatingEarthTT.WatermarkColor = System.Drawing.Color.Blue
        Me.VoltageRatingEarthTT.WatermarkText = "Voltage Rating Earth"
        '
        'ImpedanceTT
        '
        Me.ImpedanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ImpedanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ImpedanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ImpedanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ImpedanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ImpedanceTT.DisplayFormat = "#######0.##"
        Me.ImpedanceTT.Enabled = False
        Me.ImpedanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceTT.Increment = 1.0R
        Me.ImpedanceTT.Location = New System.Drawing.Point(390, 250)
        Me.ImpedanceTT.Name = "ImpedanceTT"
        Me.ImpedanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ImpedanceTT.TabIndex = 600
        Me.ImpedanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ImpedanceTT.WatermarkText = "Impedance"
        '
        'CurrentRatingDuctTT
        '
        Me.CurrentRatingDuctTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingDuctTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingDuctTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingDuctTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingDuctTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingDuctTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingDuctTT.Enabled = False
        Me.CurrentRatingDuctTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentRatingDuctTT.Increment = 1.0R
        Me.CurrentRatingDuctTT.Location = New System.Drawing.Point(140, 90)
        Me.CurrentRatingDuctTT.MinValue = -1.7976R
        Me.CurrentRatingDuctTT.Name = "CurrentRatingDuctTT"
        Me.CurrentRatingDuctTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingDuctTT.TabIndex = 567
        Me.CurrentRatingDuctTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingDuctTT.WatermarkText = "Current Rating in"
        '
        'LabelX24
        '
        Me.LabelX24.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX24.Location = New System.Drawing.Point(260, 170)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(102, 18)
        Me.LabelX24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.TabIndex = 577
        Me.LabelX24.Values.Text = "Overall Diameter"
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.Color.Maroon
        Me.Label86.Location = New System.Drawing.Point(500, 90)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(95, 18)
        Me.Label86.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label86.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.TabIndex = 594
        Me.Label86.Values.Text = "Insulation Type"
        '
        'CurrentRatingGroundTT
        '
        Me.CurrentRatingGroundTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentRatingGroundTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingGroundTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingGroundTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingGroundTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingGroundTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingGroundTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingGroundTT.Enabled = False
        Me.CurrentRatingGroundTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentRatingGroundTT.Increment = 1.0R
        Me.CurrentRatingGroundTT.Location = New System.Drawing.Point(630, 50)
        Me.CurrentRatingGroundTT.MinValue = -1.7976R
        Me.CurrentRatingGroundTT.Name = "CurrentRatingGroundTT"
        Me.CurrentRatingGroundTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingGroundTT.TabIndex = 570
        Me.CurrentRatingGroundTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingGroundTT.WatermarkText = "Current Rating in"
        '
        'CurrentRatingAirTT
        '
        Me.CurrentRatingAirTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingAirTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingAirTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingAirTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingAirTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingAirTT.Enabled = False
        Me.CurrentRatingAirTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentRatingAirTT.Increment = 1.0R
        Me.CurrentRatingAirTT.Location = New System.Drawing.Point(390, 90)
        Me.CurrentRatingAirTT.MinValue = -1.7976R
        Me.CurrentRatingAirTT.Name = "CurrentRatingAirTT"
        Me.CurrentRatingAirTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingAirTT.TabIndex = 585
        Me.CurrentRatingAirTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.WatermarkText = "Current Rating In Air"
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.Maroon
        Me.Label87.Location = New System.Drawing.Point(260, 130)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(51, 18)
        Me.Label87.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label87.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.TabIndex = 596
        Me.Label87.Values.Text = "Armour"
        '
        'OverallDiameterTT
        '
        Me.OverallDiameterTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallDiameterTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallDiameterTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallDiameterTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallDiameterTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.DisplayFormat = "#######0.##"
        Me.OverallDiameterTT.Enabled = False
        Me.OverallDiameterTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallDiameterTT.Increment = 1.0R
        Me.OverallDiameterTT.Location = New System.Drawing.Point(390, 170)
        Me.OverallDiameterTT.MinValue = -1.7976R
        Me.OverallDiameterTT.Name = "OverallDiameterTT"
        Me.OverallDiameterTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallDiameterTT.TabIndex = 578
        Me.OverallDiameterTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.WatermarkText = "Over all diameter"
        '
        'LabelX30
        '
        Me.LabelX30.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX30.Location = New System.Drawing.Point(260, 210)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(133, 33)
        Me.LabelX30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.TabIndex = 582
        Me.LabelX30.Values.Text = "Resistance At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PVC-70 °C XLPE-90 °C"
        '
        'KryptonLabel93
        '
        Me.KryptonLabel93.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel93.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel93.Location = New System.Drawing.Point(460, 250)
        Me.KryptonLabel93.Name = "KryptonLabel93"
        Me.KryptonLabel93.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel93.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel93.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel93.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel93.TabIndex = 620
        Me.KryptonLabel93.Values.Text = "Ω/km"
        '
        'KryptonLabel94
        '
        Me.KryptonLabel94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel94.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel94.Location = New System.Drawing.Point(460, 210)
        Me.KryptonLabel94.Name = "KryptonLabel94"
        Me.KryptonLabel94.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel94.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel94.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
    End Sub

End Class
