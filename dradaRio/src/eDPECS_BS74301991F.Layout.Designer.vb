Partial Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_BS74301991F))
        Me.ShortCircuitCurrentT = New DevComponents.Editors.DoubleInput()
        Me.PhaseConductorCossSectionT = New DevComponents.Editors.DoubleInput()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CorrosionAllowanceT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FinalTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InitialTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.TypeofJointT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ShortCircuitClearingTimeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InsulatingMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MethodOfInstallationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingAreaT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDCAISReferenceG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.PECSizeTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SpecificConditionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ProtectiveEarthingConductorSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDAutoCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECQtyTT = New DevComponents.Editors.DoubleInput()
        Me.PECAreaTT = New DevComponents.Editors.DoubleInput()
        Me.CalculatedParameterG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KFactorTT = New DevComponents.Editors.DoubleInput()
        Me.CurrentDensityTT = New DevComponents.Editors.DoubleInput()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECAreaReqdTT = New DevComponents.Editors.DoubleInput()
        Me.eDISFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDProtectedDeviceFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SpecialTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.CalculateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ExportExcelB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDISFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.ShortCircuitCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseConductorCossSectionT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.eDCAISReferenceG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCAISReferenceG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCAISReferenceG.SuspendLayout()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.SpecificConditionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecificConditionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecificConditionG.Panel.SuspendLayout()
        Me.SpecificConditionG.SuspendLayout()
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.SuspendLayout()
        Me.ProtectiveEarthingConductorSelectionG.SuspendLayout()
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatedParameterG.Panel.SuspendLayout()
        Me.CalculatedParameterG.SuspendLayout()
        CType(Me.KFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDISFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDISFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDISFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDISFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDISFlyPanel.Panel2.SuspendLayout()
        Me.eDISFlyPanel.SuspendLayout()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SavedTabT.SuspendLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RetrieveTabT.SuspendLayout()
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        CType(Me.SpecialTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecialTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShortCircuitCurrentT
        '
        Me.ShortCircuitCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ShortCircuitCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShortCircuitCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShortCircuitCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitCurrentT.DisplayFormat = "###0.##"
        Me.ShortCircuitCurrentT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.ShortCircuitCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitCurrentT, True)
        Me.ShortCircuitCurrentT.Increment = 0.001R
        Me.ShortCircuitCurrentT.Location = New System.Drawing.Point(170, 160)
        Me.ShortCircuitCurrentT.MaxValue = 999.0R
        Me.ShortCircuitCurrentT.MinValue = 0.001R
        Me.ShortCircuitCurrentT.Name = "ShortCircuitCurrentT"
        Me.ShortCircuitCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Range: 0.001 To 999 kA", Nothing, CType(resources.GetObject("ShortCircuitC" & _
                        "urrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ShortCircuitCurrentT.TabIndex = 7
        Me.ShortCircuitCurrentT.Value = 10.0R
        Me.ShortCircuitCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCircuitCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.WatermarkText = "Short Circuit Current"
        '
        'PhaseConductorCossSectionT
        '
        Me.PhaseConductorCossSectionT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorCossSectionT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PhaseConductorCossSectionT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorCossSectionT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorCossSectionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorCossSectionT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorCossSectionT.DisplayFormat = "####0.##"
        Me.PhaseConductorCossSectionT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.PhaseConductorCossSectionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorCossSectionT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorCossSectionT, True)
        Me.PhaseConductorCossSectionT.Increment = 1.0R
        Me.PhaseConductorCossSectionT.Location = New System.Drawing.Point(130, 10)
        Me.PhaseConductorCossSectionT.MaxValue = 9999.0R
        Me.PhaseConductorCossSectionT.MinValue = 1.0R
        Me.PhaseConductorCossSectionT.Name = "PhaseConductorCossSectionT"
        Me.PhaseConductorCossSectionT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorCossSectionT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Coss Section", "dradaRio", "Range: 1 To 9999 sq.mm.", Nothing, CType(resources.GetObject("PhaseConductor" & _
                        "CossSectionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PhaseConductorCossSectionT.TabIndex = 13
        Me.PhaseConductorCossSectionT.Value = 100.0R
        Me.PhaseConductorCossSectionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorCossSectionT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorCossSectionT.WatermarkText = "Phase Conductor Coss Section"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 33)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 426
        Me.Label37.Values.Text = "Phase Conductor " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cross Section"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(250, 310)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 421
        Me.Label36.Values.Text = "%"
        '
        'PECShapeT
        '
        Me.PECShapeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECShapeT.DisplayMember = "Text"
        Me.PECShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECShapeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECShapeT.ForeColor = System.Drawing.Color.Blue
        Me.PECShapeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECShapeT, True)
        Me.PECShapeT.ItemHeight = 17
        Me.PECShapeT.Location = New System.Drawing.Point(170, 280)
        Me.PECShapeT.Name = "PECShapeT"
        Me.PECShapeT.Size = New System.Drawing.Size(80, 23)
        Me.PECShapeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PECShapeT.TabIndex = 11
        Me.PECShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECShapeT.WatermarkText = "PEC Shape"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(250, 190)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 403
        Me.Label24.Values.Text = "Sec"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(10, 280)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 402
        Me.Label23.Values.Text = "PEC Shape"
        '
        'CorrosionAllowanceT
        '
        Me.CorrosionAllowanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CorrosionAllowanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CorrosionAllowanceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CorrosionAllowanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CorrosionAllowanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CorrosionAllowanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceT.DisplayFormat = "##0.##"
        Me.CorrosionAllowanceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.CorrosionAllowanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CorrosionAllowanceT, True)
        Me.CorrosionAllowanceT.Increment = 1.0R
        Me.CorrosionAllowanceT.Location = New System.Drawing.Point(170, 310)
        Me.CorrosionAllowanceT.MaxValue = 100.0R
        Me.CorrosionAllowanceT.MinValue = 0.0R
        Me.CorrosionAllowanceT.Name = "CorrosionAllowanceT"
        Me.CorrosionAllowanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CorrosionAllowanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Corrosion Allowance", "dradaRio", "Range: 0 To 50 %", Nothing, CType(resources.GetObject("CorrosionAllowanceT.SuperToo" & _
                        "ltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.CorrosionAllowanceT.TabIndex = 12
        Me.CorrosionAllowanceT.Value = 10.0R
        Me.CorrosionAllowanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CorrosionAllowanceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceT.WatermarkText = "Corrosion Allowance"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 250)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 397
        Me.Label16.Values.Text = "Final Temperature"
        '
        'FinalTemperatureT
        '
        Me.FinalTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FinalTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.FinalTemperatureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FinalTemperatureT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTemperatureT.DisplayFormat = "###0.##"
        Me.FinalTemperatureT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.FinalTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FinalTemperatureT, True)
        Me.FinalTemperatureT.Increment = 1.0R
        Me.FinalTemperatureT.Location = New System.Drawing.Point(170, 250)
        Me.FinalTemperatureT.MaxValue = 1000.0R
        Me.FinalTemperatureT.MinValue = 1.0R
        Me.FinalTemperatureT.Name = "FinalTemperatureT"
        Me.FinalTemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalTemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Temperature", "dradaRio", "Range: 1 To 1000 °C", Nothing, CType(resources.GetObject("FinalTemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.FinalTemperatureT.TabIndex = 10
        Me.FinalTemperatureT.Value = 500.0R
        Me.FinalTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTemperatureT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemperatureT.WatermarkText = "Final Temperature"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 395
        Me.Label10.Values.Text = "Initial Temperature"
        '
        'InitialTemperatureT
        '
        Me.InitialTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InitialTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.InitialTemperatureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InitialTemperatureT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InitialTemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InitialTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InitialTemperatureT.DisplayFormat = "###0.##"
        Me.InitialTemperatureT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.InitialTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InitialTemperatureT, True)
        Me.InitialTemperatureT.Increment = 1.0R
        Me.InitialTemperatureT.Location = New System.Drawing.Point(170, 220)
        Me.InitialTemperatureT.MaxValue = 1000.0R
        Me.InitialTemperatureT.MinValue = 1.0R
        Me.InitialTemperatureT.Name = "InitialTemperatureT"
        Me.InitialTemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InitialTemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Initial Temperature", "dradaRio", "Range: 1 To 1000 °C", Nothing, CType(resources.GetObject("InitialTemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.InitialTemperatureT.TabIndex = 9
        Me.InitialTemperatureT.Value = 40.0R
        Me.InitialTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InitialTemperatureT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTemperatureT.WatermarkText = "Initial Temperature"
        '
        'TypeofJointT
        '
        Me.TypeofJointT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TypeofJointT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TypeofJointT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TypeofJointT.DisplayMember = "Text"
        Me.TypeofJointT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TypeofJointT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeofJointT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TypeofJointT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeofJointT.ForeColor = System.Drawing.Color.Blue
        Me.TypeofJointT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TypeofJointT, True)
        Me.TypeofJointT.ItemHeight = 17
        Me.TypeofJointT.Items.AddRange(New Object() {Me.ComboItem10, Me.ComboItem11, Me.ComboItem12})
        Me.TypeofJointT.Location = New System.Drawing.Point(170, 130)
        Me.TypeofJointT.Name = "TypeofJointT"
        Me.TypeofJointT.Size = New System.Drawing.Size(130, 23)
        Me.TypeofJointT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.TypeofJointT, New DevComponents.DotNetBar.SuperTooltipInfo("Type of Joint", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("TypeofJointT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.TypeofJointT.TabIndex = 6
        Me.TypeofJointT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TypeofJointT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeofJointT.WatermarkText = "Type of Joint"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Welded"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Riveted"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Brazed"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(122, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 385
        Me.Label20.Values.Text = "Short Circuit Current"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(250, 160)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 383
        Me.Label21.Values.Text = "kA"
        '
        'ShortCircuitClearingTimeT
        '
        Me.ShortCircuitClearingTimeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShortCircuitClearingTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitClearingTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitClearingTimeT.DisplayMember = "Text"
        Me.ShortCircuitClearingTimeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ShortCircuitClearingTimeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShortCircuitClearingTimeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ShortCircuitClearingTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitClearingTimeT.ForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitClearingTimeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitClearingTimeT, True)
        Me.ShortCircuitClearingTimeT.ItemHeight = 17
        Me.ShortCircuitClearingTimeT.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem14})
        Me.ShortCircuitClearingTimeT.Location = New System.Drawing.Point(170, 190)
        Me.ShortCircuitClearingTimeT.Name = "ShortCircuitClearingTimeT"
        Me.ShortCircuitClearingTimeT.Size = New System.Drawing.Size(80, 23)
        Me.ShortCircuitClearingTimeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitClearingTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Clearing Time", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ShortCircuitClearingTimeT.S" & _
                        "uperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ShortCircuitClearingTimeT.TabIndex = 8
        Me.ShortCircuitClearingTimeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCircuitClearingTimeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitClearingTimeT.WatermarkText = "Short Circuit Clearing Time"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "1"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "3"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 380
        Me.Label9.Values.Text = "Short Circuit Clearing Time"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 378
        Me.Label7.Values.Text = "Type of Joint"
        '
        'InsulatingMaterialT
        '
        Me.InsulatingMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulatingMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulatingMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.DisplayMember = "Text"
        Me.InsulatingMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulatingMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulatingMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulatingMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulatingMaterialT, True)
        Me.InsulatingMaterialT.ItemHeight = 17
        Me.InsulatingMaterialT.Items.AddRange(New Object() {Me.ComboItem19, Me.ComboItem20, Me.ComboItem21})
        Me.InsulatingMaterialT.Location = New System.Drawing.Point(170, 100)
        Me.InsulatingMaterialT.Name = "InsulatingMaterialT"
        Me.InsulatingMaterialT.Size = New System.Drawing.Size(130, 23)
        Me.InsulatingMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulatingMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulating Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulatingMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.InsulatingMaterialT.TabIndex = 5
        Me.InsulatingMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulatingMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.WatermarkText = "Insulating Material"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "PVC"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "XLPE/EPR"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "Butyl Rubber"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 377
        Me.Label6.Values.Text = "Insulating Material"
        '
        'PECMaterialT
        '
        Me.PECMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECMaterialT.DisplayMember = "Text"
        Me.PECMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PECMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECMaterialT, True)
        Me.PECMaterialT.ItemHeight = 17
        Me.PECMaterialT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8, Me.ComboItem9})
        Me.PECMaterialT.Location = New System.Drawing.Point(170, 70)
        Me.PECMaterialT.Name = "PECMaterialT"
        Me.PECMaterialT.Size = New System.Drawing.Size(130, 23)
        Me.PECMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PECMaterialT.TabIndex = 4
        Me.PECMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialT.WatermarkText = "PEC Material"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "STEEL"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "AL"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "CU"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 375
        Me.Label5.Values.Text = "PEC Material"
        '
        'MethodOfInstallationT
        '
        Me.MethodOfInstallationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MethodOfInstallationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MethodOfInstallationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MethodOfInstallationT.DisplayMember = "Text"
        Me.MethodOfInstallationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MethodOfInstallationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MethodOfInstallationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MethodOfInstallationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodOfInstallationT.ForeColor = System.Drawing.Color.Blue
        Me.MethodOfInstallationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MethodOfInstallationT, True)
        Me.MethodOfInstallationT.ItemHeight = 17
        Me.MethodOfInstallationT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6})
        Me.MethodOfInstallationT.Location = New System.Drawing.Point(170, 40)
        Me.MethodOfInstallationT.Name = "MethodOfInstallationT"
        Me.MethodOfInstallationT.Size = New System.Drawing.Size(130, 23)
        Me.MethodOfInstallationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.MethodOfInstallationT, New DevComponents.DotNetBar.SuperTooltipInfo("Method Of Installation", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MethodOfInstallationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.MethodOfInstallationT.TabIndex = 3
        Me.MethodOfInstallationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MethodOfInstallationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodOfInstallationT.WatermarkText = "Method Of Installation"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Bare Conductor With No Risk of Fire"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Bare Conductor Touching other Insulated Cables"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Insulated Protective Conductor not Incorporated in Cables"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Protective Conductor as a Core in Multicore Cables"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 373
        Me.Label4.Values.Text = "Method Of Installation"
        '
        'OperatingAreaT
        '
        Me.OperatingAreaT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingAreaT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingAreaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingAreaT.DisplayMember = "Text"
        Me.OperatingAreaT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OperatingAreaT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperatingAreaT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OperatingAreaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingAreaT.ForeColor = System.Drawing.Color.Blue
        Me.OperatingAreaT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingAreaT, True)
        Me.OperatingAreaT.ItemHeight = 17
        Me.OperatingAreaT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.OperatingAreaT.Location = New System.Drawing.Point(170, 10)
        Me.OperatingAreaT.Name = "OperatingAreaT"
        Me.OperatingAreaT.Size = New System.Drawing.Size(130, 23)
        Me.OperatingAreaT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingAreaT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Area", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OperatingAreaT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.OperatingAreaT.TabIndex = 2
        Me.OperatingAreaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingAreaT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingAreaT.WatermarkText = "Operating Area"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Non - Hazardous"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Hazardous"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 371
        Me.Label18.Values.Text = "Operating Area"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.eDCAISReferenceG)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.InputsG.Panel.Controls.Add(Me.Label18)
        Me.InputsG.Panel.Controls.Add(Me.OperatingAreaT)
        Me.InputsG.Panel.Controls.Add(Me.ShortCircuitCurrentT)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.MethodOfInstallationT)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.PECMaterialT)
        Me.InputsG.Panel.Controls.Add(Me.Label36)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.PECShapeT)
        Me.InputsG.Panel.Controls.Add(Me.InsulatingMaterialT)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.ShortCircuitClearingTimeT)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.Panel.Controls.Add(Me.Label24)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.Label23)
        Me.InputsG.Panel.Controls.Add(Me.TypeofJointT)
        Me.InputsG.Panel.Controls.Add(Me.CorrosionAllowanceT)
        Me.InputsG.Panel.Controls.Add(Me.InitialTemperatureT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.FinalTemperatureT)
        Me.InputsG.Size = New System.Drawing.Size(310, 360)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 1
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDCAISReferenceG
        '
        Me.eDCAISReferenceG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.eDCAISReferenceG.HeaderVisibleSecondary = False
        Me.eDCAISReferenceG.Location = New System.Drawing.Point(10, 310)
        Me.eDCAISReferenceG.Name = "eDCAISReferenceG"
        Me.eDCAISReferenceG.Size = New System.Drawing.Size(150, 22)
        Me.eDCAISReferenceG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCAISReferenceG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCAISReferenceG.TabIndex = 647
        Me.eDCAISReferenceG.Tag = ""
        Me.eDCAISReferenceG.ValuesPrimary.Heading = "Corrosion Allowance"
        Me.eDCAISReferenceG.ValuesPrimary.Image = CType(resources.GetObject("eDCAISReferenceG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCAISReferenceG.ValuesSecondary.Heading = ""
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(250, 250)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 646
        Me.KryptonLabel5.Values.Text = "°C"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(250, 220)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 644
        Me.KryptonLabel3.Values.Text = "°C"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel4.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 645
        Me.KryptonLabel4.Values.Text = "mm²"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Blue
        '
        'PECSizeTT
        '
        Me.PECSizeTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.DisplayMember = "Text"
        Me.PECSizeTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECSizeTT.DropDownHeight = 150
        Me.PECSizeTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECSizeTT.Enabled = False
        Me.PECSizeTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.ForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECSizeTT, True)
        Me.PECSizeTT.IntegralHeight = False
        Me.PECSizeTT.ItemHeight = 17
        Me.PECSizeTT.Location = New System.Drawing.Point(130, 10)
        Me.PECSizeTT.Name = "PECSizeTT"
        Me.PECSizeTT.Size = New System.Drawing.Size(130, 23)
        Me.PECSizeTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PECSizeTT.TabIndex = 13
        Me.PECSizeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECSizeTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.WatermarkText = "Select PEC Size"
        '
        'EquipmentIDT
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
        Me.EquipmentIDT.Size = New System.Drawing.Size(490, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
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
        Me.RemarksT.Size = New System.Drawing.Size(490, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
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
        Me.DesignIDT.Size = New System.Drawing.Size(490, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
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
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(597, 334)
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabNavigatorOverflow
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.SpecialTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(670, 383)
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
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.SpecificConditionG)
        Me.InputTabT.Controls.Add(Me.ProtectiveEarthingConductorSelectionG)
        Me.InputTabT.Controls.Add(Me.CalculatedParameterG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.eDISFlyPanel)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(620, 381)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'SpecificConditionG
        '
        Me.SpecificConditionG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.SpecificConditionG.HeaderVisibleSecondary = False
        Me.SpecificConditionG.Location = New System.Drawing.Point(330, 10)
        Me.SpecificConditionG.Name = "SpecificConditionG"
        '
        'SpecificConditionG.Panel
        '
        Me.SpecificConditionG.Panel.Controls.Add(Me.Label37)
        Me.SpecificConditionG.Panel.Controls.Add(Me.PhaseConductorCossSectionT)
        Me.SpecificConditionG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.SpecificConditionG.Size = New System.Drawing.Size(280, 70)
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SpecificConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificConditionG.TabIndex = 640
        Me.SpecificConditionG.Tag = ""
        Me.SpecificConditionG.ValuesPrimary.Heading = "Specific Condition "
        Me.SpecificConditionG.ValuesPrimary.Image = Nothing
        Me.SpecificConditionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'ProtectiveEarthingConductorSelectionG
        '
        Me.ProtectiveEarthingConductorSelectionG.AllowButtonSpecToolTips = True
        Me.ProtectiveEarthingConductorSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAutoCB})
        Me.ProtectiveEarthingConductorSelectionG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.ProtectiveEarthingConductorSelectionG.HeaderVisibleSecondary = False
        Me.ProtectiveEarthingConductorSelectionG.Location = New System.Drawing.Point(330, 230)
        Me.ProtectiveEarthingConductorSelectionG.Name = "ProtectiveEarthingConductorSelectionG"
        '
        'ProtectiveEarthingConductorSelectionG.Panel
        '
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label17)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label8)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECSizeTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECQtyTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Size = New System.Drawing.Size(280, 140)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.TabIndex = 639
        Me.ProtectiveEarthingConductorSelectionG.Tag = ""
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Image = Nothing
        Me.ProtectiveEarthingConductorSelectionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDAutoCB
        '
        Me.eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDAutoCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDAutoCB.Image = CType(resources.GetObject("eDAutoCB.Image"), System.Drawing.Image)
        Me.eDAutoCB.ToolTipBody = "Auto/Manual Selection"
        Me.eDAutoCB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDAutoCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDAutoCB.ToolTipTitle = "dradaRio"
        Me.eDAutoCB.UniqueName = "6BC7C93F33C04C42BE99E896AC06328B"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 647
        Me.Label17.Values.Text = "Select PEC Size"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(86, 33)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 649
        Me.KryptonLabel17.Values.Text = "No. Of PEC In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parallel"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 33)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 648
        Me.Label8.Values.Text = "PEC Cross Section" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Area"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel6.Location = New System.Drawing.Point(210, 70)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 646
        Me.KryptonLabel6.Values.Text = "mm²"
        '
        'PECQtyTT
        '
        Me.PECQtyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECQtyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PECQtyTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECQtyTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECQtyTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECQtyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.DisplayFormat = "#######0.##"
        Me.PECQtyTT.Enabled = False
        Me.PECQtyTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.PECQtyTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.ForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.Increment = 1.0R
        Me.PECQtyTT.Location = New System.Drawing.Point(130, 40)
        Me.PECQtyTT.MaxValue = 99.0R
        Me.PECQtyTT.MinValue = 0.0R
        Me.PECQtyTT.Name = "PECQtyTT"
        Me.PECQtyTT.Size = New System.Drawing.Size(80, 22)
        Me.PECQtyTT.TabIndex = 17
        Me.PECQtyTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECQtyTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.WatermarkText = "No. Of PEC In Parallel"
        '
        'PECAreaTT
        '
        Me.PECAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PECAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.DisplayFormat = "#######0.##"
        Me.PECAreaTT.Enabled = False
        Me.PECAreaTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.PECAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.Increment = 0.001R
        Me.PECAreaTT.Location = New System.Drawing.Point(130, 70)
        Me.PECAreaTT.MaxValue = 999.0R
        Me.PECAreaTT.MinValue = 0.0R
        Me.PECAreaTT.Name = "PECAreaTT"
        Me.PECAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaTT.TabIndex = 20
        Me.PECAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.WatermarkText = "PEC Cross Section Area"
        '
        'CalculatedParameterG
        '
        Me.CalculatedParameterG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.CalculatedParameterG.HeaderVisibleSecondary = False
        Me.CalculatedParameterG.Location = New System.Drawing.Point(330, 90)
        Me.CalculatedParameterG.Name = "CalculatedParameterG"
        '
        'CalculatedParameterG.Panel
        '
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label19)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KFactorTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.CurrentDensityTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label13)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label1)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.PECAreaReqdTT)
        Me.CalculatedParameterG.Size = New System.Drawing.Size(280, 130)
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
        Me.CalculatedParameterG.TabIndex = 638
        Me.CalculatedParameterG.Tag = ""
        Me.CalculatedParameterG.ValuesPrimary.Heading = "Calculated Parameter"
        Me.CalculatedParameterG.ValuesPrimary.Image = Nothing
        Me.CalculatedParameterG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel8.Location = New System.Drawing.Point(210, 40)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(67, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 647
        Me.KryptonLabel8.Values.Text = "Amp/mm²"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(210, 70)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 646
        Me.KryptonLabel7.Values.Text = "mm²"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 371
        Me.Label19.Values.Text = "K Factor"
        '
        'KFactorTT
        '
        Me.KFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.KFactorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KFactorTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KFactorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KFactorTT.DisplayFormat = "#######0.##"
        Me.KFactorTT.Enabled = False
        Me.KFactorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.KFactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.KFactorTT.Increment = 0.001R
        Me.KFactorTT.Location = New System.Drawing.Point(130, 10)
        Me.KFactorTT.MaxValue = 999.0R
        Me.KFactorTT.MinValue = 0.0R
        Me.KFactorTT.Name = "KFactorTT"
        Me.KFactorTT.Size = New System.Drawing.Size(80, 22)
        Me.KFactorTT.TabIndex = 14
        Me.KFactorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.KFactorTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KFactorTT.WatermarkText = "K Factor"
        '
        'CurrentDensityTT
        '
        Me.CurrentDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CurrentDensityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentDensityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CurrentDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.DisplayFormat = "#######0.##"
        Me.CurrentDensityTT.Enabled = False
        Me.CurrentDensityTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.CurrentDensityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.Increment = 0.001R
        Me.CurrentDensityTT.Location = New System.Drawing.Point(130, 40)
        Me.CurrentDensityTT.MaxValue = 999.0R
        Me.CurrentDensityTT.MinValue = 0.0R
        Me.CurrentDensityTT.Name = "CurrentDensityTT"
        Me.CurrentDensityTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentDensityTT.TabIndex = 15
        Me.CurrentDensityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentDensityTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.WatermarkText = "Current Density"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 33)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 374
        Me.Label13.Values.Text = "Cross Section " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Area Required"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 381
        Me.Label1.Values.Text = "Current Density"
        '
        'PECAreaReqdTT
        '
        Me.PECAreaReqdTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaReqdTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PECAreaReqdTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaReqdTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECAreaReqdTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaReqdTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.DisplayFormat = "#######0.##"
        Me.PECAreaReqdTT.Enabled = False
        Me.PECAreaReqdTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.ClearSelect
        Me.PECAreaReqdTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.Increment = 0.001R
        Me.PECAreaReqdTT.Location = New System.Drawing.Point(130, 70)
        Me.PECAreaReqdTT.MaxValue = 999.0R
        Me.PECAreaReqdTT.MinValue = 0.0R
        Me.PECAreaReqdTT.Name = "PECAreaReqdTT"
        Me.PECAreaReqdTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaReqdTT.TabIndex = 16
        Me.PECAreaReqdTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaReqdTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.WatermarkText = "Cross Section Area Required"
        '
        'eDISFlyPanel
        '
        Me.eDISFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDISFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDISFlyPanel.IsSplitterFixed = True
        Me.eDISFlyPanel.Location = New System.Drawing.Point(760, 10)
        Me.eDISFlyPanel.Name = "eDISFlyPanel"
        Me.eDISFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDISFlyPanel.Panel1
        '
        Me.eDISFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.eDISFlyPanel.Panel1.Controls.Add(Me.eDProtectedDeviceFlyOutCloseB)
        Me.eDISFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        DirectCast(Me.eDISFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        DirectCast(Me.eDISFlyPanel.Panel1, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDISFlyPanel.Panel2
        '
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line6)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line5)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line4)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line1)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line3)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.Line2)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel9)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel10)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel11)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel12)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel13)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel14)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel15)
        Me.eDISFlyPanel.Panel2.Controls.Add(Me.KryptonLabel16)
        DirectCast(Me.eDISFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color1 = System.Drawing.Color.White
        DirectCast(Me.eDISFlyPanel.Panel2, ComponentFactory.Krypton.Toolkit.KryptonPanel).StateCommon.Color2 = System.Drawing.Color.White
        Me.eDISFlyPanel.Size = New System.Drawing.Size(250, 180)
        Me.eDISFlyPanel.SplitterDistance = 25
        Me.eDISFlyPanel.SplitterWidth = 0
        Me.eDISFlyPanel.TabIndex = 636
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(100, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(125, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 448
        Me.KryptonLabel2.Values.Text = "IS 3043:1987 (2006)"
        '
        'eDProtectedDeviceFlyOutCloseB
        '
        Me.eDProtectedDeviceFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.eDProtectedDeviceFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDProtectedDeviceFlyOutCloseB.Location = New System.Drawing.Point(225, 0)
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
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.ForeColor = System.Drawing.Color.Black
        Me.Line6.Location = New System.Drawing.Point(210, 10)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(2, 130)
        Me.Line6.TabIndex = 467
        Me.Line6.Text = "Line4"
        Me.Line6.VerticalLine = True
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Transparent
        Me.Line5.ForeColor = System.Drawing.Color.Black
        Me.Line5.Location = New System.Drawing.Point(40, 10)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(2, 130)
        Me.Line5.TabIndex = 466
        Me.Line5.Text = "Line4"
        Me.Line5.VerticalLine = True
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Transparent
        Me.Line4.Location = New System.Drawing.Point(40, 140)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(170, 2)
        Me.Line4.TabIndex = 465
        Me.Line4.Text = "Line4"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Location = New System.Drawing.Point(40, 10)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(170, 2)
        Me.Line1.TabIndex = 464
        Me.Line1.Text = "Line1"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Transparent
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(130, 10)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(2, 130)
        Me.Line3.TabIndex = 463
        Me.Line3.Text = "Line4"
        Me.Line3.VerticalLine = True
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.Location = New System.Drawing.Point(40, 50)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(170, 2)
        Me.Line2.TabIndex = 462
        Me.Line2.Text = "Line2"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(40, 20)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(88, 33)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 457
        Me.KryptonLabel9.Values.Text = "Soil Resistivity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Ohm-Meter"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel10.Location = New System.Drawing.Point(70, 110)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 456
        Me.KryptonLabel10.Values.Text = "< 25"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(160, 50)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(33, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 458
        Me.KryptonLabel11.Values.Text = "0 %"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(70, 80)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(49, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 455
        Me.KryptonLabel12.Values.Text = "25-100"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(160, 80)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 459
        Me.KryptonLabel13.Values.Text = "15 %"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(140, 20)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(65, 33)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 461
        Me.KryptonLabel14.Values.Text = "Corrosion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Allowance"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel15.Location = New System.Drawing.Point(70, 50)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(44, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 454
        Me.KryptonLabel15.Values.Text = "> 100"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel16.Location = New System.Drawing.Point(160, 110)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 460
        Me.KryptonLabel16.Values.Text = "30 %"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(620, 381)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(600, 360)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 614
        Me.ProjectDetailsG.Tag = ""
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        Me.ProjectDetailsG.ValuesSecondary.Heading = ""
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(490, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(62, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(92, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(490, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(69, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(70, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(80, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(92, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(620, 381)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(11, 9)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(599, 361)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 575
        Me.StoredCalculationG.Tag = ""
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'SpecialTabT
        '
        Me.SpecialTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SpecialTabT.Controls.Add(Me.KryptonHeaderGroup2)
        Me.SpecialTabT.Flags = 65534
        Me.SpecialTabT.ImageSmall = CType(resources.GetObject("SpecialTabT.ImageSmall"), System.Drawing.Image)
        Me.SpecialTabT.LastVisibleSet = True
        Me.SpecialTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SpecialTabT.Name = "SpecialTabT"
        Me.SpecialTabT.Size = New System.Drawing.Size(620, 381)
        Me.SpecialTabT.Text = ""
        Me.SpecialTabT.TextTitle = ""
        Me.SpecialTabT.ToolTipBody = "Special Calculation"
        Me.SpecialTabT.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio
        Me.SpecialTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SpecialTabT.ToolTipTitle = "dradaRio"
        Me.SpecialTabT.UniqueName = "948AD12FD98C471056ADF526CD6BC418"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.CalculateB, Me.ExportExcelB})
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(11, 9)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDSpreadSheet)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(599, 361)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.TabIndex = 10113
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Parallel Connection Of Aligned RODs"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'CalculateB
        '
        Me.CalculateB.Image = CType(resources.GetObject("CalculateB.Image"), System.Drawing.Image)
        Me.CalculateB.ToolTipBody = "Calculate"
        Me.CalculateB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.CalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CalculateB.ToolTipTitle = "dradaRio"
        Me.CalculateB.UniqueName = "079CAA3751EB4EC0CE927B36E7002EEA"
        '
        'ExportExcelB
        '
        Me.ExportExcelB.Image = CType(resources.GetObject("ExportExcelB.Image"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipBody = "Export To Excel"
        Me.ExportExcelB.ToolTipImage = CType(resources.GetObject("ExportExcelB.ToolTipImage"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ExportExcelB.ToolTipTitle = "dradaRio"
        Me.ExportExcelB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'eDSpreadSheet
        '
        Me.eDSpreadSheet.BackColor = System.Drawing.Color.White
        Me.eDSpreadSheet.ColumnHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.LeadHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Location = New System.Drawing.Point(0, 0)
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.RowHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Script = Nothing
        Me.eDSpreadSheet.SheetTabContextMenuStrip = Nothing
        Me.eDSpreadSheet.SheetTabNewButtonVisible = False
        Me.eDSpreadSheet.SheetTabVisible = False
        Me.eDSpreadSheet.SheetTabWidth = 60
        Me.eDSpreadSheet.ShowScrollEndSpacing = False
        Me.eDSpreadSheet.Size = New System.Drawing.Size(597, 334)
        Me.eDSpreadSheet.TabIndex = 2
        Me.eDSpreadSheet.Text = "ReoGridControl1"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSetting" & _
                        "s"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDISFlyout
        '
        Me.eDISFlyout.Content = Me.eDISFlyPanel
        Me.eDISFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.AutoHide
        Me.eDISFlyout.DropShadow = False
        Me.eDISFlyout.TargetControl = Me.eDCAISReferenceG
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "2068A63E1D2E446DE692718336DC30E3"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "0ED76577BC124D7F69963E8134FFBAE7"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "B2B0E0A635094BC70888D13B15BBF883"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "C068A0BB15954AE7E4942C98461BDCEC"
        '
        'eDPECS_BS74301991F
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(670, 383)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPECS_BS74301991F"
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
        Me.Text = "dradaRio - Protective Earthing Conductor Sizing (BS 7430:2011) "
        CType(Me.ShortCircuitCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorCossSectionT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.eDCAISReferenceG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCAISReferenceG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCAISReferenceG.ResumeLayout(False)
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.SpecificConditionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecificConditionG.Panel.ResumeLayout(False)
        Me.SpecificConditionG.Panel.PerformLayout()
        CType(Me.SpecificConditionG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecificConditionG.ResumeLayout(False)
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.ResumeLayout(False)
        Me.ProtectiveEarthingConductorSelectionG.Panel.PerformLayout()
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.ResumeLayout(False)
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.Panel.ResumeLayout(False)
        Me.CalculatedParameterG.Panel.PerformLayout()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.ResumeLayout(False)
        CType(Me.KFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDISFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDISFlyPanel.Panel1.ResumeLayout(False)
        Me.eDISFlyPanel.Panel1.PerformLayout()
        CType(Me.eDISFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDISFlyPanel.Panel2.ResumeLayout(False)
        Me.eDISFlyPanel.Panel2.PerformLayout()
        CType(Me.eDISFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDISFlyPanel.ResumeLayout(False)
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
        CType(Me.SpecialTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecialTabT.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
