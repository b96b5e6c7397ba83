Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SupplierTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ShortCktWCTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CurrentRatingTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents InsulationTT As DevComponents.Editors.DoubleInput
    Friend WithEvents PoleConfigurationTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PhaseConductorMaterialTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EEarthConductorTT As DevComponents.Editors.DoubleInput
    Friend WithEvents IEarthConductorTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents IPRatingTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NeutralConductorTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label65 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label59 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EEartCondQuaTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label60 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OverallWidthTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents WeightTT As DevComponents.Editors.DoubleInput
    Friend WithEvents NeutralCrossSecAreaTT As DevComponents.Editors.DoubleInput
    Friend WithEvents PhaseConductorCossAreaTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EEartCondDimTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents IEartCondCossAreaTT As DevComponents.Editors.DoubleInput
    Friend WithEvents OverallHeightTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EEartCondCossAreaTT As DevComponents.Editors.DoubleInput
    Friend WithEvents eDBusbarPoleConfigurationPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDBusbarPoleConfigurationCloseB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(520, 210)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(90, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 510
        Me.KryptonLabel18.Values.Text = "Current Rating"
        '
        'SupplierTT
        '
        Me.SupplierTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SupplierTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SupplierTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SupplierTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.SupplierTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierTT.DisplayFormat = "#######0.##"
        Me.SupplierTT.Enabled = False
        Me.SupplierTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierTT.Increment = 1.0R
        Me.SupplierTT.Location = New System.Drawing.Point(140, 250)
        Me.SupplierTT.MinValue = -1.7976R
        Me.SupplierTT.Name = "SupplierTT"
        Me.SupplierTT.Size = New System.Drawing.Size(80, 22)
        Me.SupplierTT.TabIndex = 509
        Me.SupplierTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'LabelX32
        '
        Me.LabelX32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX32.Location = New System.Drawing.Point(10, 250)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(55, 18)
        Me.LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.TabIndex = 508
        Me.LabelX32.Values.Text = "Supplier"
        '
        'ShortCktWCTT
        '
        Me.ShortCktWCTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCktWCTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShortCktWCTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShortCktWCTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ShortCktWCTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCktWCTT.DisplayFormat = "#######0.##"
        Me.ShortCktWCTT.Enabled = False
        Me.ShortCktWCTT.Increment = 1.0R
        Me.ShortCktWCTT.Location = New System.Drawing.Point(390, 10)
        Me.ShortCktWCTT.MinValue = -1.7976R
        Me.ShortCktWCTT.Name = "ShortCktWCTT"
        Me.ShortCktWCTT.Size = New System.Drawing.Size(80, 22)
        Me.ShortCktWCTT.TabIndex = 507
        Me.ShortCktWCTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCktWCTT.WatermarkText = "Short Circuit Withstand Capacity"
        '
        'CurrentRatingTT
        '
        Me.CurrentRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CurrentRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingTT.Enabled = False
        Me.CurrentRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentRatingTT.Increment = 1.0R
        Me.CurrentRatingTT.Location = New System.Drawing.Point(650, 210)
        Me.CurrentRatingTT.MinValue = -1.7976R
        Me.CurrentRatingTT.Name = "CurrentRatingTT"
        Me.CurrentRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentRatingTT.TabIndex = 506
        Me.CurrentRatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentRatingTT.WatermarkText = "Current Rating"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(270, 210)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(64, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 504
        Me.KryptonLabel15.Values.Text = "Insulation"
        '
        'InsulationTT
        '
        Me.InsulationTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InsulationTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InsulationTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InsulationTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.InsulationTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTT.DisplayFormat = "#######0.#########"
        Me.InsulationTT.Enabled = False
        Me.InsulationTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTT.Increment = 1.0R
        Me.InsulationTT.Location = New System.Drawing.Point(390, 210)
        Me.InsulationTT.MinValue = -1.7976R
        Me.InsulationTT.Name = "InsulationTT"
        Me.InsulationTT.Size = New System.Drawing.Size(80, 22)
        Me.InsulationTT.TabIndex = 505
        Me.InsulationTT.WatermarkColor = System.Drawing.Color.Blue
        Me.InsulationTT.WatermarkText = "Insulation"
        '
        'PoleConfigurationTT
        '
        Me.PoleConfigurationTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PoleConfigurationTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PoleConfigurationTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PoleConfigurationTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.PoleConfigurationTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PoleConfigurationTT.DisplayFormat = "#######0.##"
        Me.PoleConfigurationTT.Enabled = False
        Me.PoleConfigurationTT.Increment = 1.0R
        Me.PoleConfigurationTT.Location = New System.Drawing.Point(140, 210)
        Me.PoleConfigurationTT.MinValue = -1.7976R
        Me.PoleConfigurationTT.Name = "PoleConfigurationTT"
        Me.PoleConfigurationTT.Size = New System.Drawing.Size(80, 22)
        Me.PoleConfigurationTT.TabIndex = 502
        Me.PoleConfigurationTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PoleConfigurationTT.WatermarkText = "Pole Configuration"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 210)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(110, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 503
        Me.KryptonLabel13.Values.Text = "Pole Configuration"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(520, 170)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(102, 33)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 501
        Me.KryptonLabel14.Values.Text = "Phase Conductor" & vbCrLf & "Material"
        '
        'PhaseConductorMaterialTT
        '
        Me.PhaseConductorMaterialTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorMaterialTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseConductorMaterialTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorMaterialTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PhaseConductorMaterialTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTT.DisplayFormat = "#######0.##"
        Me.PhaseConductorMaterialTT.Enabled = False
        Me.PhaseConductorMaterialTT.Increment = 1.0R
        Me.PhaseConductorMaterialTT.Location = New System.Drawing.Point(650, 170)
        Me.PhaseConductorMaterialTT.MinValue = -1.7976R
        Me.PhaseConductorMaterialTT.Name = "PhaseConductorMaterialTT"
        Me.PhaseConductorMaterialTT.Size = New System.Drawing.Size(80, 22)
        Me.PhaseConductorMaterialTT.TabIndex = 500
        Me.PhaseConductorMaterialTT.WatermarkColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTT.WatermarkText = "Phase Conductor Material"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(270, 130)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(113, 33)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 498
        Me.KryptonLabel10.Values.Text = "External Earth " & vbCrLf & "Conductor Material"
        '
        'EEarthConductorTT
        '
        Me.EEarthConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EEarthConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EEarthConductorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EEarthConductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.EEarthConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EEarthConductorTT.DisplayFormat = "#######0.#########"
        Me.EEarthConductorTT.Enabled = False
        Me.EEarthConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEarthConductorTT.Increment = 1.0R
        Me.EEarthConductorTT.Location = New System.Drawing.Point(390, 130)
        Me.EEarthConductorTT.MinValue = -1.7976R
        Me.EEarthConductorTT.Name = "EEarthConductorTT"
        Me.EEarthConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.EEarthConductorTT.TabIndex = 499
        Me.EEarthConductorTT.WatermarkColor = System.Drawing.Color.Blue
        Me.EEarthConductorTT.WatermarkText = "External Earth " & vbCrLf & "Conductor Material"
        '
        'IEarthConductorTT
        '
        Me.IEarthConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IEarthConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IEarthConductorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IEarthConductorTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.IEarthConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.IEarthConductorTT.DisplayFormat = "#######0.##"
        Me.IEarthConductorTT.Enabled = False
        Me.IEarthConductorTT.Increment = 1.0R
        Me.IEarthConductorTT.Location = New System.Drawing.Point(140, 170)
        Me.IEarthConductorTT.MinValue = -1.7976R
        Me.IEarthConductorTT.Name = "IEarthConductorTT"
        Me.IEarthConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.IEarthConductorTT.TabIndex = 496
        Me.IEarthConductorTT.WatermarkColor = System.Drawing.Color.Blue
        Me.IEarthConductorTT.WatermarkText = "Internal Earth " & vbCrLf & "Conductor Material"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 170)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(113, 33)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 497
        Me.KryptonLabel12.Values.Text = "Internal Earth " & vbCrLf & "Conductor Material"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(270, 170)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(61, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 493
        Me.KryptonLabel11.Values.Text = "IP Rating"
        '
        'IPRatingTT
        '
        Me.IPRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IPRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IPRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IPRatingTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.IPRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.IPRatingTT.DisplayFormat = "#######0.#########"
        Me.IPRatingTT.Enabled = False
        Me.IPRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPRatingTT.Increment = 1.0R
        Me.IPRatingTT.Location = New System.Drawing.Point(390, 170)
        Me.IPRatingTT.MinValue = -1.7976R
        Me.IPRatingTT.Name = "IPRatingTT"
        Me.IPRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.IPRatingTT.TabIndex = 494
        Me.IPRatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.IPRatingTT.WatermarkText = "IP Rating"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(520, 130)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(110, 33)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 492
        Me.KryptonLabel9.Values.Text = "Neutral Conductor" & vbCrLf & "Material"
        '
        'NeutralConductorTT
        '
        Me.NeutralConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralConductorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralConductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NeutralConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralConductorTT.DisplayFormat = "#######0.##"
        Me.NeutralConductorTT.Enabled = False
        Me.NeutralConductorTT.Increment = 1.0R
        Me.NeutralConductorTT.Location = New System.Drawing.Point(650, 130)
        Me.NeutralConductorTT.MinValue = -1.7976R
        Me.NeutralConductorTT.Name = "NeutralConductorTT"
        Me.NeutralConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.NeutralConductorTT.TabIndex = 491
        Me.NeutralConductorTT.WatermarkColor = System.Drawing.Color.Blue
        Me.NeutralConductorTT.WatermarkText = "Neutral Conductor" & vbCrLf & "Material"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Maroon
        Me.Label65.Location = New System.Drawing.Point(270, 80)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(116, 33)
        Me.Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.TabIndex = 490
        Me.Label65.Values.Text = "External Earth" & vbCrLf & "Conductor Quantity"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(730, 10)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(37, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 473
        Me.Label57.Values.Text = "mm²"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(520, 90)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(127, 33)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 483
        Me.KryptonLabel7.Values.Text = "External Earth" & vbCrLf & "Conductor Dimension"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(520, 50)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(84, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 482
        Me.KryptonLabel8.Values.Text = "Overall Width"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(270, 50)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 489
        Me.Label59.Values.Text = "Overall Height"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(220, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(37, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 464
        Me.Label50.Values.Text = "mm²"
        '
        'EEartCondQuaTT
        '
        Me.EEartCondQuaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EEartCondQuaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EEartCondQuaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EEartCondQuaTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.EEartCondQuaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EEartCondQuaTT.DisplayFormat = "#######0.##"
        Me.EEartCondQuaTT.Enabled = False
        Me.EEartCondQuaTT.Increment = 1.0R
        Me.EEartCondQuaTT.Location = New System.Drawing.Point(390, 90)
        Me.EEartCondQuaTT.MinValue = -1.7976R
        Me.EEartCondQuaTT.Name = "EEartCondQuaTT"
        Me.EEartCondQuaTT.Size = New System.Drawing.Size(80, 22)
        Me.EEartCondQuaTT.TabIndex = 453
        Me.EEartCondQuaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EEartCondQuaTT.WatermarkText = "External Earth Conductor Quantity"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(220, 50)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(37, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 476
        Me.Label60.Values.Text = "mm²"
        '
        'OverallWidthTT
        '
        Me.OverallWidthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallWidthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallWidthTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallWidthTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OverallWidthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallWidthTT.DisplayFormat = "#######0.##"
        Me.OverallWidthTT.Enabled = False
        Me.OverallWidthTT.Increment = 1.0R
        Me.OverallWidthTT.Location = New System.Drawing.Point(650, 50)
        Me.OverallWidthTT.MinValue = -1.7976R
        Me.OverallWidthTT.Name = "OverallWidthTT"
        Me.OverallWidthTT.Size = New System.Drawing.Size(80, 22)
        Me.OverallWidthTT.TabIndex = 478
        Me.OverallWidthTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverallWidthTT.WatermarkText = "Overall Width"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(107, 33)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 484
        Me.KryptonLabel16.Values.Text = "Phase Conductor " & vbCrLf & "Crosssection Area"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Maroon
        Me.Label58.Location = New System.Drawing.Point(270, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 33)
        Me.Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.TabIndex = 488
        Me.Label58.Values.Text = "Short Circuit" & vbCrLf & "Withstand Capacity"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(520, 10)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(110, 33)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 481
        Me.KryptonLabel17.Values.Text = "Neutral Conductor" & vbCrLf & "CrossSection Area"
        '
        'WeightTT
        '
        Me.WeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WeightTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.WeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.WeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WeightTT.DisplayFormat = "#######0.##"
        Me.WeightTT.Enabled = False
        Me.WeightTT.Increment = 1.0R
        Me.WeightTT.Location = New System.Drawing.Point(140, 90)
        Me.WeightTT.MinValue = -1.7976R
        Me.WeightTT.Name = "WeightTT"
        Me.WeightTT.Size = New System.Drawing.Size(80, 22)
        Me.WeightTT.TabIndex = 445
        Me.WeightTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WeightTT.WatermarkText = "Weight"
        '
        'NeutralCrossSecAreaTT
        '
        Me.NeutralCrossSecAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralCrossSecAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralCrossSecAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralCrossSecAreaTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NeutralCrossSecAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralCrossSecAreaTT.DisplayFormat = "#######0.##"
        Me.NeutralCrossSecAreaTT.Enabled = False
        Me.NeutralCrossSecAreaTT.Increment = 1.0R
        Me.NeutralCrossSecAreaTT.Location = New System.Drawing.Point(650, 10)
        Me.NeutralCrossSecAreaTT.MinValue = -1.7976R
        Me.NeutralCrossSecAreaTT.Name = "NeutralCrossSecAreaTT"
        Me.NeutralCrossSecAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.NeutralCrossSecAreaTT.TabIndex = 439
        Me.NeutralCrossSecAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralCrossSecAreaTT.WatermarkText = "Neutral Conductor CrossSection Area"
        '
        'PhaseConductorCossAreaTT
        '
        Me.PhaseConductorCossAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorCossAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseConductorCossAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorCossAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.PhaseConductorCossAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorCossAreaTT.DisplayFormat = "#######0.##"
        Me.PhaseConductorCossAreaTT.Enabled = False
        Me.PhaseConductorCossAreaTT.Increment = 1.0R
        Me.PhaseConductorCossAreaTT.Location = New System.Drawing.Point(140, 10)
        Me.PhaseConductorCossAreaTT.MinValue = -1.7976R
        Me.PhaseConductorCossAreaTT.Name = "PhaseConductorCossAreaTT"
        Me.PhaseConductorCossAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PhaseConductorCossAreaTT.TabIndex = 428
        Me.PhaseConductorCossAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorCossAreaTT.WatermarkText = "Phase Conductor Crosssection Area"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(10, 130)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(95, 33)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.TabIndex = 487
        Me.Label54.Values.Text = "External Earth" & vbCrLf & "Conductor Area"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(730, 50)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(31, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 472
        Me.Label56.Values.Text = "mm"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(220, 90)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 18)
        Me.Label55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.TabIndex = 471
        Me.Label55.Values.Text = "kG/Mtr"
        '
        'EEartCondDimTT
        '
        Me.EEartCondDimTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EEartCondDimTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EEartCondDimTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EEartCondDimTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.EEartCondDimTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EEartCondDimTT.DisplayFormat = "#######0.##"
        Me.EEartCondDimTT.Enabled = False
        Me.EEartCondDimTT.Increment = 1.0R
        Me.EEartCondDimTT.Location = New System.Drawing.Point(140, 130)
        Me.EEartCondDimTT.MinValue = -1.7976R
        Me.EEartCondDimTT.Name = "EEartCondDimTT"
        Me.EEartCondDimTT.Size = New System.Drawing.Size(80, 22)
        Me.EEartCondDimTT.TabIndex = 479
        Me.EEartCondDimTT.WatermarkColor = System.Drawing.Color.Blue
        Me.EEartCondDimTT.WatermarkText = "External Earth Conductor Area"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 33)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 485
        Me.Label17.Values.Text = "Internal Earth" & vbCrLf & "Conductor Area"
        '
        'IEartCondCossAreaTT
        '
        Me.IEartCondCossAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IEartCondCossAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IEartCondCossAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IEartCondCossAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.IEartCondCossAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.IEartCondCossAreaTT.DisplayFormat = "#######0.##"
        Me.IEartCondCossAreaTT.Enabled = False
        Me.IEartCondCossAreaTT.Increment = 1.0R
        Me.IEartCondCossAreaTT.Location = New System.Drawing.Point(140, 50)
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
        Me.OverallHeightTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OverallHeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallHeightTT.DisplayFormat = "#######0.##"
        Me.OverallHeightTT.Enabled = False
        Me.OverallHeightTT.Increment = 1.0R
        Me.OverallHeightTT.Location = New System.Drawing.Point(390, 50)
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
        Me.Label20.Location = New System.Drawing.Point(10, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 486
        Me.Label20.Values.Text = "Weight"
        '
        'EEartCondCossAreaTT
        '
        Me.EEartCondCossAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EEartCondCossAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EEartCondCossAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.EEartCondCossAreaTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.EEartCondCossAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EEartCondCossAreaTT.DisplayFormat = "#######0.##"
        Me.EEartCondCossAreaTT.Enabled = False
        Me.EEartCondCossAreaTT.Increment = 1.0R
        Me.EEartCondCossAreaTT.Location = New System.Drawing.Point(650, 90)
        Me.EEartCondCossAreaTT.MinValue = -1.7976R
        Me.EEartCondCossAreaTT.Name = "EEartCondCossAreaTT"
        Me.EEartCondCossAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.EEartCondCossAreaTT.TabIndex = 455
        Me.EEartCondCossAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EEartCondCossAreaTT.WatermarkText = "External Earth Conductor Dimension"
        '
        'eDBusbarPoleConfigurationPanel
        '
        Me.eDBusbarPoleConfigurationPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDBusbarPoleConfigurationPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDBusbarPoleConfigurationPanel.IsSplitterFixed = True
        Me.eDBusbarPoleConfigurationPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDBusbarPoleConfigurationPanel.Name = "eDBusbarPoleConfigurationPanel"
        Me.eDBusbarPoleConfigurationPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDBusbarPoleConfigurationPanel.Panel1
        '
        Me.eDBusbarPoleConfigurationPanel.Panel1.Controls.Add(Me.eDBusbarPoleConfigurationCloseB)
        Me.eDBusbarPoleConfigurationPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDBusbarPoleConfigurationPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBusbarPoleConfigurationPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDBusbarPoleConfigurationPanel.Panel2
        '
        Me.eDBusbarPoleConfigurationPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup2)
        Me.eDBusbarPoleConfigurationPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBusbarPoleConfigurationPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDBusbarPoleConfigurationPanel.Size = New System.Drawing.Size(280, 310)
        Me.eDBusbarPoleConfigurationPanel.SplitterDistance = 25
        Me.eDBusbarPoleConfigurationPanel.SplitterWidth = 0
    End Sub
End Class
