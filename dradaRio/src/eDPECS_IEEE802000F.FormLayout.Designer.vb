Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Text
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports DevComponents.DotNetBar
Imports eDCrypt.CRYPTO
Imports eDCrypt.eDCRYPT
Imports DevComponents.DotNetBar.Validator
Imports eDGridViewFilterControl
Imports dradaRio.GlobalOperations
Imports dradaRio.eDConstants
Imports dradaRio.eDEnumerations
Imports dradaRio.eDToolTips
Imports DevComponents.Editors
Imports Font = System.Drawing.Font
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.WinControls.UI

Partial Class eDPECS_IEEE802000F
    Inherits KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_IEEE802000F))
        Me.OpenTab = New DevComponents.DotNetBar.SuperTabItem()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AmbientTempT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentDecrementFactorT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentDiversionFactorT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SCCurrentClearingTimeT = New DevComponents.Editors.DoubleInput()
        Me.SymmetricalSCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.PECMaterialTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CorrosionAllowanceT = New DevComponents.Editors.DoubleInput()
        Me.PECShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDCorrosionAllowanceT = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDPECMaterialT = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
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
        Me.PECSizeTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MAlphaRT = New DevComponents.Editors.DoubleInput()
        Me.MMaterialConductivityT = New DevComponents.Editors.DoubleInput()
        Me.TCAPT = New DevComponents.Editors.DoubleInput()
        Me.MK0At0T = New DevComponents.Editors.DoubleInput()
        Me.MprAt20T = New DevComponents.Editors.DoubleInput()
        Me.MFusingaTempT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProtectiveEarthingConductorSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDAutoCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECQtyTT = New DevComponents.Editors.DoubleInput()
        Me.PECAreaTT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorSizeG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AsymmetricalSCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECAreaReqdTT = New DevComponents.Editors.DoubleInput()
        Me.DesignSCCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.Tab1T = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDPECMaterialPropFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDMaterialFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MaterialsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDCorrosionAllowanceFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDCorrosionFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDCorrosionAllowanceFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDPECMaterialPropFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.AmbientTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentDecrementFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentDiversionFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentClearingTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCorrosionAllowanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCorrosionAllowanceT.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCorrosionAllowanceT.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.eDPECMaterialT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPECMaterialT.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPECMaterialT.SuspendLayout()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAlphaRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMaterialConductivityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MK0At0T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MprAt20T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MFusingaTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.SuspendLayout()
        Me.ProtectiveEarthingConductorSelectionG.SuspendLayout()
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorSizeG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorSizeG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConductorSizeG.Panel.SuspendLayout()
        Me.ConductorSizeG.SuspendLayout()
        CType(Me.AsymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignSCCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Tab1T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab1T.SuspendLayout()
        CType(Me.eDPECMaterialPropFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPECMaterialPropFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPECMaterialPropFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDPECMaterialPropFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPECMaterialPropFlyPanel.Panel2.SuspendLayout()
        Me.eDPECMaterialPropFlyPanel.SuspendLayout()
        CType(Me.MaterialsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaterialsG.Panel.SuspendLayout()
        Me.MaterialsG.SuspendLayout()
        CType(Me.eDCorrosionAllowanceFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCorrosionAllowanceFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCorrosionAllowanceFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDCorrosionAllowanceFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCorrosionAllowanceFlyPanel.Panel2.SuspendLayout()
        Me.eDCorrosionAllowanceFlyPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenTab
        '
        Me.OpenTab.GlobalItem = False
        Me.OpenTab.Name = "OpenTab"
        Me.OpenTab.Text = "Retrieve" & vbCrLf
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(270, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 369
        Me.Label22.Values.Text = "Sec."
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(270, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 368
        Me.Label21.Values.Text = "kA"
        '
        'AmbientTempT
        '
        Me.AmbientTempT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AmbientTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmbientTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayFormat = "###0.##"
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempT, True)
        Me.AmbientTempT.Increment = 1.0R
        Me.AmbientTempT.Location = New System.Drawing.Point(190, 130)
        Me.AmbientTempT.MaxValue = 999.0R
        Me.AmbientTempT.MinValue = 1.0R
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temperature", "dradaRio", "Range: 1 To 999 °C", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AmbientTempT.TabIndex = 7
        Me.AmbientTempT.Value = 50.0R
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkText = "Ambient Temperature"
        '
        'SCCurrentDecrementFactorT
        '
        Me.SCCurrentDecrementFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentDecrementFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentDecrementFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentDecrementFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentDecrementFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentDecrementFactorT.DisplayFormat = "#0.##"
        Me.SCCurrentDecrementFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentDecrementFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentDecrementFactorT, True)
        Me.SCCurrentDecrementFactorT.Increment = 1.0R
        Me.SCCurrentDecrementFactorT.Location = New System.Drawing.Point(190, 100)
        Me.SCCurrentDecrementFactorT.MaxValue = 1.0R
        Me.SCCurrentDecrementFactorT.MinValue = 0.05R
        Me.SCCurrentDecrementFactorT.Name = "SCCurrentDecrementFactorT"
        Me.SCCurrentDecrementFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentDecrementFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current Decrement Factor", "dradaRio", resources.GetString("SCCurrentDecrementFactorT.SuperTooltip"), CType(resources.GetObject("SCCurrentDecrementFactorT.SuperTooltip1"), System.Drawing.Image), CType(resources.GetObject("SCCurrentDecrementFactorT.SuperTooltip2"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCCurrentDecrementFactorT.TabIndex = 6
        Me.SCCurrentDecrementFactorT.Value = 1.0R
        Me.SCCurrentDecrementFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentDecrementFactorT.WatermarkText = "Current Decrement Factor"
        '
        'SCCurrentDiversionFactorT
        '
        Me.SCCurrentDiversionFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentDiversionFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentDiversionFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentDiversionFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentDiversionFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentDiversionFactorT.DisplayFormat = "#0.##"
        Me.SCCurrentDiversionFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentDiversionFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentDiversionFactorT, True)
        Me.SCCurrentDiversionFactorT.Increment = 1.0R
        Me.SCCurrentDiversionFactorT.Location = New System.Drawing.Point(190, 70)
        Me.SCCurrentDiversionFactorT.MaxValue = 2.0R
        Me.SCCurrentDiversionFactorT.MinValue = 0.1R
        Me.SCCurrentDiversionFactorT.Name = "SCCurrentDiversionFactorT"
        Me.SCCurrentDiversionFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentDiversionFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Current Diversion Factor", "dradaRio", "Range: 0.1 To 2", Nothing, CType(resources.GetObject("SCCurrentDiversionFactorT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCCurrentDiversionFactorT.TabIndex = 5
        Me.SCCurrentDiversionFactorT.Value = 1.0R
        Me.SCCurrentDiversionFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentDiversionFactorT.WatermarkText = "S. C. Current Diversion Factor"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 357
        Me.Label20.Values.Text = "Ambient Temperature"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(182, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 349
        Me.Label12.Values.Text = "S. C. Current Decrement Factor"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 348
        Me.Label11.Values.Text = "S. C. Current Diversion Factor"
        '
        'SCCurrentClearingTimeT
        '
        Me.SCCurrentClearingTimeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentClearingTimeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentClearingTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentClearingTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentClearingTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentClearingTimeT.DisplayFormat = "#0.###"
        Me.SCCurrentClearingTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentClearingTimeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentClearingTimeT, True)
        Me.SCCurrentClearingTimeT.Increment = 1.0R
        Me.SCCurrentClearingTimeT.Location = New System.Drawing.Point(190, 40)
        Me.SCCurrentClearingTimeT.MaxValue = 3.0R
        Me.SCCurrentClearingTimeT.MinValue = 0.005R
        Me.SCCurrentClearingTimeT.Name = "SCCurrentClearingTimeT"
        Me.SCCurrentClearingTimeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentClearingTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Current Clearing Time", "dradaRio", "Range: 0.005 To 3 sec", Nothing, CType(resources.GetObject("SCCurrentClearingTimeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCCurrentClearingTimeT.TabIndex = 4
        Me.SCCurrentClearingTimeT.Value = 1.0R
        Me.SCCurrentClearingTimeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentClearingTimeT.WatermarkText = "S. C. Current Clearing Time"
        '
        'SymmetricalSCCurrentT
        '
        Me.SymmetricalSCCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymmetricalSCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SymmetricalSCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymmetricalSCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SymmetricalSCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SymmetricalSCCurrentT.DisplayFormat = "##0.##"
        Me.SymmetricalSCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SymmetricalSCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SymmetricalSCCurrentT, True)
        Me.SymmetricalSCCurrentT.Increment = 1.0R
        Me.SymmetricalSCCurrentT.Location = New System.Drawing.Point(190, 10)
        Me.SymmetricalSCCurrentT.MaxValue = 100.0R
        Me.SymmetricalSCCurrentT.MinValue = 1.0R
        Me.SymmetricalSCCurrentT.Name = "SymmetricalSCCurrentT"
        Me.SymmetricalSCCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SymmetricalSCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Symmetrical S. C. Current", "dradaRio", "Range: 1 To 100 kA", Nothing, CType(resources.GetObject("SymmetricalSCCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SymmetricalSCCurrentT.TabIndex = 3
        Me.SymmetricalSCCurrentT.Value = 25.0R
        Me.SymmetricalSCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SymmetricalSCCurrentT.WatermarkText = "Symmetrical S. C. Current"
        '
        'PECMaterialTypeT
        '
        Me.PECMaterialTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECMaterialTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECMaterialTypeT.DisplayMember = "Text"
        Me.PECMaterialTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECMaterialTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECMaterialTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialTypeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECMaterialTypeT, True)
        Me.PECMaterialTypeT.ItemHeight = 17
        Me.PECMaterialTypeT.Location = New System.Drawing.Point(190, 220)
        Me.PECMaterialTypeT.Name = "PECMaterialTypeT"
        Me.PECMaterialTypeT.Size = New System.Drawing.Size(80, 23)
        Me.PECMaterialTypeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECMaterialTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Grid Earthing Material Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECMaterialTypeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECMaterialTypeT.TabIndex = 8
        Me.PECMaterialTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECMaterialTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialTypeT.WatermarkText = "PEC Material Type"
        '
        'CorrosionAllowanceT
        '
        Me.CorrosionAllowanceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CorrosionAllowanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CorrosionAllowanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CorrosionAllowanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CorrosionAllowanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceT.DisplayFormat = "###0.##"
        Me.CorrosionAllowanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CorrosionAllowanceT, True)
        Me.CorrosionAllowanceT.Increment = 1.0R
        Me.CorrosionAllowanceT.Location = New System.Drawing.Point(190, 160)
        Me.CorrosionAllowanceT.MaxValue = 100.0R
        Me.CorrosionAllowanceT.MinValue = 1.0R
        Me.CorrosionAllowanceT.Name = "CorrosionAllowanceT"
        Me.CorrosionAllowanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CorrosionAllowanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Corrosion Allowance", "dradaRio", "Range: 1 To 100", Nothing, CType(resources.GetObject("CorrosionAllowanceT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.CorrosionAllowanceT.TabIndex = 15
        Me.CorrosionAllowanceT.Value = 10.0R
        Me.CorrosionAllowanceT.WatermarkColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceT.WatermarkText = "Corrosion Allowance"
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
        Me.PECShapeT.Location = New System.Drawing.Point(190, 190)
        Me.PECShapeT.Name = "PECShapeT"
        Me.PECShapeT.Size = New System.Drawing.Size(80, 23)
        Me.PECShapeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECShapeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECShapeT.TabIndex = 16
        Me.PECShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECShapeT.WatermarkText = "PEC Shape"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(10, 190)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 511
        Me.Label15.Values.Text = "PEC Shape"
        '
        'eDCorrosionAllowanceT
        '
        Me.eDCorrosionAllowanceT.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDCorrosionAllowanceT.HeaderVisibleSecondary = False
        Me.eDCorrosionAllowanceT.Location = New System.Drawing.Point(10, 160)
        Me.eDCorrosionAllowanceT.Name = "eDCorrosionAllowanceT"
        Me.eDCorrosionAllowanceT.Size = New System.Drawing.Size(170, 22)
        Me.eDCorrosionAllowanceT.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCorrosionAllowanceT.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCorrosionAllowanceT.TabIndex = 643
        Me.eDCorrosionAllowanceT.Tag = ""
        Me.eDCorrosionAllowanceT.ValuesPrimary.Heading = "Corrosion Allowance"
        Me.eDCorrosionAllowanceT.ValuesPrimary.Image = CType(resources.GetObject("eDCorrosionAllowanceT.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCorrosionAllowanceT.ValuesSecondary.Heading = ""
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.SCCurrentDecrementFactorT)
        Me.InputsG.Panel.Controls.Add(Me.eDPECMaterialT)
        Me.InputsG.Panel.Controls.Add(Me.Label69)
        Me.InputsG.Panel.Controls.Add(Me.Label41)
        Me.InputsG.Panel.Controls.Add(Me.PECMaterialTypeT)
        Me.InputsG.Panel.Controls.Add(Me.AmbientTempT)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.SCCurrentClearingTimeT)
        Me.InputsG.Panel.Controls.Add(Me.CorrosionAllowanceT)
        Me.InputsG.Panel.Controls.Add(Me.SCCurrentDiversionFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.Panel.Controls.Add(Me.Label22)
        Me.InputsG.Panel.Controls.Add(Me.PECShapeT)
        Me.InputsG.Panel.Controls.Add(Me.SymmetricalSCCurrentT)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.Label12)
        Me.InputsG.Panel.Controls.Add(Me.eDCorrosionAllowanceT)
        Me.InputsG.Size = New System.Drawing.Size(310, 270)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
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
        'eDPECMaterialT
        '
        Me.eDPECMaterialT.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDPECMaterialT.HeaderVisibleSecondary = False
        Me.eDPECMaterialT.Location = New System.Drawing.Point(10, 220)
        Me.eDPECMaterialT.Name = "eDPECMaterialT"
        Me.eDPECMaterialT.Size = New System.Drawing.Size(170, 22)
        Me.eDPECMaterialT.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPECMaterialT.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPECMaterialT.TabIndex = 644
        Me.eDPECMaterialT.Tag = ""
        Me.eDPECMaterialT.ValuesPrimary.Heading = "PEC Material Type"
        Me.eDPECMaterialT.ValuesPrimary.Image = CType(resources.GetObject("eDPECMaterialT.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPECMaterialT.ValuesSecondary.Heading = ""
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(270, 130)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(24, 18)
        Me.Label69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.TabIndex = 476
        Me.Label69.Values.Text = "°C"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(10, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(151, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 448
        Me.Label41.Values.Text = "Symmetrical S. C. Current"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 449
        Me.Label9.Values.Text = "S. C. Current Clearing Time"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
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
        Me.EquipmentIDT.Size = New System.Drawing.Size(510, 23)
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
        Me.RemarksT.Size = New System.Drawing.Size(510, 50)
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
        Me.DesignIDT.Size = New System.Drawing.Size(510, 23)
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
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(618, 243)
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
        Me.PECSizeTT.Location = New System.Drawing.Point(180, 10)
        Me.PECSizeTT.Name = "PECSizeTT"
        Me.PECSizeTT.Size = New System.Drawing.Size(110, 23)
        Me.PECSizeTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PECSizeTT.TabIndex = 652
        Me.PECSizeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECSizeTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.WatermarkText = "Select PEC Size"
        '
        'MAlphaRT
        '
        Me.MAlphaRT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MAlphaRT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MAlphaRT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MAlphaRT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MAlphaRT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MAlphaRT.DisplayFormat = "#0.######"
        Me.MAlphaRT.Enabled = False
        Me.MAlphaRT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAlphaRT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MAlphaRT, True)
        Me.MAlphaRT.Increment = 1.0R
        Me.MAlphaRT.Location = New System.Drawing.Point(190, 40)
        Me.MAlphaRT.MaxValue = 2.0R
        Me.MAlphaRT.MinValue = 0.000001R
        Me.MAlphaRT.Name = "MAlphaRT"
        Me.MAlphaRT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MAlphaRT, New DevComponents.DotNetBar.SuperTooltipInfo(" αr Factor At 20 °C", "dradaRio", "Range: 0.000001 To 2  1/°C", Nothing, CType(resources.GetObject("MAlphaRT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MAlphaRT.TabIndex = 10
        Me.MAlphaRT.Value = 0.00001R
        Me.MAlphaRT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MAlphaRT.WatermarkText = " αr Factor At 20 °C"
        '
        'MMaterialConductivityT
        '
        Me.MMaterialConductivityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MMaterialConductivityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MMaterialConductivityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MMaterialConductivityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MMaterialConductivityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MMaterialConductivityT.DisplayFormat = "#0.#####"
        Me.MMaterialConductivityT.Enabled = False
        Me.MMaterialConductivityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMaterialConductivityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MMaterialConductivityT, True)
        Me.MMaterialConductivityT.Increment = 1.0R
        Me.MMaterialConductivityT.Location = New System.Drawing.Point(190, 10)
        Me.MMaterialConductivityT.MaxValue = 2.0R
        Me.MMaterialConductivityT.MinValue = 0.000001R
        Me.MMaterialConductivityT.Name = "MMaterialConductivityT"
        Me.MMaterialConductivityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MMaterialConductivityT, New DevComponents.DotNetBar.SuperTooltipInfo("Material conductivity", "dradaRio", "Message", Nothing, CType(resources.GetObject("MMaterialConductivityT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MMaterialConductivityT.TabIndex = 9
        Me.MMaterialConductivityT.Value = 0.000001R
        Me.MMaterialConductivityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MMaterialConductivityT.WatermarkText = "Material conductivity"
        '
        'TCAPT
        '
        Me.TCAPT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TCAPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TCAPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TCAPT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TCAPT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TCAPT.DisplayFormat = "#0.######"
        Me.TCAPT.Enabled = False
        Me.TCAPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCAPT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TCAPT, True)
        Me.TCAPT.Increment = 1.0R
        Me.TCAPT.Location = New System.Drawing.Point(190, 160)
        Me.TCAPT.MaxValue = 100.0R
        Me.TCAPT.MinValue = 0.000001R
        Me.TCAPT.Name = "TCAPT"
        Me.TCAPT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TCAPT, New DevComponents.DotNetBar.SuperTooltipInfo("TCAP Thermal Capacity", "dradaRio", "Range: 0.000001 To 100 J/cm³ °C", Nothing, CType(resources.GetObject("TCAPT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.TCAPT.TabIndex = 14
        Me.TCAPT.Value = 0.000001R
        Me.TCAPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TCAPT.WatermarkText = "TCAP Thermal Capacity"
        '
        'MK0At0T
        '
        Me.MK0At0T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MK0At0T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MK0At0T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MK0At0T.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MK0At0T.DisabledForeColor = System.Drawing.Color.Blue
        Me.MK0At0T.DisplayFormat = "##0.##"
        Me.MK0At0T.Enabled = False
        Me.MK0At0T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MK0At0T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MK0At0T, True)
        Me.MK0At0T.Increment = 1.0R
        Me.MK0At0T.Location = New System.Drawing.Point(190, 70)
        Me.MK0At0T.MaxValue = 999.0R
        Me.MK0At0T.MinValue = 1.0R
        Me.MK0At0T.Name = "MK0At0T"
        Me.MK0At0T.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MK0At0T, New DevComponents.DotNetBar.SuperTooltipInfo("Ko at 0 °C", "dradaRio", "Range: 1 To 999 °C", Nothing, CType(resources.GetObject("MK0At0T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MK0At0T.TabIndex = 11
        Me.MK0At0T.Value = 100.0R
        Me.MK0At0T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MK0At0T.WatermarkText = "Ko at 0 °C" & vbCrLf
        '
        'MprAt20T
        '
        Me.MprAt20T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MprAt20T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MprAt20T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MprAt20T.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MprAt20T.DisabledForeColor = System.Drawing.Color.Blue
        Me.MprAt20T.DisplayFormat = "##0.######"
        Me.MprAt20T.Enabled = False
        Me.MprAt20T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MprAt20T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MprAt20T, True)
        Me.MprAt20T.Increment = 1.0R
        Me.MprAt20T.Location = New System.Drawing.Point(190, 130)
        Me.MprAt20T.MaxValue = 100.0R
        Me.MprAt20T.MinValue = 0.000001R
        Me.MprAt20T.Name = "MprAt20T"
        Me.MprAt20T.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MprAt20T, New DevComponents.DotNetBar.SuperTooltipInfo("ρr 20 °C", "dradaRio", "Range: 0.000001 To 100 µΩ/CM", Nothing, CType(resources.GetObject("MprAt20T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MprAt20T.TabIndex = 13
        Me.MprAt20T.Value = 0.00001R
        Me.MprAt20T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MprAt20T.WatermarkText = "ρr 20 °C"
        '
        'MFusingaTempT
        '
        Me.MFusingaTempT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MFusingaTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MFusingaTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MFusingaTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MFusingaTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MFusingaTempT.DisplayFormat = "###0.##"
        Me.MFusingaTempT.Enabled = False
        Me.MFusingaTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFusingaTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MFusingaTempT, True)
        Me.MFusingaTempT.Increment = 1.0R
        Me.MFusingaTempT.Location = New System.Drawing.Point(190, 100)
        Me.MFusingaTempT.MaxValue = 999.0R
        Me.MFusingaTempT.MinValue = 1.0R
        Me.MFusingaTempT.Name = "MFusingaTempT"
        Me.MFusingaTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MFusingaTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Fusinga temperature Tm", "dradaRio", "Range: 1 To 999 °C", Nothing, CType(resources.GetObject("MFusingaTempT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MFusingaTempT.TabIndex = 12
        Me.MFusingaTempT.Value = 1.0R
        Me.MFusingaTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MFusingaTempT.WatermarkText = "Fusinga temperature Tm" & vbCrLf
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = CType(1, ComponentFactory.Krypton.Toolkit.ButtonOrientation)
        Me.eDTabControl.Bar.ItemSizing = CType(3, ComponentFactory.Krypton.Navigator.BarItemSizing)
        Me.eDTabControl.Button.ButtonDisplayLogic = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplayLogic)
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = CType(0, ComponentFactory.Krypton.Navigator.CloseButtonAction)
        Me.eDTabControl.Button.CloseButtonDisplay = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplay)
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.Tab1T})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(689, 291)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = CType(2, ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation)
        Me.ResultB.Style = CType(1, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.ProtectiveEarthingConductorSelectionG)
        Me.InputTabT.Controls.Add(Me.ConductorSizeG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(639, 289)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'ProtectiveEarthingConductorSelectionG
        '
        Me.ProtectiveEarthingConductorSelectionG.AllowButtonSpecToolTips = True
        Me.ProtectiveEarthingConductorSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAutoCB})
        Me.ProtectiveEarthingConductorSelectionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ProtectiveEarthingConductorSelectionG.HeaderVisibleSecondary = False
        Me.ProtectiveEarthingConductorSelectionG.Location = New System.Drawing.Point(330, 150)
        Me.ProtectiveEarthingConductorSelectionG.Name = "ProtectiveEarthingConductorSelectionG"
        '
        'ProtectiveEarthingConductorSelectionG.Panel
        '
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECSizeTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label17)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label3)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label4)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECQtyTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label8)
        Me.ProtectiveEarthingConductorSelectionG.Size = New System.Drawing.Size(300, 130)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.TabIndex = 644
        Me.ProtectiveEarthingConductorSelectionG.Tag = ""
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Image = Nothing
        Me.ProtectiveEarthingConductorSelectionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDAutoCB
        '
        Me.eDAutoCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDAutoCB.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.eDAutoCB.Image = CType(resources.GetObject("eDAutoCB.Image"), System.Drawing.Image)
        Me.eDAutoCB.ToolTipBody = "Auto/Manual Selection"
        Me.eDAutoCB.ToolTipImage = My.Resources.dradaRio16
        Me.eDAutoCB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDAutoCB.ToolTipTitle = "dradaRio"
        Me.eDAutoCB.UniqueName = "223D5EB9E9A341A9DDA1D6FA27676DAE"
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
        Me.Label17.TabIndex = 252
        Me.Label17.Values.Text = "Select PEC Size"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(260, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 382
        Me.Label3.Values.Text = "mm²"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 406
        Me.Label4.Values.Text = "No. Of PEC In Parallel"
        '
        'PECQtyTT
        '
        Me.PECQtyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECQtyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECQtyTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECQtyTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECQtyTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECQtyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.DisplayFormat = "#######0.##"
        Me.PECQtyTT.Enabled = False
        Me.PECQtyTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECQtyTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.ForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.Increment = 1.0R
        Me.PECQtyTT.Location = New System.Drawing.Point(180, 40)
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
        Me.PECAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.DisplayFormat = "#######0.##"
        Me.PECAreaTT.Enabled = False
        Me.PECAreaTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.Increment = 0.001R
        Me.PECAreaTT.Location = New System.Drawing.Point(180, 70)
        Me.PECAreaTT.MaxValue = 99999999.0R
        Me.PECAreaTT.MinValue = 0.0R
        Me.PECAreaTT.Name = "PECAreaTT"
        Me.PECAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaTT.TabIndex = 20
        Me.PECAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.WatermarkText = "PEC Cross Section Area"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 379
        Me.Label8.Values.Text = "PEC Cross Section Area"
        '
        'ConductorSizeG
        '
        Me.ConductorSizeG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ConductorSizeG.HeaderVisibleSecondary = False
        Me.ConductorSizeG.Location = New System.Drawing.Point(330, 10)
        Me.ConductorSizeG.Name = "ConductorSizeG"
        '
        'ConductorSizeG.Panel
        '
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.ConductorSizeG.Panel.Controls.Add(Me.AsymmetricalSCCurrentT)
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.ConductorSizeG.Panel.Controls.Add(Me.PECAreaReqdTT)
        Me.ConductorSizeG.Panel.Controls.Add(Me.DesignSCCurrentTT)
        Me.ConductorSizeG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.ConductorSizeG.Size = New System.Drawing.Size(300, 130)
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ConductorSizeG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConductorSizeG.TabIndex = 643
        Me.ConductorSizeG.Tag = ""
        Me.ConductorSizeG.ValuesPrimary.Heading = "Select PEC Size"
        Me.ConductorSizeG.ValuesPrimary.Image = Nothing
        Me.ConductorSizeG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(260, 70)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 648
        Me.KryptonLabel3.Values.Text = "kA"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(154, 18)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 647
        Me.KryptonLabel17.Values.Text = "Asymmetrical S.C. Current"
        '
        'AsymmetricalSCCurrentT
        '
        Me.AsymmetricalSCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AsymmetricalSCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AsymmetricalSCCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AsymmetricalSCCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AsymmetricalSCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AsymmetricalSCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AsymmetricalSCCurrentT.DisplayFormat = "#######0.##"
        Me.AsymmetricalSCCurrentT.Enabled = False
        Me.AsymmetricalSCCurrentT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.AsymmetricalSCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsymmetricalSCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.AsymmetricalSCCurrentT.Increment = 0.001R
        Me.AsymmetricalSCCurrentT.Location = New System.Drawing.Point(180, 70)
        Me.AsymmetricalSCCurrentT.MaxValue = 999.0R
        Me.AsymmetricalSCCurrentT.MinValue = 0.0R
        Me.AsymmetricalSCCurrentT.Name = "AsymmetricalSCCurrentT"
        Me.AsymmetricalSCCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.AsymmetricalSCCurrentT.TabIndex = 646
        Me.AsymmetricalSCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AsymmetricalSCCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsymmetricalSCCurrentT.WatermarkText = "Asymmetrical S.C. Current"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel8.Location = New System.Drawing.Point(260, 10)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 645
        Me.KryptonLabel8.Values.Text = "kA"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(118, 33)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 416
        Me.KryptonLabel5.Values.Text = "Design Symmetrical " & vbCrLf & "S.C. Current"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel6.Location = New System.Drawing.Point(260, 40)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 415
        Me.KryptonLabel6.Values.Text = "mm²"
        '
        'PECAreaReqdTT
        '
        Me.PECAreaReqdTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaReqdTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECAreaReqdTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaReqdTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECAreaReqdTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaReqdTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.DisplayFormat = "#######0.##"
        Me.PECAreaReqdTT.Enabled = False
        Me.PECAreaReqdTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECAreaReqdTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.Increment = 0.001R
        Me.PECAreaReqdTT.Location = New System.Drawing.Point(180, 40)
        Me.PECAreaReqdTT.MaxValue = 99999.0R
        Me.PECAreaReqdTT.MinValue = 0.0R
        Me.PECAreaReqdTT.Name = "PECAreaReqdTT"
        Me.PECAreaReqdTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaReqdTT.TabIndex = 413
        Me.PECAreaReqdTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaReqdTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.WatermarkText = "PEC Cross Section Area Reqd"
        '
        'DesignSCCurrentTT
        '
        Me.DesignSCCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesignSCCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignSCCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DesignSCCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DesignSCCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignSCCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DesignSCCurrentTT.DisplayFormat = "#######0.##"
        Me.DesignSCCurrentTT.Enabled = False
        Me.DesignSCCurrentTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.DesignSCCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignSCCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.DesignSCCurrentTT.Increment = 0.001R
        Me.DesignSCCurrentTT.Location = New System.Drawing.Point(180, 10)
        Me.DesignSCCurrentTT.MaxValue = 999.0R
        Me.DesignSCCurrentTT.MinValue = 0.0R
        Me.DesignSCCurrentTT.Name = "DesignSCCurrentTT"
        Me.DesignSCCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.DesignSCCurrentTT.TabIndex = 412
        Me.DesignSCCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignSCCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignSCCurrentTT.WatermarkText = "Design Symmetrical S.C. Current"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(169, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 414
        Me.KryptonLabel7.Values.Text = "PEC Cross Section Area Reqd"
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
        Me.SavedTabT.Size = New System.Drawing.Size(639, 289)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(11, 9)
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(619, 271)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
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
        Me.SaveB.ToolTipImage = My.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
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
        Me.ProjectNameT.Size = New System.Drawing.Size(510, 23)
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
        Me.DesignByT.Size = New System.Drawing.Size(510, 23)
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(639, 289)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(620, 270)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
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
        Me.OpenB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'Tab1T
        '
        Me.Tab1T.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.Tab1T.Controls.Add(Me.eDPECMaterialPropFlyPanel)
        Me.Tab1T.Controls.Add(Me.eDCorrosionAllowanceFlyPanel)
        Me.Tab1T.Flags = 65534
        Me.Tab1T.LastVisibleSet = True
        Me.Tab1T.MinimumSize = New System.Drawing.Size(50, 50)
        Me.Tab1T.Name = "Tab1T"
        Me.Tab1T.Size = New System.Drawing.Size(639, 289)
        Me.Tab1T.Text = "1"
        Me.Tab1T.ToolTipTitle = "Page ToolTip"
        Me.Tab1T.UniqueName = "0452966A051846D162B45A42053266FF"
        Me.Tab1T.Visible = False
        '
        'eDPECMaterialPropFlyPanel
        '
        Me.eDPECMaterialPropFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDPECMaterialPropFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDPECMaterialPropFlyPanel.IsSplitterFixed = True
        Me.eDPECMaterialPropFlyPanel.Location = New System.Drawing.Point(230, 10)
        Me.eDPECMaterialPropFlyPanel.Name = "eDPECMaterialPropFlyPanel"
        Me.eDPECMaterialPropFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDPECMaterialPropFlyPanel.Panel1
        '
        Me.eDPECMaterialPropFlyPanel.Panel1.Controls.Add(Me.KryptonLabel4)
        Me.eDPECMaterialPropFlyPanel.Panel1.Controls.Add(Me.eDMaterialFlyOutCloseB)
        Me.eDPECMaterialPropFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPECMaterialPropFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDPECMaterialPropFlyPanel.Panel2
        '
        Me.eDPECMaterialPropFlyPanel.Panel2.Controls.Add(Me.MaterialsG)
        Me.eDPECMaterialPropFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDPECMaterialPropFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDPECMaterialPropFlyPanel.Size = New System.Drawing.Size(329, 238)
        Me.eDPECMaterialPropFlyPanel.SplitterDistance = 25
        Me.eDPECMaterialPropFlyPanel.SplitterWidth = 0
        Me.eDPECMaterialPropFlyPanel.TabIndex = 643
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel4.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 4
        Me.KryptonLabel4.Values.Image = CType(resources.GetObject("KryptonLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel4.Values.Text = "dradaRio"
        '
        'eDMaterialFlyOutCloseB
        '
        Me.eDMaterialFlyOutCloseB.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDMaterialFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDMaterialFlyOutCloseB.Location = New System.Drawing.Point(304, 0)
        Me.eDMaterialFlyOutCloseB.Name = "eDMaterialFlyOutCloseB"
        Me.eDMaterialFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDMaterialFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDMaterialFlyOutCloseB.TabIndex = 9
        Me.eDMaterialFlyOutCloseB.Values.Image = CType(resources.GetObject("eDMaterialFlyOutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDMaterialFlyOutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDMaterialFlyOutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDMaterialFlyOutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDMaterialFlyOutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDMaterialFlyOutCloseB.Values.Text = ""
        '
        'MaterialsG
        '
        Me.MaterialsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaterialsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.MaterialsG.HeaderVisibleSecondary = False
        Me.MaterialsG.Location = New System.Drawing.Point(0, 0)
        Me.MaterialsG.Name = "MaterialsG"
        '
        'MaterialsG.Panel
        '
        Me.MaterialsG.Panel.Controls.Add(Me.Label68)
        Me.MaterialsG.Panel.Controls.Add(Me.Label25)
        Me.MaterialsG.Panel.Controls.Add(Me.Label24)
        Me.MaterialsG.Panel.Controls.Add(Me.MAlphaRT)
        Me.MaterialsG.Panel.Controls.Add(Me.Label43)
        Me.MaterialsG.Panel.Controls.Add(Me.Label18)
        Me.MaterialsG.Panel.Controls.Add(Me.Label16)
        Me.MaterialsG.Panel.Controls.Add(Me.Label5)
        Me.MaterialsG.Panel.Controls.Add(Me.MMaterialConductivityT)
        Me.MaterialsG.Panel.Controls.Add(Me.TCAPT)
        Me.MaterialsG.Panel.Controls.Add(Me.Label6)
        Me.MaterialsG.Panel.Controls.Add(Me.Label13)
        Me.MaterialsG.Panel.Controls.Add(Me.MK0At0T)
        Me.MaterialsG.Panel.Controls.Add(Me.MprAt20T)
        Me.MaterialsG.Panel.Controls.Add(Me.Label7)
        Me.MaterialsG.Panel.Controls.Add(Me.Label10)
        Me.MaterialsG.Panel.Controls.Add(Me.MFusingaTempT)
        Me.MaterialsG.Size = New System.Drawing.Size(329, 213)
        Me.MaterialsG.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.MaterialsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MaterialsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MaterialsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialsG.TabIndex = 2
        Me.MaterialsG.Tag = ""
        Me.MaterialsG.ValuesPrimary.Heading = "PEC Material Properties"
        Me.MaterialsG.ValuesPrimary.Image = Nothing
        Me.MaterialsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(270, 40)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 20)
        Me.Label68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label68.TabIndex = 484
        Me.Label68.Values.Text = "1/°C"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(270, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 20)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.TabIndex = 520
        Me.Label25.Values.Text = "J/cm³ °C"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(270, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 20)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.TabIndex = 519
        Me.Label24.Values.Text = "°C"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(10, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(109, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 456
        Me.Label43.Values.Text = "αr Factor At 20 °C"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(270, 130)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 20)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label18.TabIndex = 516
        Me.Label18.Values.Text = "μΩ/cm"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(270, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 20)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label16.TabIndex = 515
        Me.Label16.Values.Text = "°C"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 497
        Me.Label5.Values.Text = "Material conductivity"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 499
        Me.Label6.Values.Text = "Ko at 0 °C" & vbCrLf
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 508
        Me.Label13.Values.Text = "TCAP Thermal Capacity"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 501
        Me.Label7.Values.Text = "Fusing temperature Tm" & vbCrLf
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 503
        Me.Label10.Values.Text = "ρr 20 °C"
        '
        'eDCorrosionAllowanceFlyPanel
        '
        Me.eDCorrosionAllowanceFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCorrosionAllowanceFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCorrosionAllowanceFlyPanel.IsSplitterFixed = True
        Me.eDCorrosionAllowanceFlyPanel.Location = New System.Drawing.Point(20, 10)
        Me.eDCorrosionAllowanceFlyPanel.Name = "eDCorrosionAllowanceFlyPanel"
        Me.eDCorrosionAllowanceFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCorrosionAllowanceFlyPanel.Panel1
        '
        Me.eDCorrosionAllowanceFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.eDCorrosionAllowanceFlyPanel.Panel1.Controls.Add(Me.eDCorrosionFlyOutCloseB)
        Me.eDCorrosionAllowanceFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDCorrosionAllowanceFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCorrosionAllowanceFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCorrosionAllowanceFlyPanel.Panel2
        '
        Me.eDCorrosionAllowanceFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup1)
        Me.eDCorrosionAllowanceFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCorrosionAllowanceFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCorrosionAllowanceFlyPanel.Size = New System.Drawing.Size(200, 200)
        Me.eDCorrosionAllowanceFlyPanel.SplitterDistance = 25
        Me.eDCorrosionAllowanceFlyPanel.SplitterWidth = 0
        Me.eDCorrosionAllowanceFlyPanel.TabIndex = 642
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(100, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(6, 2)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 448
        Me.KryptonLabel2.Values.Text = ""
        '
        'eDCorrosionFlyOutCloseB
        '
        Me.eDCorrosionFlyOutCloseB.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDCorrosionFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCorrosionFlyOutCloseB.Location = New System.Drawing.Point(175, 0)
        Me.eDCorrosionFlyOutCloseB.Name = "eDCorrosionFlyOutCloseB"
        Me.eDCorrosionFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCorrosionFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCorrosionFlyOutCloseB.TabIndex = 9
        Me.eDCorrosionFlyOutCloseB.Values.Image = CType(resources.GetObject("eDCorrosionFlyOutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCorrosionFlyOutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCorrosionFlyOutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCorrosionFlyOutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCorrosionFlyOutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCorrosionFlyOutCloseB.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup1.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line5)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line6)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line4)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line1)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Line3)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(200, 175)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 645
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Corrosion Allowance Guideline"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Transparent
        Me.Line5.ForeColor = System.Drawing.Color.Black
        Me.Line5.Location = New System.Drawing.Point(10, 10)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(2, 130)
        Me.Line5.TabIndex = 480
        Me.Line5.Text = "Line4"
        Me.Line5.VerticalLine = True
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.Location = New System.Drawing.Point(10, 50)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(170, 2)
        Me.Line2.TabIndex = 476
        Me.Line2.Text = "Line2"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.ForeColor = System.Drawing.Color.Black
        Me.Line6.Location = New System.Drawing.Point(180, 10)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(2, 130)
        Me.Line6.TabIndex = 481
        Me.Line6.Text = "Line4"
        Me.Line6.VerticalLine = True
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 20)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(88, 33)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 471
        Me.KryptonLabel9.Values.Text = "Soil Resistivity" & vbCrLf & "in Ohm-Meter"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel16.Location = New System.Drawing.Point(130, 110)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 474
        Me.KryptonLabel16.Values.Text = "30 %"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Transparent
        Me.Line4.Location = New System.Drawing.Point(10, 140)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(170, 2)
        Me.Line4.TabIndex = 479
        Me.Line4.Text = "Line4"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel15.Location = New System.Drawing.Point(40, 50)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(44, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 468
        Me.KryptonLabel15.Values.Text = "> 100"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Location = New System.Drawing.Point(10, 10)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(170, 2)
        Me.Line1.TabIndex = 478
        Me.Line1.Text = "Line1"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(110, 20)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(65, 33)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 475
        Me.KryptonLabel14.Values.Text = "Corrosion" & vbCrLf & "Allowance"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Transparent
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(100, 10)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(2, 130)
        Me.Line3.TabIndex = 477
        Me.Line3.Text = "Line4"
        Me.Line3.VerticalLine = True
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(130, 80)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 473
        Me.KryptonLabel13.Values.Text = "15 %"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(40, 80)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(49, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 469
        Me.KryptonLabel12.Values.Text = "25-100"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(130, 50)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(33, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 472
        Me.KryptonLabel11.Values.Text = "0 %"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel10.Location = New System.Drawing.Point(40, 110)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 470
        Me.KryptonLabel10.Values.Text = "< 25"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDCorrosionAllowanceFlyout
        '
        Me.eDCorrosionAllowanceFlyout.Content = Me.eDCorrosionAllowanceFlyPanel
        Me.eDCorrosionAllowanceFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDCorrosionAllowanceFlyout.DropShadow = False
        Me.eDCorrosionAllowanceFlyout.TargetControl = Me.eDCorrosionAllowanceT
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "214B478AAF9742132D9F5243FC2C2058"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "B75F7A38A03F4A0289AC9416653DBDB1"
        '
        'eDPECMaterialPropFlyout
        '
        Me.eDPECMaterialPropFlyout.Content = Me.eDPECMaterialPropFlyPanel
        Me.eDPECMaterialPropFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDPECMaterialPropFlyout.DropShadow = False
        Me.eDPECMaterialPropFlyout.TargetControl = Me.eDPECMaterialT
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "551451E7CE3542277DBBE567E0C1289E"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "615F1724CC444856F5875942FC83CF23"
        '
        'eDPECS_IEEE802000F
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(689, 291)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPECS_IEEE802000F"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Protective Earthing Conductor Sizing-IEEE80-2013"
        CType(Me.AmbientTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentDecrementFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentDiversionFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentClearingTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCorrosionAllowanceT.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCorrosionAllowanceT.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.eDPECMaterialT.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDPECMaterialT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPECMaterialT.ResumeLayout(False)
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAlphaRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMaterialConductivityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MK0At0T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MprAt20T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MFusingaTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.ResumeLayout(False)
        Me.ProtectiveEarthingConductorSelectionG.Panel.PerformLayout()
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.ResumeLayout(False)
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConductorSizeG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSizeG.Panel.ResumeLayout(False)
        Me.ConductorSizeG.Panel.PerformLayout()
        CType(Me.ConductorSizeG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConductorSizeG.ResumeLayout(False)
        CType(Me.AsymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignSCCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Tab1T, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab1T.ResumeLayout(False)
        CType(Me.eDPECMaterialPropFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPECMaterialPropFlyPanel.Panel1.ResumeLayout(False)
        Me.eDPECMaterialPropFlyPanel.Panel1.PerformLayout()
        CType(Me.eDPECMaterialPropFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPECMaterialPropFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDPECMaterialPropFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPECMaterialPropFlyPanel.ResumeLayout(False)
        CType(Me.MaterialsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaterialsG.Panel.ResumeLayout(False)
        Me.MaterialsG.Panel.PerformLayout()
        CType(Me.MaterialsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaterialsG.ResumeLayout(False)
        CType(Me.eDCorrosionAllowanceFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCorrosionAllowanceFlyPanel.Panel1.ResumeLayout(False)
        Me.eDCorrosionAllowanceFlyPanel.Panel1.PerformLayout()
        CType(Me.eDCorrosionAllowanceFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCorrosionAllowanceFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDCorrosionAllowanceFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCorrosionAllowanceFlyPanel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
