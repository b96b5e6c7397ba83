Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.ArmourTT.Size = New System.Drawing.Size(70, 22)
        Me.ArmourTT.TabIndex = 548
        Me.ArmourTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ArmourTT.WatermarkText = "Armour"
        '
        'NeutralConductorDCResistancTT
        '
        Me.NeutralConductorDCResistancTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralConductorDCResistancTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralConductorDCResistancTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralConductorDCResistancTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralConductorDCResistancTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralConductorDCResistancTT.DisplayFormat = "#######0.##"
        Me.NeutralConductorDCResistancTT.Enabled = False
        Me.NeutralConductorDCResistancTT.Increment = 1.0R
        Me.NeutralConductorDCResistancTT.Location = New System.Drawing.Point(120, 240)
        Me.NeutralConductorDCResistancTT.MinValue = -1.7976R
        Me.NeutralConductorDCResistancTT.Name = "NeutralConductorDCResistancTT"
        Me.NeutralConductorDCResistancTT.Size = New System.Drawing.Size(70, 22)
        Me.NeutralConductorDCResistancTT.TabIndex = 563
        Me.NeutralConductorDCResistancTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NeutralConductorDCResistancTT.WatermarkText = "Neutral Conductor DC"
        '
        'LabelX26
        '
        Me.LabelX26.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX26.Location = New System.Drawing.Point(10, 240)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(110, 33)
        Me.LabelX26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.TabIndex = 562
        Me.LabelX26.Values.Text = "Neutral Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DC Resistance"
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel80.Location = New System.Drawing.Point(440, 240)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel80.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.TabIndex = 602
        Me.KryptonLabel80.Values.Text = "Ω/km"
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel81.Location = New System.Drawing.Point(440, 200)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(48, 18)
        Me.KryptonLabel81.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.TabIndex = 601
        Me.KryptonLabel81.Values.Text = "kG/Mtr"
        '
        'KryptonLabel82
        '
        Me.KryptonLabel82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel82.Location = New System.Drawing.Point(190, 120)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel82.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.TabIndex = 599
        Me.KryptonLabel82.Values.Text = "Amp"
        '
        'LabelX32
        '
        Me.LabelX32.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX32.Location = New System.Drawing.Point(10, 40)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(102, 33)
        Me.LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.TabIndex = 571
        Me.LabelX32.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size"
        '
        'LabelX23
        '
        Me.LabelX23.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX23.Location = New System.Drawing.Point(490, 160)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(115, 33)
        Me.LabelX23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.TabIndex = 556
        Me.LabelX23.Values.Text = "Short Circuit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Withstand Capacity "
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(440, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 585
        Me.Label33.Values.Text = "kV"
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
        Me.CoresTT.Increment = 1.0R
        Me.CoresTT.Location = New System.Drawing.Point(120, 80)
        Me.CoresTT.MinValue = -1.7976R
        Me.CoresTT.Name = "CoresTT"
        Me.CoresTT.Size = New System.Drawing.Size(70, 22)
        Me.CoresTT.TabIndex = 544
        Me.CoresTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CoresTT.WatermarkText = "Cores"
        '
        'LabelX6
        '
        Me.LabelX6.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX6.Location = New System.Drawing.Point(240, 120)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(90, 33)
        Me.LabelX6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.TabIndex = 541
        Me.LabelX6.Values.Text = "Current Rating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Duct"
        '
        'LabelX31
        '
        Me.LabelX31.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX31.Location = New System.Drawing.Point(10, 280)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(76, 18)
        Me.LabelX31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.TabIndex = 569
        Me.LabelX31.Values.Text = "Capacitance"
        '
        'NominalThicknessofOuterSheathTT
        '
        Me.NominalThicknessofOuterSheathTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalThicknessofOuterSheathTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalThicknessofOuterSheathTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalThicknessofOuterSheathTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalThicknessofOuterSheathTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalThicknessofOuterSheathTT.DisplayFormat = "#######0.##"
        Me.NominalThicknessofOuterSheathTT.Enabled = False
        Me.NominalThicknessofOuterSheathTT.Increment = 1.0R
        Me.NominalThicknessofOuterSheathTT.Location = New System.Drawing.Point(620, 280)
        Me.NominalThicknessofOuterSheathTT.MinValue = -1.7976R
        Me.NominalThicknessofOuterSheathTT.Name = "NominalThicknessofOuterSheathTT"
        Me.NominalThicknessofOuterSheathTT.Size = New System.Drawing.Size(70, 22)
        Me.NominalThicknessofOuterSheathTT.TabIndex = 584
        Me.NominalThicknessofOuterSheathTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NominalThicknessofOuterSheathTT.WatermarkText = "Nominal Thickness of"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(440, 120)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(35, 18)
        Me.Label85.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label85.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.TabIndex = 587
        Me.Label85.Values.Text = "Amp"
        '
        'LabelX33
        '
        Me.LabelX33.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX33.Location = New System.Drawing.Point(490, 120)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(90, 33)
        Me.LabelX33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.TabIndex = 572
        Me.LabelX33.Values.Text = "Current Rating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Air"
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
        Me.ShortCircuitWithstandCapacityTT.Increment = 1.0R
        Me.ShortCircuitWithstandCapacityTT.Location = New System.Drawing.Point(620, 160)
        Me.ShortCircuitWithstandCapacityTT.MinValue = -1.7976R
        Me.ShortCircuitWithstandCapacityTT.Name = "ShortCircuitWithstandCapacityTT"
        Me.ShortCircuitWithstandCapacityTT.Size = New System.Drawing.Size(70, 22)
        Me.ShortCircuitWithstandCapacityTT.TabIndex = 557
        Me.ShortCircuitWithstandCapacityTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ShortCircuitWithstandCapacityTT.WatermarkText = "Short Circuit Withstand"
        '
        'LabelX7
        '
        Me.LabelX7.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX7.Location = New System.Drawing.Point(10, 80)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(41, 18)
        Me.LabelX7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.TabIndex = 543
        Me.LabelX7.Values.Text = "Cores"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(190, 280)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(46, 18)
        Me.Label97.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label97.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label97.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.TabIndex = 598
        Me.Label97.Values.Text = "µF/Km"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(690, 120)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(35, 18)
        Me.Label86.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.TabIndex = 588
        Me.Label86.Values.Text = "Amp"
        '
        'LabelX24
        '
        Me.LabelX24.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX24.Location = New System.Drawing.Point(10, 200)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(102, 18)
        Me.LabelX24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.TabIndex = 558
        Me.LabelX24.Values.Text = "Overall Diameter"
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
        Me.PhaseConductorMaterialTT.Increment = 1.0R
        Me.PhaseConductorMaterialTT.Location = New System.Drawing.Point(620, 40)
        Me.PhaseConductorMaterialTT.MinValue = -1.7976R
        Me.PhaseConductorMaterialTT.Name = "PhaseConductorMaterialTT"
        Me.PhaseConductorMaterialTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorMaterialTT.TabIndex = 540
        Me.PhaseConductorMaterialTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTT.WatermarkText = "Protective Switchgear Rating"
        '
        'LabelX20
        '
        Me.LabelX20.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX20.Location = New System.Drawing.Point(240, 40)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(110, 33)
        Me.LabelX20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.TabIndex = 551
        Me.LabelX20.Values.Text = "Neutral Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Size"
        '
        'LabelX4
        '
        Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX4.Location = New System.Drawing.Point(10, 320)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(55, 18)
        Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.TabIndex = 582
        Me.LabelX4.Values.Text = "Supplier"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(690, 240)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(40, 18)
        Me.Label122.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label122.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label122.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.TabIndex = 597
        Me.Label122.Values.Text = "Ω/km"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(690, 160)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 18)
        Me.Label87.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label87.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.TabIndex = 589
        Me.Label87.Values.Text = "kA"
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
        Me.OverallWeightTT.Increment = 1.0R
        Me.OverallWeightTT.Location = New System.Drawing.Point(370, 200)
        Me.OverallWeightTT.MinValue = -1.7976R
        Me.OverallWeightTT.Name = "OverallWeightTT"
        Me.OverallWeightTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallWeightTT.TabIndex = 574
        Me.OverallWeightTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallWeightTT.WatermarkText = "Overall Weight "
        '
        'LabelX5
        '
        Me.LabelX5.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX5.Location = New System.Drawing.Point(490, 40)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(102, 33)
        Me.LabelX5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.TabIndex = 539
        Me.LabelX5.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'LabelX29
        '
        Me.LabelX29.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX29.Location = New System.Drawing.Point(490, 240)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(133, 33)
        Me.LabelX29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.TabIndex = 566
        Me.LabelX29.Values.Text = "Reactance At" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PVC-70 °C XLPE-90 °C"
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
        Me.ImpedanceTT.Increment = 1.0R
        Me.ImpedanceTT.Location = New System.Drawing.Point(370, 280)
        Me.ImpedanceTT.MinValue = -1.7976R
        Me.ImpedanceTT.Name = "ImpedanceTT"
        Me.ImpedanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ImpedanceTT.TabIndex = 581
        Me.ImpedanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ImpedanceTT.WatermarkText = "Impedance"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(190, 200)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(31, 18)
        Me.Label88.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label88.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.TabIndex = 590
        Me.Label88.Values.Text = "mm"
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
        Me.PhaseConductorDCResistancTT.Increment = 1.0R
        Me.PhaseConductorDCResistancTT.Location = New System.Drawing.Point(620, 200)
        Me.PhaseConductorDCResistancTT.MinValue = -1.7976R
        Me.PhaseConductorDCResistancTT.Name = "PhaseConductorDCResistancTT"
        Me.PhaseConductorDCResistancTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorDCResistancTT.TabIndex = 575
        Me.PhaseConductorDCResistancTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorDCResistancTT.WatermarkText = "Phase Conductor DC"
        '
        'LabelX25
        '
        Me.LabelX25.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX25.Location = New System.Drawing.Point(240, 160)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(81, 18)
        Me.LabelX25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.TabIndex = 560
        Me.LabelX25.Values.Text = "Armour Type"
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
        Me.CurrentRatingDuctTT.Increment = 1.0R
        Me.CurrentRatingDuctTT.Location = New System.Drawing.Point(370, 120)
        Me.CurrentRatingDuctTT.MinValue = -1.7976R
        Me.CurrentRatingDuctTT.Name = "CurrentRatingDuctTT"
        Me.CurrentRatingDuctTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingDuctTT.TabIndex = 542
        Me.CurrentRatingDuctTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingDuctTT.WatermarkText = "Current Rating in"
        '
        'LabelX19
        '
        Me.LabelX19.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX19.Location = New System.Drawing.Point(240, 80)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(90, 18)
        Me.LabelX19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.TabIndex = 549
        Me.LabelX19.Values.Text = "Voltage Rating "
        '
        'LabelX28
        '
        Me.LabelX28.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX28.Location = New System.Drawing.Point(490, 200)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(122, 33)
        Me.LabelX28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.TabIndex = 565
        Me.LabelX28.Values.Text = "Phase Conductor DC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistance"
        '
        'LabelX34
        '
        Me.LabelX34.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX34.Location = New System.Drawing.Point(240, 280)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(71, 18)
        Me.LabelX34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX34.TabIndex = 580
        Me.LabelX34.Values.Text = "Impedance"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(690, 200)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(52, 33)
        Me.Label90.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label90.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label90.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.TabIndex = 591
        Me.Label90.Values.Text = "Ω/Mtr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at 20°C"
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
        Me.ReactanceTT.Increment = 1.0R
        Me.ReactanceTT.Location = New System.Drawing.Point(620, 240)
        Me.ReactanceTT.MinValue = -1.7976R
        Me.ReactanceTT.Name = "ReactanceTT"
        Me.ReactanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ReactanceTT.TabIndex = 576
        Me.ReactanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ReactanceTT.WatermarkText = "Reactance"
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
        Me.ArmourTypeTT.Increment = 1.0R
        Me.ArmourTypeTT.Location = New System.Drawing.Point(370, 160)
        Me.ArmourTypeTT.MinValue = -1.7976R
        Me.ArmourTypeTT.Name = "ArmourTypeTT"
        Me.ArmourTypeTT.Size = New System.Drawing.Size(70, 22)
        Me.ArmourTypeTT.TabIndex = 561
        Me.ArmourTypeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ArmourTypeTT.WatermarkText = "Armour Type"
        '
        'LabelX17
        '
        Me.LabelX17.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX17.Location = New System.Drawing.Point(10, 120)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(104, 33)
        Me.LabelX17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.TabIndex = 545
        Me.LabelX17.Values.Text = "Current Rating in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ground"
        '
        'LabelX27
        '
        Me.LabelX27.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX27.Location = New System.Drawing.Point(240, 200)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(91, 18)
        Me.LabelX27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.TabIndex = 564
        Me.LabelX27.Values.Text = "Overall Weight "
        '
        'LabelX35
        '
        Me.LabelX35.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX35.Location = New System.Drawing.Point(490, 280)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(126, 33)
        Me.LabelX35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.TabIndex = 579
        Me.LabelX35.Values.Text = "Nominal Thickness of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Outer Sheath"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(190, 40)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 18)
        Me.Label95.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label95.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label95.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.TabIndex = 592
        Me.Label95.Values.Text = "mm²"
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
        Me.CurrentRatingGroundTT.Increment = 1.0R
        Me.CurrentRatingGroundTT.Location = New System.Drawing.Point(120, 120)
        Me.CurrentRatingGroundTT.MinValue = -1.7976R
        Me.CurrentRatingGroundTT.Name = "CurrentRatingGroundTT"
        Me.CurrentRatingGroundTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingGroundTT.TabIndex = 546
        Me.CurrentRatingGroundTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingGroundTT.WatermarkText = "Current Rating in"
        '
        'LabelX18
        '
        Me.LabelX18.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX18.Location = New System.Drawing.Point(10, 160)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(51, 18)
        Me.LabelX18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.TabIndex = 547
        Me.LabelX18.Values.Text = "Armour"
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
        Me.PhaseConductorSizeTT.Increment = 1.0R
        Me.PhaseConductorSizeTT.Location = New System.Drawing.Point(120, 40)
        Me.PhaseConductorSizeTT.MinValue = -1.7976R
        Me.PhaseConductorSizeTT.Name = "PhaseConductorSizeTT"
        Me.PhaseConductorSizeTT.Size = New System.Drawing.Size(70, 22)
        Me.PhaseConductorSizeTT.TabIndex = 578
        Me.PhaseConductorSizeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorSizeTT.WatermarkText = "Phase Conductor"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(440, 40)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(37, 18)
        Me.Label96.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label96.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label96.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.TabIndex = 593
        Me.Label96.Values.Text = "mm²"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDProtectionDeviceFlyOut
        '
        Me.eDProtectionDeviceFlyOut.Content = Me.eDProtectedDeviceFlyPanel
        Me.eDProtectionDeviceFlyOut.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDProtectionDeviceFlyOut.DropShadow = False
        Me.eDProtectionDeviceFlyOut.Parent = Me
        Me.eDProtectionDeviceFlyOut.TargetControl = Me.eDPDConfigurastonHG
        '
        'eDHarmonicFlyout
        '
        Me.eDHarmonicFlyout.Content = Me.eDHarmonicFlyPanel
        Me.eDHarmonicFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDHarmonicFlyout.DropShadow = False
        Me.eDHarmonicFlyout.TargetControl = Me.eDHarmonicsLoadDetailsHG
        '
        'eDCalculationOptionsFlyout
        '
        Me.eDCalculationOptionsFlyout.Content = Me.eDCalculationOptionsPanel
        Me.eDCalculationOptionsFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDCalculationOptionsFlyout.DropShadow = False
        Me.eDCalculationOptionsFlyout.TargetControl = Me.eDCalculationOptionsHG
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "992FD97C88E44FED1A9E95286A004829"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "DC7EE220957D414862BACD1E475E645E"
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "1C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(1, "1C-Sectorial.jpg")
        Me.eDImageList.Images.SetKeyName(2, "2C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(3, "2C-Sectorial.jpg")
        Me.eDImageList.Images.SetKeyName(4, "3_5C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(5, "3_5C-Sectorial.jpg")
        Me.eDImageList.Images.SetKeyName(6, "3C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(7, "3C-Sectorial.jpg")
        Me.eDImageList.Images.SetKeyName(8, "4C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(9, "4C-Sectorial.jpg")
        '
        'eDCableDataFlyout
        '
        Me.eDCableDataFlyout.Content = Me.eDCalculatedParemetersFlyPanel
        Me.eDCableDataFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDCableDataFlyout.DropShadow = False
        Me.eDCableDataFlyout.TargetControl = Me.eDCalculatedParameters
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "DAAE00FF44F74C480A87611270DCB859"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "46E282B3528C4234C59817E74A22A2A8"
        Me.eDSaveProject.Visible = False
        '
        'eDIS732ComplianceFlyout
        '
        Me.eDIS732ComplianceFlyout.Content = Me.eDIS732ComplianceFlyPanel
        Me.eDIS732ComplianceFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDIS732ComplianceFlyout.DropShadow = False
        Me.eDIS732ComplianceFlyout.TargetControl = Me.ResultantParametersG.Panel
        '
        'eDCableSelectionLVF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(809, 541)
        Me.Controls.Add(Me.eDTabControl)
    End Sub

End Class
