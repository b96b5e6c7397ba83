Partial Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDCCableSizingCalculationF))
        Me.LabelX5.TabIndex = 539
        Me.LabelX5.Values.Text = "Conductor Material"
        Me.LabelX29.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX29.Location = New System.Drawing.Point(290, 220)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(209, 18)
        Me.LabelX29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.TabIndex = 566
        Me.LabelX29.Values.Text = "Reactance At PVC-70 °C XLPE-90 °C"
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
        Me.ImpedanceTT.Location = New System.Drawing.Point(160, 250)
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
        Me.Label88.Location = New System.Drawing.Point(230, 160)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(31, 18)
        Me.Label88.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label88.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.TabIndex = 590
        Me.Label88.Values.Text = "mm"
        '
        'ResistanceAt20TT
        '
        Me.ResistanceAt20TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceAt20TT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResistanceAt20TT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResistanceAt20TT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResistanceAt20TT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResistanceAt20TT.DisplayFormat = "#######0.##"
        Me.ResistanceAt20TT.Enabled = False
        Me.ResistanceAt20TT.Increment = 1.0R
        Me.ResistanceAt20TT.Location = New System.Drawing.Point(160, 190)
        Me.ResistanceAt20TT.MinValue = -1.7976R
        Me.ResistanceAt20TT.Name = "ResistanceAt20TT"
        Me.ResistanceAt20TT.Size = New System.Drawing.Size(70, 22)
        Me.ResistanceAt20TT.TabIndex = 575
        Me.ResistanceAt20TT.WatermarkColor = System.Drawing.Color.Blue
        Me.ResistanceAt20TT.WatermarkText = "DC Resi"
        '
        'LabelX25
        '
        Me.LabelX25.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX25.Location = New System.Drawing.Point(290, 130)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(81, 18)
        Me.LabelX25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.TabIndex = 560
        Me.LabelX25.Values.Text = "Armour Type"
        '
        'LabelX19
        '
        Me.LabelX19.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX19.Location = New System.Drawing.Point(10, 100)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(109, 18)
        Me.LabelX19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.TabIndex = 549
        Me.LabelX19.Values.Text = "AC Voltage Rating "
        '
        'LabelX28
        '
        Me.LabelX28.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX28.Location = New System.Drawing.Point(10, 190)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(148, 18)
        Me.LabelX28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.TabIndex = 565
        Me.LabelX28.Values.Text = "Conductor DC Resistance"
        '
        'LabelX34
        '
        Me.LabelX34.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX34.Location = New System.Drawing.Point(10, 250)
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
        Me.Label90.Location = New System.Drawing.Point(230, 190)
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
        Me.ReactanceTT.Location = New System.Drawing.Point(510, 220)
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
        Me.ArmourTypeTT.Location = New System.Drawing.Point(510, 130)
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
        Me.LabelX17.Location = New System.Drawing.Point(290, 70)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(154, 18)
        Me.LabelX17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.TabIndex = 545
        Me.LabelX17.Values.Text = "Current Rating On Surface"
        '
        'LabelX27
        '
        Me.LabelX27.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX27.Location = New System.Drawing.Point(290, 160)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(91, 18)
        Me.LabelX27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.TabIndex = 564
        Me.LabelX27.Values.Text = "Overall Weight "
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(230, 10)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 18)
        Me.Label95.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label95.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label95.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.TabIndex = 592
        Me.Label95.Values.Text = "mm²"
        '
        'CurrentRatingSurfaceTT
        '
        Me.CurrentRatingSurfaceTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentRatingSurfaceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingSurfaceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingSurfaceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingSurfaceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingSurfaceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingSurfaceTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingSurfaceTT.Enabled = False
        Me.CurrentRatingSurfaceTT.Increment = 1.0R
        Me.CurrentRatingSurfaceTT.Location = New System.Drawing.Point(510, 70)
        Me.CurrentRatingSurfaceTT.MinValue = -1.7976R
        Me.CurrentRatingSurfaceTT.Name = "CurrentRatingSurfaceTT"
        Me.CurrentRatingSurfaceTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingSurfaceTT.TabIndex = 546
        Me.CurrentRatingSurfaceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingSurfaceTT.WatermarkText = "Current Rating On Surface"
        '
        'LabelX18
        '
        Me.LabelX18.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX18.Location = New System.Drawing.Point(10, 130)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(51, 18)
        Me.LabelX18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.TabIndex = 547
        Me.LabelX18.Values.Text = "Armour"
        '
        'ConductorSizeTT
        '
        Me.ConductorSizeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ConductorSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ConductorSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ConductorSizeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ConductorSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConductorSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ConductorSizeTT.DisplayFormat = "#######0.##"
        Me.ConductorSizeTT.Enabled = False
        Me.ConductorSizeTT.Increment = 1.0R
        Me.ConductorSizeTT.Location = New System.Drawing.Point(160, 10)
        Me.ConductorSizeTT.MinValue = -1.7976R
        Me.ConductorSizeTT.Name = "ConductorSizeTT"
        Me.ConductorSizeTT.Size = New System.Drawing.Size(70, 22)
        Me.ConductorSizeTT.TabIndex = 578
        Me.ConductorSizeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ConductorSizeTT.WatermarkText = "Conductor Size"
        '
        'eDDCCableDataGDT
        '
        Me.eDDCCableDataGDT.AllowUserToAddRows = False
        Me.eDDCCableDataGDT.AllowUserToDeleteRows = False
        Me.eDDCCableDataGDT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDDCCableDataGDT.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortingFiltering
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eDDCCableDataGDT.DefaultCellStyle = DataGridViewCellStyle1
        Me.eDDCCableDataGDT.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.ShowAll
        Me.eDDCCableDataGDT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDDCCableDataGDT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDDCCableDataGDT.Location = New System.Drawing.Point(10, 10)
        Me.eDDCCableDataGDT.MultiSelect = False
        Me.eDDCCableDataGDT.Name = "eDDCCableDataGDT"
        Me.eDDCCableDataGDT.ReadOnly = True
        Me.eDDCCableDataGDT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDDCCableDataGDT.Size = New System.Drawing.Size(351, 95)
        Me.eDDCCableDataGDT.TabIndex = 540
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSet" & _
        "tings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "BCB7F17ED5464EEF53B558B02DC04629"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "03F84FC95C5842C71AAF6FCA1323CB44"
        '
        'eDFlyOut
        '
        Me.eDFlyOut.Content = Me.eDCableParametersFlyPanel
        Me.eDFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDFlyOut.DropShadow = False
        Me.eDFlyOut.TargetControl = Me.CableParametersG
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "D3DE5764FAF54B9B82BBEAF1757A7CA6"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "4FB781E37C684E64268CD655CB685461"
        Me.eDSaveProject.Visible = False
        '
        'eDDCCableSizingCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(579, 411)
        Me.Controls.Add(Me.eDTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDDCCableSizingCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "Cable Selection - DC System"
        CType(Me.TripTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalCableTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NominalVoltageDropLimitT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.CableConfigurationsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationsG.Panel.ResumeLayout(False)
        Me.CableConfigurationsG.Panel.PerformLayout()
        CType(Me.CableConfigurationsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationsG.ResumeLayout(False)
        CType(Me.ShortCircuitRatingG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShortCircuitRatingG.Panel.ResumeLayout(False)
        Me.ShortCircuitRatingG.Panel.PerformLayout()
        CType(Me.ShortCircuitRatingG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShortCircuitRatingG.ResumeLayout(False)
        CType(Me.DeratingFactorG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeratingFactorG.Panel.ResumeLayout(False)
        Me.DeratingFactorG.Panel.PerformLayout()
        CType(Me.DeratingFactorG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeratingFactorG.ResumeLayout(False)
        CType(Me.CurrentCarringCapacityG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarringCapacityG.Panel.ResumeLayout(False)
        Me.CurrentCarringCapacityG.Panel.PerformLayout()
        CType(Me.CurrentCarringCapacityG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarringCapacityG.ResumeLayout(False)
        CType(Me.NominalVoltageDropG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NominalVoltageDropG.Panel.ResumeLayout(False)
        Me.NominalVoltageDropG.Panel.PerformLayout()
        CType(Me.NominalVoltageDropG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NominalVoltageDropG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.CableParametersG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableParametersG.Panel.ResumeLayout(False)
        Me.CableParametersG.Panel.PerformLayout()
        CType(Me.CableParametersG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableParametersG.ResumeLayout(False)
        CType(Me.SCCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerLossTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableSizeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageDropPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageDropTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerLossPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistanceAtFinalTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCableTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectCableHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectCableHG.Panel.ResumeLayout(False)
        CType(Me.SelectCableHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectCableHG.ResumeLayout(False)
        CType(Me.eDDCCableDataGDTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.CompareTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompareTabT.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T1TabT.ResumeLayout(False)
        CType(Me.eDCableParametersFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCableParametersFlyPanel.Panel1.ResumeLayout(False)
        Me.eDCableParametersFlyPanel.Panel1.PerformLayout()
        CType(Me.eDCableParametersFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCableParametersFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDCableParametersFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCableParametersFlyPanel.ResumeLayout(False)
        CType(Me.CalculatedHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedHG.Panel.ResumeLayout(False)
        Me.CalculatedHG.Panel.PerformLayout()
        CType(Me.CalculatedHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedHG.ResumeLayout(False)
        CType(Me.DCVoltageRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingAirTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallDiameterTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACVoltageRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmourTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsulationTypeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoreTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCWithstandCapacityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConductorMaterialTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallWeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpedanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistanceAt20TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReactanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmourTypeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingSurfaceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConductorSizeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDDCCableDataGDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
