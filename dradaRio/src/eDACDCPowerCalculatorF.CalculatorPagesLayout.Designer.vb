Partial Class eDACDCPowerCalculatorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDACDCPowerCalculatorF))
        Me.eDKNACDCPowerCalculator = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.eDKPACPower = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDKNACPower = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.eDACPowerTT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ACP_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ACP_PF = New DevComponents.Editors.DoubleInput()
        Me.eDL1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACP_V = New DevComponents.Editors.DoubleInput()
        Me.eDL32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACP_PH = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ACPPh1 = New DevComponents.Editors.ComboItem()
        Me.ACPPh3 = New DevComponents.Editors.ComboItem()
        Me.eDL3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACP_I = New DevComponents.Editors.DoubleInput()
        Me.eDL4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKPACCurentT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ACI_P_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ACI_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.eDL6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACI_V = New DevComponents.Editors.DoubleInput()
        Me.ACI_PH = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ACIPh1 = New DevComponents.Editors.ComboItem()
        Me.ACIPh3 = New DevComponents.Editors.ComboItem()
        Me.ACI_P = New DevComponents.Editors.DoubleInput()
        Me.eDL10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACI_PF = New DevComponents.Editors.DoubleInput()
        Me.eDL9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKPACPFT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ACPF_P_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ACPF_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.eDL11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACPF_V = New DevComponents.Editors.DoubleInput()
        Me.eDL38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACPF_PH = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ACPFPh1 = New DevComponents.Editors.ComboItem()
        Me.ACPFPh3 = New DevComponents.Editors.ComboItem()
        Me.eDL13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACPF_P = New DevComponents.Editors.DoubleInput()
        Me.ACPF_I = New DevComponents.Editors.DoubleInput()
        Me.eDL15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKPACVoltageT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ACV_P_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ACV_PF = New DevComponents.Editors.DoubleInput()
        Me.eDL16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACV_PH = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ACVPh1 = New DevComponents.Editors.ComboItem()
        Me.ACVPh3 = New DevComponents.Editors.ComboItem()
        Me.eDL18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ACV_P = New DevComponents.Editors.DoubleInput()
        Me.ACV_I = New DevComponents.Editors.DoubleInput()
        Me.eDL20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKPDCPower = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDKNDCPower = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.eDKPDCVoltageTT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DCP_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.eDL21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCP_V = New DevComponents.Editors.DoubleInput()
        Me.eDL22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCP_I = New DevComponents.Editors.DoubleInput()
        Me.eDKPDCCurrentT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DCI_P_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.DCI_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.eDL24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCI_V = New DevComponents.Editors.DoubleInput()
        Me.eDL26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCI_P = New DevComponents.Editors.DoubleInput()
        Me.eDKPDCVoltageT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DCV_P_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.eDL28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCV_I = New DevComponents.Editors.DoubleInput()
        Me.eDL29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DCV_P = New DevComponents.Editors.DoubleInput()
        Me.eDKPNeutralCurrent = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.BPhPFAngle = New DevComponents.Editors.DoubleInput()
        Me.YPhPFAngle = New DevComponents.Editors.DoubleInput()
        Me.RPhPFAngle = New DevComponents.Editors.DoubleInput()
        Me.NPF = New DevComponents.Editors.DoubleInput()
        Me.NeutralA = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BPhPF = New DevComponents.Editors.DoubleInput()
        Me.RPhPF = New DevComponents.Editors.DoubleInput()
        Me.YPhPF = New DevComponents.Editors.DoubleInput()
        Me.BPhA = New DevComponents.Editors.DoubleInput()
        Me.RPhA = New DevComponents.Editors.DoubleInput()
        Me.YPhA = New DevComponents.Editors.DoubleInput()
        Me.PFT = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKPDCTR = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.TR_KVA_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TR_V_Unit = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TR_V = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TR_KVA = New DevComponents.Editors.DoubleInput()
        Me.TR_PH = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.TR_IMP = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDKNPowerCalculator = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.eDAnswerT = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.eDCalculateB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.eDKP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        CType(Me.eDKNACDCPowerCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNACDCPowerCalculator.SuspendLayout()
        CType(Me.eDKPACPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPACPower.SuspendLayout()
        CType(Me.eDKNACPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNACPower.SuspendLayout()
        CType(Me.eDACPowerTT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDACPowerTT.SuspendLayout()
        CType(Me.ACP_PF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACP_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACP_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPACCurentT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPACCurentT.SuspendLayout()
        CType(Me.ACI_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACI_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACI_PF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPACPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPACPFT.SuspendLayout()
        CType(Me.ACPF_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACPF_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACPF_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPACVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPACVoltageT.SuspendLayout()
        CType(Me.ACV_PF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACV_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACV_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPDCPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPDCPower.SuspendLayout()
        CType(Me.eDKNDCPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNDCPower.SuspendLayout()
        CType(Me.eDKPDCVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPDCVoltageTT.SuspendLayout()
        CType(Me.DCP_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCP_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPDCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPDCCurrentT.SuspendLayout()
        CType(Me.DCI_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCI_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPDCVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPDCVoltageT.SuspendLayout()
        CType(Me.DCV_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCV_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPNeutralCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPNeutralCurrent.SuspendLayout()
        CType(Me.BPhPFAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YPhPFAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPhPFAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeutralA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPhPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPhPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YPhPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPhA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPhA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YPhA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKPDCTR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPDCTR.SuspendLayout()
        CType(Me.TR_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR_KVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR_IMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKNPowerCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNPowerCalculator.SuspendLayout()
        CType(Me.eDKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKP.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDKNACDCPowerCalculator
        '
        Me.eDKNACDCPowerCalculator.Bar.ItemAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
        Me.eDKNACDCPowerCalculator.Bar.ItemMinimumSize = New System.Drawing.Size(80, 20)
        Me.eDKNACDCPowerCalculator.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKNACDCPowerCalculator.Bar.TabBorderStyle = ComponentFactory.Krypton.Toolkit.TabBorderStyle.SquareOutsizeMedium
        Me.eDKNACDCPowerCalculator.Bar.TabStyle = ComponentFactory.Krypton.Toolkit.TabStyle.LowProfile
        Me.eDKNACDCPowerCalculator.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNACDCPowerCalculator.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKNACDCPowerCalculator.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNACDCPowerCalculator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNACDCPowerCalculator.Location = New System.Drawing.Point(0, 0)
        Me.eDKNACDCPowerCalculator.Name = "eDKNACDCPowerCalculator"
        Me.eDKNACDCPowerCalculator.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.eDKNACDCPowerCalculator.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPACPower, Me.eDKPDCPower, Me.eDKPNeutralCurrent, Me.eDKPDCTR})
        Me.eDKNACDCPowerCalculator.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.eDKNACDCPowerCalculator.SelectedIndex = 0
        Me.eDKNACDCPowerCalculator.Size = New System.Drawing.Size(332, 160)
        Me.eDKNACDCPowerCalculator.TabIndex = 338
        Me.eDKNACDCPowerCalculator.Text = "eDPowerCalculator"
        '
        'eDKPACPower
        '
        Me.eDKPACPower.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPACPower.Controls.Add(Me.eDKNACPower)
        Me.eDKPACPower.Flags = 65534
        Me.eDKPACPower.LastVisibleSet = True
        Me.eDKPACPower.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPACPower.Name = "eDKPACPower"
        Me.eDKPACPower.Size = New System.Drawing.Size(330, 133)
        Me.eDKPACPower.Text = "AC Power"
        Me.eDKPACPower.TextDescription = ""
        Me.eDKPACPower.TextTitle = ""
        Me.eDKPACPower.ToolTipTitle = "Page ToolTip"
        Me.eDKPACPower.UniqueName = "4F504BC4A7C94894BAAEB7ABC897F482"
        '
        'eDKNACPower
        '
        Me.eDKNACPower.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDKNACPower.Bar.ItemAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
        Me.eDKNACPower.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKNACPower.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDKNACPower.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNACPower.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKNACPower.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNACPower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNACPower.Location = New System.Drawing.Point(0, 0)
        Me.eDKNACPower.Name = "eDKNACPower"
        Me.eDKNACPower.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarRibbonTabGroup
        Me.eDKNACPower.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDACPowerTT, Me.eDKPACCurentT, Me.eDKPACPFT, Me.eDKPACVoltageT})
        Me.eDKNACPower.SelectedIndex = 0
        Me.eDKNACPower.Size = New System.Drawing.Size(330, 133)
        Me.eDKNACPower.TabIndex = 0
        Me.eDKNACPower.Text = "eDACPower"
        '
        'eDACPowerTT
        '
        Me.eDACPowerTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDACPowerTT.Controls.Add(Me.ACP_V_Unit)
        Me.eDACPowerTT.Controls.Add(Me.ACP_PF)
        Me.eDACPowerTT.Controls.Add(Me.eDL1)
        Me.eDACPowerTT.Controls.Add(Me.eDL2)
        Me.eDACPowerTT.Controls.Add(Me.ACP_V)
        Me.eDACPowerTT.Controls.Add(Me.eDL32)
        Me.eDACPowerTT.Controls.Add(Me.ACP_PH)
        Me.eDACPowerTT.Controls.Add(Me.eDL3)
        Me.eDACPowerTT.Controls.Add(Me.ACP_I)
        Me.eDACPowerTT.Controls.Add(Me.eDL4)
        Me.eDACPowerTT.Flags = 65534
        Me.eDACPowerTT.LastVisibleSet = True
        Me.eDACPowerTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDACPowerTT.Name = "eDACPowerTT"
        Me.eDACPowerTT.Size = New System.Drawing.Size(253, 131)
        Me.eDACPowerTT.Text = "AC Power"
        Me.eDACPowerTT.TextDescription = ""
        Me.eDACPowerTT.TextTitle = ""
        Me.eDACPowerTT.ToolTipTitle = "dradaRio"
        Me.eDACPowerTT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'ACP_V_Unit
        '
        Me.ACP_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACP_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACP_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACP_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACP_V_Unit.DisplayMember = "Text"
        Me.ACP_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACP_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACP_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACP_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACP_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACP_V_Unit, True)
        Me.ACP_V_Unit.ItemHeight = 17
        Me.ACP_V_Unit.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8})
        Me.ACP_V_Unit.Location = New System.Drawing.Point(180, 40)
        Me.ACP_V_Unit.Name = "ACP_V_Unit"
        Me.ACP_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACP_V_Unit.Sorted = True
        Me.ACP_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACP_V_Unit.TabIndex = 489
        Me.ACP_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACP_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_V_Unit.WatermarkText = "Voltage"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "kV"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Volt"
        '
        'ACP_PF
        '
        Me.ACP_PF.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACP_PF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACP_PF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACP_PF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACP_PF.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACP_PF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_PF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACP_PF, True)
        Me.ACP_PF.Increment = 1.0R
        Me.ACP_PF.Location = New System.Drawing.Point(90, 100)
        Me.ACP_PF.Name = "ACP_PF"
        Me.ACP_PF.Size = New System.Drawing.Size(80, 22)
        Me.ACP_PF.TabIndex = 468
        Me.ACP_PF.Value = 0.8R
        '
        'eDL1
        '
        Me.eDL1.BackColor = System.Drawing.Color.White
        Me.eDL1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL1.ForeColor = System.Drawing.Color.Maroon
        Me.eDL1.Location = New System.Drawing.Point(10, 10)
        Me.eDL1.Name = "eDL1"
        Me.eDL1.Size = New System.Drawing.Size(43, 18)
        Me.eDL1.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL1.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL1.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL1.TabIndex = 461
        Me.eDL1.Values.Text = "Phase"
        '
        'eDL2
        '
        Me.eDL2.BackColor = System.Drawing.Color.White
        Me.eDL2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL2.ForeColor = System.Drawing.Color.Maroon
        Me.eDL2.Location = New System.Drawing.Point(10, 40)
        Me.eDL2.Name = "eDL2"
        Me.eDL2.Size = New System.Drawing.Size(51, 18)
        Me.eDL2.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL2.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL2.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL2.TabIndex = 462
        Me.eDL2.Values.Text = "Voltage"
        '
        'ACP_V
        '
        Me.ACP_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACP_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACP_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACP_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACP_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACP_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACP_V, True)
        Me.ACP_V.Increment = 1.0R
        Me.ACP_V.Location = New System.Drawing.Point(90, 40)
        Me.ACP_V.Name = "ACP_V"
        Me.ACP_V.Size = New System.Drawing.Size(80, 22)
        Me.ACP_V.TabIndex = 463
        Me.ACP_V.Value = 415.0R
        '
        'eDL32
        '
        Me.eDL32.BackColor = System.Drawing.Color.White
        Me.eDL32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL32.ForeColor = System.Drawing.Color.Black
        Me.eDL32.Location = New System.Drawing.Point(180, 70)
        Me.eDL32.Name = "eDL32"
        Me.eDL32.Size = New System.Drawing.Size(41, 18)
        Me.eDL32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDL32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDL32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL32.TabIndex = 472
        Me.eDL32.Values.Text = "Amps"
        '
        'ACP_PH
        '
        Me.ACP_PH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACP_PH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACP_PH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACP_PH.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACP_PH.DisplayMember = "Text"
        Me.ACP_PH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACP_PH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACP_PH.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACP_PH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_PH.ForeColor = System.Drawing.Color.Blue
        Me.ACP_PH.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACP_PH, True)
        Me.ACP_PH.ItemHeight = 17
        Me.ACP_PH.Items.AddRange(New Object() {Me.ACPPh1, Me.ACPPh3})
        Me.ACP_PH.Location = New System.Drawing.Point(90, 10)
        Me.ACP_PH.Name = "ACP_PH"
        Me.ACP_PH.Size = New System.Drawing.Size(80, 23)
        Me.ACP_PH.Sorted = True
        Me.ACP_PH.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACP_PH.TabIndex = 464
        Me.ACP_PH.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACP_PH.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_PH.WatermarkText = "Phase"
        '
        'ACPPh1
        '
        Me.ACPPh1.Text = "1"
        '
        'ACPPh3
        '
        Me.ACPPh3.Text = "3"
        '
        'eDL3
        '
        Me.eDL3.BackColor = System.Drawing.Color.White
        Me.eDL3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL3.ForeColor = System.Drawing.Color.Maroon
        Me.eDL3.Location = New System.Drawing.Point(10, 70)
        Me.eDL3.Name = "eDL3"
        Me.eDL3.Size = New System.Drawing.Size(51, 18)
        Me.eDL3.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL3.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL3.TabIndex = 465
        Me.eDL3.Values.Text = "Current"
        '
        'ACP_I
        '
        Me.ACP_I.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACP_I.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACP_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACP_I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACP_I.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACP_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACP_I.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACP_I, True)
        Me.ACP_I.Increment = 1.0R
        Me.ACP_I.Location = New System.Drawing.Point(90, 70)
        Me.ACP_I.Name = "ACP_I"
        Me.ACP_I.Size = New System.Drawing.Size(80, 22)
        Me.ACP_I.TabIndex = 466
        Me.ACP_I.Value = 10.0R
        '
        'eDL4
        '
        Me.eDL4.BackColor = System.Drawing.Color.White
        Me.eDL4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL4.ForeColor = System.Drawing.Color.Maroon
        Me.eDL4.Location = New System.Drawing.Point(10, 100)
        Me.eDL4.Name = "eDL4"
        Me.eDL4.Size = New System.Drawing.Size(82, 18)
        Me.eDL4.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL4.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL4.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL4.TabIndex = 467
        Me.eDL4.Values.Text = "Power Factor"
        '
        'eDKPACCurentT
        '
        Me.eDKPACCurentT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_P_Unit)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_V_Unit)
        Me.eDKPACCurentT.Controls.Add(Me.eDL6)
        Me.eDKPACCurentT.Controls.Add(Me.eDL7)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_V)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_PH)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_P)
        Me.eDKPACCurentT.Controls.Add(Me.eDL10)
        Me.eDKPACCurentT.Controls.Add(Me.ACI_PF)
        Me.eDKPACCurentT.Controls.Add(Me.eDL9)
        Me.eDKPACCurentT.Flags = 65534
        Me.eDKPACCurentT.LastVisibleSet = True
        Me.eDKPACCurentT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPACCurentT.Name = "eDKPACCurentT"
        Me.eDKPACCurentT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPACCurentT.Text = "AC Current"
        Me.eDKPACCurentT.TextDescription = ""
        Me.eDKPACCurentT.TextTitle = ""
        Me.eDKPACCurentT.ToolTipTitle = "Page ToolTip"
        Me.eDKPACCurentT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'ACI_P_Unit
        '
        Me.ACI_P_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACI_P_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_P_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_P_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_P_Unit.DisplayMember = "Text"
        Me.ACI_P_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACI_P_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACI_P_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACI_P_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACI_P_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_P_Unit, True)
        Me.ACI_P_Unit.ItemHeight = 17
        Me.ACI_P_Unit.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem3})
        Me.ACI_P_Unit.Location = New System.Drawing.Point(180, 100)
        Me.ACI_P_Unit.Name = "ACI_P_Unit"
        Me.ACI_P_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACI_P_Unit.Sorted = True
        Me.ACI_P_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACI_P_Unit.TabIndex = 6
        Me.ACI_P_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACI_P_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_P_Unit.WatermarkText = "Power"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "kW"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Watt"
        '
        'ACI_V_Unit
        '
        Me.ACI_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACI_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_V_Unit.DisplayMember = "Text"
        Me.ACI_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACI_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACI_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACI_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACI_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_V_Unit, True)
        Me.ACI_V_Unit.ItemHeight = 17
        Me.ACI_V_Unit.Items.AddRange(New Object() {Me.ComboItem2, Me.ComboItem1})
        Me.ACI_V_Unit.Location = New System.Drawing.Point(180, 40)
        Me.ACI_V_Unit.Name = "ACI_V_Unit"
        Me.ACI_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACI_V_Unit.Sorted = True
        Me.ACI_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACI_V_Unit.TabIndex = 5
        Me.ACI_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACI_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_V_Unit.WatermarkText = "Voltage"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "kV"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Volt"
        '
        'eDL6
        '
        Me.eDL6.BackColor = System.Drawing.Color.White
        Me.eDL6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL6.ForeColor = System.Drawing.Color.Maroon
        Me.eDL6.Location = New System.Drawing.Point(10, 10)
        Me.eDL6.Name = "eDL6"
        Me.eDL6.Size = New System.Drawing.Size(43, 18)
        Me.eDL6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL6.TabIndex = 474
        Me.eDL6.Values.Text = "Phase"
        '
        'eDL7
        '
        Me.eDL7.BackColor = System.Drawing.Color.White
        Me.eDL7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL7.ForeColor = System.Drawing.Color.Maroon
        Me.eDL7.Location = New System.Drawing.Point(10, 40)
        Me.eDL7.Name = "eDL7"
        Me.eDL7.Size = New System.Drawing.Size(51, 18)
        Me.eDL7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL7.TabIndex = 475
        Me.eDL7.Values.Text = "Voltage"
        '
        'ACI_V
        '
        Me.ACI_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACI_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACI_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_V, True)
        Me.ACI_V.Increment = 1.0R
        Me.ACI_V.Location = New System.Drawing.Point(90, 40)
        Me.ACI_V.Name = "ACI_V"
        Me.ACI_V.Size = New System.Drawing.Size(80, 22)
        Me.ACI_V.TabIndex = 2
        Me.ACI_V.Value = 415.0R
        '
        'ACI_PH
        '
        Me.ACI_PH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACI_PH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_PH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_PH.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_PH.DisplayMember = "Text"
        Me.ACI_PH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACI_PH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACI_PH.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACI_PH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_PH.ForeColor = System.Drawing.Color.Blue
        Me.ACI_PH.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_PH, True)
        Me.ACI_PH.ItemHeight = 17
        Me.ACI_PH.Items.AddRange(New Object() {Me.ACIPh1, Me.ACIPh3})
        Me.ACI_PH.Location = New System.Drawing.Point(90, 10)
        Me.ACI_PH.Name = "ACI_PH"
        Me.ACI_PH.Size = New System.Drawing.Size(80, 23)
        Me.ACI_PH.Sorted = True
        Me.ACI_PH.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACI_PH.TabIndex = 1
        Me.ACI_PH.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACI_PH.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_PH.WatermarkText = "Phase"
        '
        'ACIPh1
        '
        Me.ACIPh1.Text = "1"
        '
        'ACIPh3
        '
        Me.ACIPh3.Text = "3"
        '
        'ACI_P
        '
        Me.ACI_P.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACI_P.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACI_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_P.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_P.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_P.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_P, True)
        Me.ACI_P.Increment = 1.0R
        Me.ACI_P.Location = New System.Drawing.Point(90, 100)
        Me.ACI_P.Name = "ACI_P"
        Me.ACI_P.Size = New System.Drawing.Size(80, 22)
        Me.ACI_P.TabIndex = 4
        Me.ACI_P.Value = 100.0R
        '
        'eDL10
        '
        Me.eDL10.BackColor = System.Drawing.Color.White
        Me.eDL10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL10.ForeColor = System.Drawing.Color.Maroon
        Me.eDL10.Location = New System.Drawing.Point(10, 100)
        Me.eDL10.Name = "eDL10"
        Me.eDL10.Size = New System.Drawing.Size(44, 18)
        Me.eDL10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL10.TabIndex = 482
        Me.eDL10.Values.Text = "Power"
        '
        'ACI_PF
        '
        Me.ACI_PF.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACI_PF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACI_PF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACI_PF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACI_PF.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACI_PF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACI_PF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACI_PF, True)
        Me.ACI_PF.Increment = 1.0R
        Me.ACI_PF.Location = New System.Drawing.Point(90, 70)
        Me.ACI_PF.Name = "ACI_PF"
        Me.ACI_PF.Size = New System.Drawing.Size(80, 22)
        Me.ACI_PF.TabIndex = 3
        Me.ACI_PF.Value = 0.8R
        '
        'eDL9
        '
        Me.eDL9.BackColor = System.Drawing.Color.White
        Me.eDL9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL9.ForeColor = System.Drawing.Color.Maroon
        Me.eDL9.Location = New System.Drawing.Point(10, 70)
        Me.eDL9.Name = "eDL9"
        Me.eDL9.Size = New System.Drawing.Size(82, 18)
        Me.eDL9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL9.TabIndex = 480
        Me.eDL9.Values.Text = "Power Factor"
        '
        'eDKPACPFT
        '
        Me.eDKPACPFT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_P_Unit)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_V_Unit)
        Me.eDKPACPFT.Controls.Add(Me.eDL11)
        Me.eDKPACPFT.Controls.Add(Me.eDL12)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_V)
        Me.eDKPACPFT.Controls.Add(Me.eDL38)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_PH)
        Me.eDKPACPFT.Controls.Add(Me.eDL13)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_P)
        Me.eDKPACPFT.Controls.Add(Me.ACPF_I)
        Me.eDKPACPFT.Controls.Add(Me.eDL15)
        Me.eDKPACPFT.Flags = 65534
        Me.eDKPACPFT.LastVisibleSet = True
        Me.eDKPACPFT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPACPFT.Name = "eDKPACPFT"
        Me.eDKPACPFT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPACPFT.Text = "AC PF"
        Me.eDKPACPFT.TextDescription = ""
        Me.eDKPACPFT.TextTitle = ""
        Me.eDKPACPFT.ToolTipTitle = "Page ToolTip"
        Me.eDKPACPFT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ACPF_P_Unit
        '
        Me.ACPF_P_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACPF_P_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_P_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_P_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_P_Unit.DisplayMember = "Text"
        Me.ACPF_P_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACPF_P_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACPF_P_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACPF_P_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACPF_P_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_P_Unit, True)
        Me.ACPF_P_Unit.ItemHeight = 17
        Me.ACPF_P_Unit.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6})
        Me.ACPF_P_Unit.Location = New System.Drawing.Point(180, 100)
        Me.ACPF_P_Unit.Name = "ACPF_P_Unit"
        Me.ACPF_P_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACPF_P_Unit.Sorted = True
        Me.ACPF_P_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACPF_P_Unit.TabIndex = 500
        Me.ACPF_P_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACPF_P_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_P_Unit.WatermarkText = "Power"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "kW"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Watt"
        '
        'ACPF_V_Unit
        '
        Me.ACPF_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACPF_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_V_Unit.DisplayMember = "Text"
        Me.ACPF_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACPF_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACPF_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACPF_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACPF_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_V_Unit, True)
        Me.ACPF_V_Unit.ItemHeight = 17
        Me.ACPF_V_Unit.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10})
        Me.ACPF_V_Unit.Location = New System.Drawing.Point(180, 40)
        Me.ACPF_V_Unit.Name = "ACPF_V_Unit"
        Me.ACPF_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACPF_V_Unit.Sorted = True
        Me.ACPF_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACPF_V_Unit.TabIndex = 499
        Me.ACPF_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACPF_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_V_Unit.WatermarkText = "Voltage"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "kV"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Volt"
        '
        'eDL11
        '
        Me.eDL11.BackColor = System.Drawing.Color.White
        Me.eDL11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL11.ForeColor = System.Drawing.Color.Maroon
        Me.eDL11.Location = New System.Drawing.Point(10, 10)
        Me.eDL11.Name = "eDL11"
        Me.eDL11.Size = New System.Drawing.Size(43, 18)
        Me.eDL11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL11.TabIndex = 487
        Me.eDL11.Values.Text = "Phase"
        '
        'eDL12
        '
        Me.eDL12.BackColor = System.Drawing.Color.White
        Me.eDL12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL12.ForeColor = System.Drawing.Color.Maroon
        Me.eDL12.Location = New System.Drawing.Point(10, 40)
        Me.eDL12.Name = "eDL12"
        Me.eDL12.Size = New System.Drawing.Size(51, 18)
        Me.eDL12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL12.TabIndex = 488
        Me.eDL12.Values.Text = "Voltage"
        '
        'ACPF_V
        '
        Me.ACPF_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACPF_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACPF_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_V, True)
        Me.ACPF_V.Increment = 1.0R
        Me.ACPF_V.Location = New System.Drawing.Point(90, 40)
        Me.ACPF_V.Name = "ACPF_V"
        Me.ACPF_V.Size = New System.Drawing.Size(80, 22)
        Me.ACPF_V.TabIndex = 489
        Me.ACPF_V.Value = 415.0R
        '
        'eDL38
        '
        Me.eDL38.BackColor = System.Drawing.Color.White
        Me.eDL38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL38.ForeColor = System.Drawing.Color.Black
        Me.eDL38.Location = New System.Drawing.Point(180, 70)
        Me.eDL38.Name = "eDL38"
        Me.eDL38.Size = New System.Drawing.Size(41, 18)
        Me.eDL38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDL38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDL38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL38.TabIndex = 498
        Me.eDL38.Values.Text = "Amps"
        '
        'ACPF_PH
        '
        Me.ACPF_PH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACPF_PH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_PH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_PH.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_PH.DisplayMember = "Text"
        Me.ACPF_PH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACPF_PH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACPF_PH.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACPF_PH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_PH.ForeColor = System.Drawing.Color.Blue
        Me.ACPF_PH.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_PH, True)
        Me.ACPF_PH.ItemHeight = 17
        Me.ACPF_PH.Items.AddRange(New Object() {Me.ACPFPh1, Me.ACPFPh3})
        Me.ACPF_PH.Location = New System.Drawing.Point(90, 10)
        Me.ACPF_PH.Name = "ACPF_PH"
        Me.ACPF_PH.Size = New System.Drawing.Size(80, 23)
        Me.ACPF_PH.Sorted = True
        Me.ACPF_PH.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACPF_PH.TabIndex = 490
        Me.ACPF_PH.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACPF_PH.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_PH.WatermarkText = "Phase"
        '
        'ACPFPh1
        '
        Me.ACPFPh1.Text = "1"
        '
        'ACPFPh3
        '
        Me.ACPFPh3.Text = "3"
        '
        'eDL13
        '
        Me.eDL13.BackColor = System.Drawing.Color.White
        Me.eDL13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL13.ForeColor = System.Drawing.Color.Maroon
        Me.eDL13.Location = New System.Drawing.Point(10, 70)
        Me.eDL13.Name = "eDL13"
        Me.eDL13.Size = New System.Drawing.Size(51, 18)
        Me.eDL13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL13.TabIndex = 491
        Me.eDL13.Values.Text = "Current"
        '
        'ACPF_P
        '
        Me.ACPF_P.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACPF_P.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACPF_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_P.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_P.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_P.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_P, True)
        Me.ACPF_P.Increment = 1.0R
        Me.ACPF_P.Location = New System.Drawing.Point(90, 100)
        Me.ACPF_P.Name = "ACPF_P"
        Me.ACPF_P.Size = New System.Drawing.Size(80, 22)
        Me.ACPF_P.TabIndex = 496
        Me.ACPF_P.Value = 100.0R
        '
        'ACPF_I
        '
        Me.ACPF_I.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACPF_I.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACPF_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACPF_I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACPF_I.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACPF_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACPF_I.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACPF_I, True)
        Me.ACPF_I.Increment = 1.0R
        Me.ACPF_I.Location = New System.Drawing.Point(90, 70)
        Me.ACPF_I.Name = "ACPF_I"
        Me.ACPF_I.Size = New System.Drawing.Size(80, 22)
        Me.ACPF_I.TabIndex = 492
        Me.ACPF_I.Value = 10.0R
        '
        'eDL15
        '
        Me.eDL15.BackColor = System.Drawing.Color.White
        Me.eDL15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL15.ForeColor = System.Drawing.Color.Maroon
        Me.eDL15.Location = New System.Drawing.Point(10, 100)
        Me.eDL15.Name = "eDL15"
        Me.eDL15.Size = New System.Drawing.Size(44, 18)
        Me.eDL15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL15.TabIndex = 495
        Me.eDL15.Values.Text = "Power"
        '
        'eDKPACVoltageT
        '
        Me.eDKPACVoltageT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPACVoltageT.Controls.Add(Me.ACV_P_Unit)
        Me.eDKPACVoltageT.Controls.Add(Me.ACV_PF)
        Me.eDKPACVoltageT.Controls.Add(Me.eDL16)
        Me.eDKPACVoltageT.Controls.Add(Me.eDL41)
        Me.eDKPACVoltageT.Controls.Add(Me.ACV_PH)
        Me.eDKPACVoltageT.Controls.Add(Me.eDL18)
        Me.eDKPACVoltageT.Controls.Add(Me.ACV_P)
        Me.eDKPACVoltageT.Controls.Add(Me.ACV_I)
        Me.eDKPACVoltageT.Controls.Add(Me.eDL20)
        Me.eDKPACVoltageT.Controls.Add(Me.eDL19)
        Me.eDKPACVoltageT.Flags = 65534
        Me.eDKPACVoltageT.LastVisibleSet = True
        Me.eDKPACVoltageT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPACVoltageT.Name = "eDKPACVoltageT"
        Me.eDKPACVoltageT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPACVoltageT.Text = "AC Voltage"
        Me.eDKPACVoltageT.TextDescription = ""
        Me.eDKPACVoltageT.TextTitle = ""
        Me.eDKPACVoltageT.ToolTipTitle = "Page ToolTip"
        Me.eDKPACVoltageT.UniqueName = "9F11D265159D4329D78A44921E801374"
        '
        'ACV_P_Unit
        '
        Me.ACV_P_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACV_P_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACV_P_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACV_P_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACV_P_Unit.DisplayMember = "Text"
        Me.ACV_P_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACV_P_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACV_P_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACV_P_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.ACV_P_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACV_P_Unit, True)
        Me.ACV_P_Unit.ItemHeight = 17
        Me.ACV_P_Unit.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem12})
        Me.ACV_P_Unit.Location = New System.Drawing.Point(180, 100)
        Me.ACV_P_Unit.Name = "ACV_P_Unit"
        Me.ACV_P_Unit.Size = New System.Drawing.Size(60, 23)
        Me.ACV_P_Unit.Sorted = True
        Me.ACV_P_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACV_P_Unit.TabIndex = 490
        Me.ACV_P_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACV_P_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_P_Unit.WatermarkText = "Power"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "kW"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Watt"
        '
        'ACV_PF
        '
        Me.ACV_PF.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACV_PF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACV_PF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACV_PF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACV_PF.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACV_PF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_PF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACV_PF, True)
        Me.ACV_PF.Increment = 1.0R
        Me.ACV_PF.Location = New System.Drawing.Point(90, 70)
        Me.ACV_PF.Name = "ACV_PF"
        Me.ACV_PF.Size = New System.Drawing.Size(80, 22)
        Me.ACV_PF.TabIndex = 455
        Me.ACV_PF.Value = 0.8R
        '
        'eDL16
        '
        Me.eDL16.BackColor = System.Drawing.Color.White
        Me.eDL16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL16.ForeColor = System.Drawing.Color.Maroon
        Me.eDL16.Location = New System.Drawing.Point(10, 10)
        Me.eDL16.Name = "eDL16"
        Me.eDL16.Size = New System.Drawing.Size(43, 18)
        Me.eDL16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL16.TabIndex = 221
        Me.eDL16.Values.Text = "Phase"
        '
        'eDL41
        '
        Me.eDL41.BackColor = System.Drawing.Color.White
        Me.eDL41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL41.ForeColor = System.Drawing.Color.Black
        Me.eDL41.Location = New System.Drawing.Point(180, 40)
        Me.eDL41.Name = "eDL41"
        Me.eDL41.Size = New System.Drawing.Size(41, 18)
        Me.eDL41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDL41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDL41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL41.TabIndex = 459
        Me.eDL41.Values.Text = "Amps"
        '
        'ACV_PH
        '
        Me.ACV_PH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ACV_PH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACV_PH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACV_PH.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACV_PH.DisplayMember = "Text"
        Me.ACV_PH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ACV_PH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ACV_PH.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ACV_PH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_PH.ForeColor = System.Drawing.Color.Blue
        Me.ACV_PH.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACV_PH, True)
        Me.ACV_PH.ItemHeight = 17
        Me.ACV_PH.Items.AddRange(New Object() {Me.ACVPh1, Me.ACVPh3})
        Me.ACV_PH.Location = New System.Drawing.Point(90, 10)
        Me.ACV_PH.Name = "ACV_PH"
        Me.ACV_PH.Size = New System.Drawing.Size(80, 23)
        Me.ACV_PH.Sorted = True
        Me.ACV_PH.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ACV_PH.TabIndex = 451
        Me.ACV_PH.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ACV_PH.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_PH.WatermarkText = "Phase"
        '
        'ACVPh1
        '
        Me.ACVPh1.Text = "1"
        '
        'ACVPh3
        '
        Me.ACVPh3.Text = "3"
        '
        'eDL18
        '
        Me.eDL18.BackColor = System.Drawing.Color.White
        Me.eDL18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL18.ForeColor = System.Drawing.Color.Maroon
        Me.eDL18.Location = New System.Drawing.Point(10, 40)
        Me.eDL18.Name = "eDL18"
        Me.eDL18.Size = New System.Drawing.Size(51, 18)
        Me.eDL18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL18.TabIndex = 452
        Me.eDL18.Values.Text = "Current"
        '
        'ACV_P
        '
        Me.ACV_P.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACV_P.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACV_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACV_P.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACV_P.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACV_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_P.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACV_P, True)
        Me.ACV_P.Increment = 1.0R
        Me.ACV_P.Location = New System.Drawing.Point(90, 100)
        Me.ACV_P.Name = "ACV_P"
        Me.ACV_P.Size = New System.Drawing.Size(80, 22)
        Me.ACV_P.TabIndex = 457
        Me.ACV_P.Value = 100.0R
        '
        'ACV_I
        '
        Me.ACV_I.BackgroundStyle.Class = "TextBoxBorder"
        Me.ACV_I.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACV_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ACV_I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACV_I.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACV_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACV_I.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ACV_I, True)
        Me.ACV_I.Increment = 1.0R
        Me.ACV_I.Location = New System.Drawing.Point(90, 40)
        Me.ACV_I.Name = "ACV_I"
        Me.ACV_I.Size = New System.Drawing.Size(80, 22)
        Me.ACV_I.TabIndex = 453
        Me.ACV_I.Value = 10.0R
        '
        'eDL20
        '
        Me.eDL20.BackColor = System.Drawing.Color.White
        Me.eDL20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL20.ForeColor = System.Drawing.Color.Maroon
        Me.eDL20.Location = New System.Drawing.Point(10, 100)
        Me.eDL20.Name = "eDL20"
        Me.eDL20.Size = New System.Drawing.Size(44, 18)
        Me.eDL20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL20.TabIndex = 456
        Me.eDL20.Values.Text = "Power"
        '
        'eDL19
        '
        Me.eDL19.BackColor = System.Drawing.Color.White
        Me.eDL19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL19.ForeColor = System.Drawing.Color.Maroon
        Me.eDL19.Location = New System.Drawing.Point(10, 70)
        Me.eDL19.Name = "eDL19"
        Me.eDL19.Size = New System.Drawing.Size(82, 18)
        Me.eDL19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL19.TabIndex = 454
        Me.eDL19.Values.Text = "Power Factor"
        '
        'eDKPDCPower
        '
        Me.eDKPDCPower.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPDCPower.Controls.Add(Me.eDKNDCPower)
        Me.eDKPDCPower.Flags = 65534
        Me.eDKPDCPower.LastVisibleSet = True
        Me.eDKPDCPower.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPDCPower.Name = "eDKPDCPower"
        Me.eDKPDCPower.Size = New System.Drawing.Size(330, 133)
        Me.eDKPDCPower.Text = "DC Power"
        Me.eDKPDCPower.TextDescription = ""
        Me.eDKPDCPower.TextTitle = ""
        Me.eDKPDCPower.ToolTipTitle = "Page ToolTip"
        Me.eDKPDCPower.UniqueName = "B8B24C7C65FF4B82AC961A3C6C64C6FB"
        '
        'eDKNDCPower
        '
        Me.eDKNDCPower.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDKNDCPower.Bar.ItemAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
        Me.eDKNDCPower.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKNDCPower.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDKNDCPower.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNDCPower.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKNDCPower.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNDCPower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNDCPower.Location = New System.Drawing.Point(0, 0)
        Me.eDKNDCPower.Name = "eDKNDCPower"
        Me.eDKNDCPower.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarRibbonTabGroup
        Me.eDKNDCPower.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPDCVoltageTT, Me.eDKPDCCurrentT, Me.eDKPDCVoltageT})
        Me.eDKNDCPower.SelectedIndex = 0
        Me.eDKNDCPower.Size = New System.Drawing.Size(330, 133)
        Me.eDKNDCPower.TabIndex = 1
        Me.eDKNDCPower.Text = "KryptonNavigator3"
        '
        'eDKPDCVoltageTT
        '
        Me.eDKPDCVoltageTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPDCVoltageTT.Controls.Add(Me.DCP_V_Unit)
        Me.eDKPDCVoltageTT.Controls.Add(Me.eDL21)
        Me.eDKPDCVoltageTT.Controls.Add(Me.DCP_V)
        Me.eDKPDCVoltageTT.Controls.Add(Me.eDL22)
        Me.eDKPDCVoltageTT.Controls.Add(Me.eDL44)
        Me.eDKPDCVoltageTT.Controls.Add(Me.DCP_I)
        Me.eDKPDCVoltageTT.Flags = 65534
        Me.eDKPDCVoltageTT.LastVisibleSet = True
        Me.eDKPDCVoltageTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPDCVoltageTT.Name = "eDKPDCVoltageTT"
        Me.eDKPDCVoltageTT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPDCVoltageTT.Text = "DC Power"
        Me.eDKPDCVoltageTT.TextDescription = ""
        Me.eDKPDCVoltageTT.TextTitle = ""
        Me.eDKPDCVoltageTT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.KeyTip
        Me.eDKPDCVoltageTT.ToolTipTitle = "dradaRio"
        Me.eDKPDCVoltageTT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'DCP_V_Unit
        '
        Me.DCP_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DCP_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCP_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCP_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCP_V_Unit.DisplayMember = "Text"
        Me.DCP_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DCP_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DCP_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DCP_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCP_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.DCP_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCP_V_Unit, True)
        Me.DCP_V_Unit.ItemHeight = 17
        Me.DCP_V_Unit.Items.AddRange(New Object() {Me.ComboItem21, Me.ComboItem22})
        Me.DCP_V_Unit.Location = New System.Drawing.Point(180, 10)
        Me.DCP_V_Unit.Name = "DCP_V_Unit"
        Me.DCP_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.DCP_V_Unit.Sorted = True
        Me.DCP_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.DCP_V_Unit.TabIndex = 495
        Me.DCP_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DCP_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCP_V_Unit.WatermarkText = "Phase"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "kV"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "Volt"
        '
        'eDL21
        '
        Me.eDL21.BackColor = System.Drawing.Color.White
        Me.eDL21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL21.ForeColor = System.Drawing.Color.Maroon
        Me.eDL21.Location = New System.Drawing.Point(10, 10)
        Me.eDL21.Name = "eDL21"
        Me.eDL21.Size = New System.Drawing.Size(51, 18)
        Me.eDL21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL21.TabIndex = 490
        Me.eDL21.Values.Text = "Voltage"
        '
        'DCP_V
        '
        Me.DCP_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCP_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCP_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCP_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCP_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCP_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCP_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCP_V, True)
        Me.DCP_V.Increment = 1.0R
        Me.DCP_V.Location = New System.Drawing.Point(90, 10)
        Me.DCP_V.MaxValue = 100000.0R
        Me.DCP_V.MinValue = 0.0R
        Me.DCP_V.Name = "DCP_V"
        Me.DCP_V.Size = New System.Drawing.Size(80, 22)
        Me.DCP_V.TabIndex = 491
        Me.DCP_V.Value = 100.0R
        '
        'eDL22
        '
        Me.eDL22.BackColor = System.Drawing.Color.White
        Me.eDL22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL22.ForeColor = System.Drawing.Color.Maroon
        Me.eDL22.Location = New System.Drawing.Point(10, 40)
        Me.eDL22.Name = "eDL22"
        Me.eDL22.Size = New System.Drawing.Size(51, 18)
        Me.eDL22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL22.TabIndex = 492
        Me.eDL22.Values.Text = "Current"
        '
        'eDL44
        '
        Me.eDL44.BackColor = System.Drawing.Color.White
        Me.eDL44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL44.ForeColor = System.Drawing.Color.Black
        Me.eDL44.Location = New System.Drawing.Point(180, 40)
        Me.eDL44.Name = "eDL44"
        Me.eDL44.Size = New System.Drawing.Size(41, 18)
        Me.eDL44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDL44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDL44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL44.TabIndex = 494
        Me.eDL44.Values.Text = "Amps"
        '
        'DCP_I
        '
        Me.DCP_I.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCP_I.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCP_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCP_I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCP_I.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCP_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCP_I.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCP_I, True)
        Me.DCP_I.Increment = 1.0R
        Me.DCP_I.Location = New System.Drawing.Point(90, 40)
        Me.DCP_I.MaxValue = 100000.0R
        Me.DCP_I.MinValue = 0.0R
        Me.DCP_I.Name = "DCP_I"
        Me.DCP_I.Size = New System.Drawing.Size(80, 22)
        Me.DCP_I.TabIndex = 493
        Me.DCP_I.Value = 10.0R
        '
        'eDKPDCCurrentT
        '
        Me.eDKPDCCurrentT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPDCCurrentT.Controls.Add(Me.DCI_P_Unit)
        Me.eDKPDCCurrentT.Controls.Add(Me.DCI_V_Unit)
        Me.eDKPDCCurrentT.Controls.Add(Me.eDL24)
        Me.eDKPDCCurrentT.Controls.Add(Me.DCI_V)
        Me.eDKPDCCurrentT.Controls.Add(Me.eDL26)
        Me.eDKPDCCurrentT.Controls.Add(Me.DCI_P)
        Me.eDKPDCCurrentT.Flags = 65534
        Me.eDKPDCCurrentT.LastVisibleSet = True
        Me.eDKPDCCurrentT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPDCCurrentT.Name = "eDKPDCCurrentT"
        Me.eDKPDCCurrentT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPDCCurrentT.Text = "DC Current"
        Me.eDKPDCCurrentT.TextDescription = ""
        Me.eDKPDCCurrentT.TextTitle = ""
        Me.eDKPDCCurrentT.ToolTipTitle = "Page ToolTip"
        Me.eDKPDCCurrentT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'DCI_P_Unit
        '
        Me.DCI_P_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DCI_P_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCI_P_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCI_P_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCI_P_Unit.DisplayMember = "Text"
        Me.DCI_P_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DCI_P_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DCI_P_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DCI_P_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.DCI_P_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCI_P_Unit, True)
        Me.DCI_P_Unit.ItemHeight = 17
        Me.DCI_P_Unit.Items.AddRange(New Object() {Me.ComboItem17, Me.ComboItem18})
        Me.DCI_P_Unit.Location = New System.Drawing.Point(180, 40)
        Me.DCI_P_Unit.Name = "DCI_P_Unit"
        Me.DCI_P_Unit.Size = New System.Drawing.Size(60, 23)
        Me.DCI_P_Unit.Sorted = True
        Me.DCI_P_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.DCI_P_Unit.TabIndex = 496
        Me.DCI_P_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DCI_P_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_P_Unit.WatermarkText = "Power"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "kW"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Watt"
        '
        'DCI_V_Unit
        '
        Me.DCI_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DCI_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCI_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCI_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCI_V_Unit.DisplayMember = "Text"
        Me.DCI_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DCI_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DCI_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DCI_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.DCI_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCI_V_Unit, True)
        Me.DCI_V_Unit.ItemHeight = 17
        Me.DCI_V_Unit.Items.AddRange(New Object() {Me.ComboItem19, Me.ComboItem20})
        Me.DCI_V_Unit.Location = New System.Drawing.Point(180, 10)
        Me.DCI_V_Unit.Name = "DCI_V_Unit"
        Me.DCI_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.DCI_V_Unit.Sorted = True
        Me.DCI_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.DCI_V_Unit.TabIndex = 495
        Me.DCI_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DCI_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_V_Unit.WatermarkText = "Voltage"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "kV"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "Volt"
        '
        'eDL24
        '
        Me.eDL24.BackColor = System.Drawing.Color.White
        Me.eDL24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL24.ForeColor = System.Drawing.Color.Maroon
        Me.eDL24.Location = New System.Drawing.Point(10, 10)
        Me.eDL24.Name = "eDL24"
        Me.eDL24.Size = New System.Drawing.Size(51, 18)
        Me.eDL24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL24.TabIndex = 491
        Me.eDL24.Values.Text = "Voltage"
        '
        'DCI_V
        '
        Me.DCI_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCI_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCI_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCI_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCI_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCI_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCI_V, True)
        Me.DCI_V.Increment = 1.0R
        Me.DCI_V.Location = New System.Drawing.Point(90, 10)
        Me.DCI_V.MaxValue = 100000.0R
        Me.DCI_V.MinValue = 0.1R
        Me.DCI_V.Name = "DCI_V"
        Me.DCI_V.Size = New System.Drawing.Size(80, 22)
        Me.DCI_V.TabIndex = 492
        Me.DCI_V.Value = 100.0R
        '
        'eDL26
        '
        Me.eDL26.BackColor = System.Drawing.Color.White
        Me.eDL26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL26.ForeColor = System.Drawing.Color.Maroon
        Me.eDL26.Location = New System.Drawing.Point(10, 40)
        Me.eDL26.Name = "eDL26"
        Me.eDL26.Size = New System.Drawing.Size(44, 18)
        Me.eDL26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL26.TabIndex = 493
        Me.eDL26.Values.Text = "Power"
        '
        'DCI_P
        '
        Me.DCI_P.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCI_P.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCI_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCI_P.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCI_P.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCI_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCI_P.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCI_P, True)
        Me.DCI_P.Increment = 1.0R
        Me.DCI_P.Location = New System.Drawing.Point(90, 40)
        Me.DCI_P.MaxValue = 100000.0R
        Me.DCI_P.MinValue = 0.0R
        Me.DCI_P.Name = "DCI_P"
        Me.DCI_P.Size = New System.Drawing.Size(80, 22)
        Me.DCI_P.TabIndex = 494
        Me.DCI_P.Value = 100.0R
        '
        'eDKPDCVoltageT
        '
        Me.eDKPDCVoltageT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPDCVoltageT.Controls.Add(Me.DCV_P_Unit)
        Me.eDKPDCVoltageT.Controls.Add(Me.eDL28)
        Me.eDKPDCVoltageT.Controls.Add(Me.eDL50)
        Me.eDKPDCVoltageT.Controls.Add(Me.DCV_I)
        Me.eDKPDCVoltageT.Controls.Add(Me.eDL29)
        Me.eDKPDCVoltageT.Controls.Add(Me.DCV_P)
        Me.eDKPDCVoltageT.Flags = 65534
        Me.eDKPDCVoltageT.LastVisibleSet = True
        Me.eDKPDCVoltageT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPDCVoltageT.Name = "eDKPDCVoltageT"
        Me.eDKPDCVoltageT.Size = New System.Drawing.Size(253, 131)
        Me.eDKPDCVoltageT.Text = "DC Voltage"
        Me.eDKPDCVoltageT.TextDescription = ""
        Me.eDKPDCVoltageT.TextTitle = ""
        Me.eDKPDCVoltageT.ToolTipTitle = "Page ToolTip"
        Me.eDKPDCVoltageT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'DCV_P_Unit
        '
        Me.DCV_P_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DCV_P_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCV_P_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCV_P_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCV_P_Unit.DisplayMember = "Text"
        Me.DCV_P_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DCV_P_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DCV_P_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DCV_P_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCV_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.DCV_P_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCV_P_Unit, True)
        Me.DCV_P_Unit.ItemHeight = 17
        Me.DCV_P_Unit.Items.AddRange(New Object() {Me.ComboItem23, Me.ComboItem24})
        Me.DCV_P_Unit.Location = New System.Drawing.Point(180, 40)
        Me.DCV_P_Unit.Name = "DCV_P_Unit"
        Me.DCV_P_Unit.Size = New System.Drawing.Size(60, 23)
        Me.DCV_P_Unit.Sorted = True
        Me.DCV_P_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.DCV_P_Unit.TabIndex = 499
        Me.DCV_P_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DCV_P_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCV_P_Unit.WatermarkText = "Power"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "kW"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "Watt"
        '
        'eDL28
        '
        Me.eDL28.BackColor = System.Drawing.Color.White
        Me.eDL28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL28.ForeColor = System.Drawing.Color.Maroon
        Me.eDL28.Location = New System.Drawing.Point(10, 10)
        Me.eDL28.Name = "eDL28"
        Me.eDL28.Size = New System.Drawing.Size(51, 18)
        Me.eDL28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL28.TabIndex = 494
        Me.eDL28.Values.Text = "Current"
        '
        'eDL50
        '
        Me.eDL50.BackColor = System.Drawing.Color.White
        Me.eDL50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL50.ForeColor = System.Drawing.Color.Black
        Me.eDL50.Location = New System.Drawing.Point(180, 10)
        Me.eDL50.Name = "eDL50"
        Me.eDL50.Size = New System.Drawing.Size(41, 18)
        Me.eDL50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDL50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDL50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL50.TabIndex = 498
        Me.eDL50.Values.Text = "Amps"
        '
        'DCV_I
        '
        Me.DCV_I.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCV_I.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCV_I.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCV_I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCV_I.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCV_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCV_I.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCV_I, True)
        Me.DCV_I.Increment = 1.0R
        Me.DCV_I.Location = New System.Drawing.Point(90, 10)
        Me.DCV_I.MaxValue = 100000.0R
        Me.DCV_I.MinValue = 0.1R
        Me.DCV_I.Name = "DCV_I"
        Me.DCV_I.Size = New System.Drawing.Size(80, 22)
        Me.DCV_I.TabIndex = 495
        Me.DCV_I.Value = 10.0R
        '
        'eDL29
        '
        Me.eDL29.BackColor = System.Drawing.Color.White
        Me.eDL29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL29.ForeColor = System.Drawing.Color.Maroon
        Me.eDL29.Location = New System.Drawing.Point(10, 40)
        Me.eDL29.Name = "eDL29"
        Me.eDL29.Size = New System.Drawing.Size(44, 18)
        Me.eDL29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL29.TabIndex = 496
        Me.eDL29.Values.Text = "Power"
        '
        'DCV_P
        '
        Me.DCV_P.BackgroundStyle.Class = "TextBoxBorder"
        Me.DCV_P.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCV_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCV_P.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCV_P.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCV_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCV_P.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DCV_P, True)
        Me.DCV_P.Increment = 1.0R
        Me.DCV_P.Location = New System.Drawing.Point(90, 40)
        Me.DCV_P.MaxValue = 100000.0R
        Me.DCV_P.MinValue = 0.0R
        Me.DCV_P.Name = "DCV_P"
        Me.DCV_P.Size = New System.Drawing.Size(80, 22)
        Me.DCV_P.TabIndex = 497
        Me.DCV_P.Value = 100.0R
        '
        'eDKPNeutralCurrent
        '
        Me.eDKPNeutralCurrent.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPNeutralCurrent.Controls.Add(Me.BPhPFAngle)
        Me.eDKPNeutralCurrent.Controls.Add(Me.YPhPFAngle)
        Me.eDKPNeutralCurrent.Controls.Add(Me.RPhPFAngle)
        Me.eDKPNeutralCurrent.Controls.Add(Me.NPF)
        Me.eDKPNeutralCurrent.Controls.Add(Me.NeutralA)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel7)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel8)
        Me.eDKPNeutralCurrent.Controls.Add(Me.BPhPF)
        Me.eDKPNeutralCurrent.Controls.Add(Me.RPhPF)
        Me.eDKPNeutralCurrent.Controls.Add(Me.YPhPF)
        Me.eDKPNeutralCurrent.Controls.Add(Me.BPhA)
        Me.eDKPNeutralCurrent.Controls.Add(Me.RPhA)
        Me.eDKPNeutralCurrent.Controls.Add(Me.YPhA)
        Me.eDKPNeutralCurrent.Controls.Add(Me.PFT)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel5)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel6)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel1)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel2)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel3)
        Me.eDKPNeutralCurrent.Controls.Add(Me.KryptonLabel4)
        Me.eDKPNeutralCurrent.Flags = 65534
        Me.eDKPNeutralCurrent.LastVisibleSet = True
        Me.eDKPNeutralCurrent.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPNeutralCurrent.Name = "eDKPNeutralCurrent"
        Me.eDKPNeutralCurrent.Size = New System.Drawing.Size(330, 133)
        Me.eDKPNeutralCurrent.Text = "Neutral Current"
        Me.eDKPNeutralCurrent.ToolTipTitle = "Page ToolTip"
        Me.eDKPNeutralCurrent.UniqueName = "06852FCD21AA4B8A2A9DB97AB415C67D"
        '
        'BPhPFAngle
        '
        Me.BPhPFAngle.BackgroundStyle.Class = "TextBoxBorder"
        Me.BPhPFAngle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BPhPFAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BPhPFAngle.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BPhPFAngle.DisabledForeColor = System.Drawing.Color.Blue
        Me.BPhPFAngle.DisplayFormat = "#0.###"
        Me.BPhPFAngle.Enabled = False
        Me.BPhPFAngle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPhPFAngle.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BPhPFAngle, True)
        Me.BPhPFAngle.Increment = 1.0R
        Me.BPhPFAngle.Location = New System.Drawing.Point(190, 100)
        Me.BPhPFAngle.MaxValue = 1.0R
        Me.BPhPFAngle.MinValue = 0.0001R
        Me.BPhPFAngle.Name = "BPhPFAngle"
        Me.BPhPFAngle.Size = New System.Drawing.Size(30, 22)
        Me.BPhPFAngle.TabIndex = 505
        Me.BPhPFAngle.Value = 0.8R
        Me.BPhPFAngle.Visible = False
        '
        'YPhPFAngle
        '
        Me.YPhPFAngle.BackgroundStyle.Class = "TextBoxBorder"
        Me.YPhPFAngle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YPhPFAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YPhPFAngle.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YPhPFAngle.DisabledForeColor = System.Drawing.Color.Blue
        Me.YPhPFAngle.DisplayFormat = "#0.###"
        Me.YPhPFAngle.Enabled = False
        Me.YPhPFAngle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhPFAngle.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.YPhPFAngle, True)
        Me.YPhPFAngle.Increment = 1.0R
        Me.YPhPFAngle.Location = New System.Drawing.Point(190, 70)
        Me.YPhPFAngle.MaxValue = 1.0R
        Me.YPhPFAngle.MinValue = 0.0001R
        Me.YPhPFAngle.Name = "YPhPFAngle"
        Me.YPhPFAngle.Size = New System.Drawing.Size(30, 22)
        Me.YPhPFAngle.TabIndex = 504
        Me.YPhPFAngle.Value = 0.8R
        Me.YPhPFAngle.Visible = False
        '
        'RPhPFAngle
        '
        Me.RPhPFAngle.BackgroundStyle.Class = "TextBoxBorder"
        Me.RPhPFAngle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RPhPFAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RPhPFAngle.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RPhPFAngle.DisabledForeColor = System.Drawing.Color.Blue
        Me.RPhPFAngle.DisplayFormat = "#0.###"
        Me.RPhPFAngle.Enabled = False
        Me.RPhPFAngle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPhPFAngle.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RPhPFAngle, True)
        Me.RPhPFAngle.Increment = 1.0R
        Me.RPhPFAngle.Location = New System.Drawing.Point(190, 40)
        Me.RPhPFAngle.MaxValue = 1.0R
        Me.RPhPFAngle.MinValue = 0.0001R
        Me.RPhPFAngle.Name = "RPhPFAngle"
        Me.RPhPFAngle.Size = New System.Drawing.Size(30, 22)
        Me.RPhPFAngle.TabIndex = 503
        Me.RPhPFAngle.Value = 0.8R
        Me.RPhPFAngle.Visible = False
        '
        'NPF
        '
        Me.NPF.BackgroundStyle.Class = "TextBoxBorder"
        Me.NPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NPF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.NPF.DisplayFormat = "#0.###"
        Me.NPF.Enabled = False
        Me.NPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NPF, True)
        Me.NPF.Increment = 1.0R
        Me.NPF.Location = New System.Drawing.Point(230, 100)
        Me.NPF.MaxValue = 1.0R
        Me.NPF.MinValue = 0.0001R
        Me.NPF.Name = "NPF"
        Me.NPF.Size = New System.Drawing.Size(80, 22)
        Me.NPF.TabIndex = 502
        Me.NPF.Value = 0.8R
        '
        'NeutralA
        '
        Me.NeutralA.BackgroundStyle.Class = "TextBoxBorder"
        Me.NeutralA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NeutralA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralA.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralA.DisplayFormat = "######0.##"
        Me.NeutralA.Enabled = False
        Me.NeutralA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NeutralA, True)
        Me.NeutralA.Increment = 1.0R
        Me.NeutralA.Location = New System.Drawing.Point(70, 100)
        Me.NeutralA.MaxValue = 100000.0R
        Me.NeutralA.MinValue = 0.001R
        Me.NeutralA.Name = "NeutralA"
        Me.NeutralA.Size = New System.Drawing.Size(80, 22)
        Me.NeutralA.TabIndex = 500
        Me.NeutralA.Value = 12.0R
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.BackColor = System.Drawing.Color.White
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(150, 100)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 501
        Me.KryptonLabel7.Values.Text = "Amp"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.BackColor = System.Drawing.Color.White
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 499
        Me.KryptonLabel8.Values.Text = "Neutral"
        '
        'BPhPF
        '
        Me.BPhPF.BackgroundStyle.Class = "TextBoxBorder"
        Me.BPhPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BPhPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BPhPF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BPhPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.BPhPF.DisplayFormat = "#0.###"
        Me.BPhPF.Enabled = False
        Me.BPhPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPhPF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BPhPF, True)
        Me.BPhPF.Increment = 1.0R
        Me.BPhPF.Location = New System.Drawing.Point(230, 70)
        Me.BPhPF.MaxValue = 1.0R
        Me.BPhPF.MinValue = 0.0001R
        Me.BPhPF.Name = "BPhPF"
        Me.BPhPF.Size = New System.Drawing.Size(80, 22)
        Me.BPhPF.TabIndex = 498
        Me.BPhPF.Value = 0.8R
        '
        'RPhPF
        '
        Me.RPhPF.BackgroundStyle.Class = "TextBoxBorder"
        Me.RPhPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RPhPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RPhPF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RPhPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.RPhPF.DisplayFormat = "#0.###"
        Me.RPhPF.Enabled = False
        Me.RPhPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPhPF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RPhPF, True)
        Me.RPhPF.Increment = 1.0R
        Me.RPhPF.Location = New System.Drawing.Point(230, 10)
        Me.RPhPF.MaxValue = 1.0R
        Me.RPhPF.MinValue = 0.0001R
        Me.RPhPF.Name = "RPhPF"
        Me.RPhPF.Size = New System.Drawing.Size(80, 22)
        Me.RPhPF.TabIndex = 496
        Me.RPhPF.Value = 0.8R
        '
        'YPhPF
        '
        Me.YPhPF.BackgroundStyle.Class = "TextBoxBorder"
        Me.YPhPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YPhPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YPhPF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YPhPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.YPhPF.DisplayFormat = "#0.###"
        Me.YPhPF.Enabled = False
        Me.YPhPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhPF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.YPhPF, True)
        Me.YPhPF.Increment = 1.0R
        Me.YPhPF.Location = New System.Drawing.Point(230, 40)
        Me.YPhPF.MaxValue = 1.0R
        Me.YPhPF.MinValue = 0.0001R
        Me.YPhPF.Name = "YPhPF"
        Me.YPhPF.Size = New System.Drawing.Size(80, 22)
        Me.YPhPF.TabIndex = 497
        Me.YPhPF.Value = 0.8R
        '
        'BPhA
        '
        Me.BPhA.BackgroundStyle.Class = "TextBoxBorder"
        Me.BPhA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BPhA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BPhA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BPhA.DisabledForeColor = System.Drawing.Color.Blue
        Me.BPhA.DisplayFormat = "######0.###"
        Me.BPhA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPhA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BPhA, True)
        Me.BPhA.Increment = 1.0R
        Me.BPhA.Location = New System.Drawing.Point(70, 70)
        Me.BPhA.MaxValue = 100000.0R
        Me.BPhA.MinValue = 0.001R
        Me.BPhA.Name = "BPhA"
        Me.BPhA.Size = New System.Drawing.Size(80, 22)
        Me.BPhA.TabIndex = 490
        Me.BPhA.Value = 12.0R
        '
        'RPhA
        '
        Me.RPhA.BackgroundStyle.Class = "TextBoxBorder"
        Me.RPhA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RPhA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RPhA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RPhA.DisabledForeColor = System.Drawing.Color.Blue
        Me.RPhA.DisplayFormat = "######0.###"
        Me.RPhA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPhA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RPhA, True)
        Me.RPhA.Increment = 1.0R
        Me.RPhA.Location = New System.Drawing.Point(70, 10)
        Me.RPhA.MaxValue = 100000.0R
        Me.RPhA.MinValue = 0.001R
        Me.RPhA.Name = "RPhA"
        Me.RPhA.Size = New System.Drawing.Size(80, 22)
        Me.RPhA.TabIndex = 484
        Me.RPhA.Value = 15.0R
        '
        'YPhA
        '
        Me.YPhA.BackgroundStyle.Class = "TextBoxBorder"
        Me.YPhA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YPhA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YPhA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YPhA.DisabledForeColor = System.Drawing.Color.Blue
        Me.YPhA.DisplayFormat = "######0.###"
        Me.YPhA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YPhA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.YPhA, True)
        Me.YPhA.Increment = 1.0R
        Me.YPhA.Location = New System.Drawing.Point(70, 40)
        Me.YPhA.MaxValue = 100000.0R
        Me.YPhA.MinValue = 0.001R
        Me.YPhA.Name = "YPhA"
        Me.YPhA.Size = New System.Drawing.Size(80, 22)
        Me.YPhA.TabIndex = 486
        Me.YPhA.Value = 12.0R
        '
        'PFT
        '
        Me.PFT.Location = New System.Drawing.Point(190, 10)
        Me.PFT.Name = "PFT"
        Me.PFT.Size = New System.Drawing.Size(37, 18)
        Me.PFT.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.PFT.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.PFT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.TabIndex = 495
        Me.PFT.Values.Text = "PF"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.BackColor = System.Drawing.Color.White
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(150, 70)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 491
        Me.KryptonLabel5.Values.Text = "Amp"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.BackColor = System.Drawing.Color.White
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(54, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 489
        Me.KryptonLabel6.Values.Text = "B Phase"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.BackColor = System.Drawing.Color.White
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(54, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 483
        Me.KryptonLabel1.Values.Text = "R Phase"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.BackColor = System.Drawing.Color.White
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel2.Location = New System.Drawing.Point(150, 40)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 488
        Me.KryptonLabel2.Values.Text = "Amp"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.BackColor = System.Drawing.Color.White
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(150, 10)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 487
        Me.KryptonLabel3.Values.Text = "Amp"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.BackColor = System.Drawing.Color.White
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(54, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 485
        Me.KryptonLabel4.Values.Text = "Y Phase"
        '
        'eDKPDCTR
        '
        Me.eDKPDCTR.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPDCTR.Controls.Add(Me.TR_KVA_Unit)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel15)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel9)
        Me.eDKPDCTR.Controls.Add(Me.TR_V_Unit)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel10)
        Me.eDKPDCTR.Controls.Add(Me.TR_V)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel14)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel13)
        Me.eDKPDCTR.Controls.Add(Me.TR_KVA)
        Me.eDKPDCTR.Controls.Add(Me.TR_PH)
        Me.eDKPDCTR.Controls.Add(Me.TR_IMP)
        Me.eDKPDCTR.Controls.Add(Me.KryptonLabel12)
        Me.eDKPDCTR.Flags = 65534
        Me.eDKPDCTR.LastVisibleSet = True
        Me.eDKPDCTR.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPDCTR.Name = "eDKPDCTR"
        Me.eDKPDCTR.Size = New System.Drawing.Size(330, 133)
        Me.eDKPDCTR.Text = "TR S.C."
        Me.eDKPDCTR.ToolTipTitle = "Page ToolTip"
        Me.eDKPDCTR.UniqueName = "2F3C85B797014913C49401C5B0048C5C"
        '
        'TR_KVA_Unit
        '
        Me.TR_KVA_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TR_KVA_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_KVA_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_KVA_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_KVA_Unit.DisplayMember = "Text"
        Me.TR_KVA_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TR_KVA_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TR_KVA_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TR_KVA_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_KVA_Unit.ForeColor = System.Drawing.Color.Blue
        Me.TR_KVA_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_KVA_Unit, True)
        Me.TR_KVA_Unit.ItemHeight = 17
        Me.TR_KVA_Unit.Items.AddRange(New Object() {Me.ComboItem25, Me.ComboItem26})
        Me.TR_KVA_Unit.Location = New System.Drawing.Point(180, 40)
        Me.TR_KVA_Unit.Name = "TR_KVA_Unit"
        Me.TR_KVA_Unit.Size = New System.Drawing.Size(60, 23)
        Me.TR_KVA_Unit.Sorted = True
        Me.TR_KVA_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.TR_KVA_Unit.TabIndex = 515
        Me.TR_KVA_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TR_KVA_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_KVA_Unit.WatermarkText = "kVA"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "kVA"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "MVA"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.BackColor = System.Drawing.Color.White
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel15.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(73, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 514
        Me.KryptonLabel15.Values.Text = "Infinite Bus"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.BackColor = System.Drawing.Color.White
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel9.Location = New System.Drawing.Point(180, 100)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 513
        Me.KryptonLabel9.Values.Text = "%"
        '
        'TR_V_Unit
        '
        Me.TR_V_Unit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TR_V_Unit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_V_Unit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_V_Unit.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_V_Unit.DisplayMember = "Text"
        Me.TR_V_Unit.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TR_V_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TR_V_Unit.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TR_V_Unit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_V_Unit.ForeColor = System.Drawing.Color.Blue
        Me.TR_V_Unit.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_V_Unit, True)
        Me.TR_V_Unit.ItemHeight = 17
        Me.TR_V_Unit.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem14})
        Me.TR_V_Unit.Location = New System.Drawing.Point(180, 70)
        Me.TR_V_Unit.Name = "TR_V_Unit"
        Me.TR_V_Unit.Size = New System.Drawing.Size(60, 23)
        Me.TR_V_Unit.Sorted = True
        Me.TR_V_Unit.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.TR_V_Unit.TabIndex = 512
        Me.TR_V_Unit.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TR_V_Unit.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_V_Unit.WatermarkText = "Voltage"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "kV"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "Volt"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.BackColor = System.Drawing.Color.White
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(11, 11)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(43, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 503
        Me.KryptonLabel10.Values.Text = "Phase"
        '
        'TR_V
        '
        Me.TR_V.BackgroundStyle.Class = "TextBoxBorder"
        Me.TR_V.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TR_V.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_V.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_V.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_V.DisplayFormat = "##0.###"
        Me.TR_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_V.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_V, True)
        Me.TR_V.Increment = 1.0R
        Me.TR_V.Location = New System.Drawing.Point(91, 71)
        Me.TR_V.MaxValue = 400000.0R
        Me.TR_V.MinValue = 0.001R
        Me.TR_V.Name = "TR_V"
        Me.TR_V.Size = New System.Drawing.Size(80, 22)
        Me.TR_V.TabIndex = 508
        Me.TR_V.Value = 0.433R
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.BackColor = System.Drawing.Color.White
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(11, 71)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(72, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 507
        Me.KryptonLabel14.Values.Text = "L-L Voltage"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.BackColor = System.Drawing.Color.White
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(11, 101)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(71, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 509
        Me.KryptonLabel13.Values.Text = "Impedance"
        '
        'TR_KVA
        '
        Me.TR_KVA.BackgroundStyle.Class = "TextBoxBorder"
        Me.TR_KVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TR_KVA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_KVA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_KVA.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_KVA.DisplayFormat = "########0"
        Me.TR_KVA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_KVA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_KVA, True)
        Me.TR_KVA.Increment = 1.0R
        Me.TR_KVA.Location = New System.Drawing.Point(91, 41)
        Me.TR_KVA.MaxValue = 1000000.0R
        Me.TR_KVA.MinValue = 1.0R
        Me.TR_KVA.Name = "TR_KVA"
        Me.TR_KVA.Size = New System.Drawing.Size(80, 22)
        Me.TR_KVA.TabIndex = 506
        Me.TR_KVA.Value = 100000.0R
        '
        'TR_PH
        '
        Me.TR_PH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TR_PH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_PH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_PH.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_PH.DisplayMember = "Text"
        Me.TR_PH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TR_PH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TR_PH.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TR_PH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_PH.ForeColor = System.Drawing.Color.Blue
        Me.TR_PH.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_PH, True)
        Me.TR_PH.ItemHeight = 17
        Me.TR_PH.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem15})
        Me.TR_PH.Location = New System.Drawing.Point(91, 11)
        Me.TR_PH.Name = "TR_PH"
        Me.TR_PH.Size = New System.Drawing.Size(80, 23)
        Me.TR_PH.Sorted = True
        Me.TR_PH.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.TR_PH.TabIndex = 504
        Me.TR_PH.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TR_PH.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_PH.WatermarkText = "Phase"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "1"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "3"
        '
        'TR_IMP
        '
        Me.TR_IMP.BackgroundStyle.Class = "TextBoxBorder"
        Me.TR_IMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TR_IMP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TR_IMP.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TR_IMP.DisabledForeColor = System.Drawing.Color.Blue
        Me.TR_IMP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TR_IMP.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TR_IMP, True)
        Me.TR_IMP.Increment = 1.0R
        Me.TR_IMP.Location = New System.Drawing.Point(91, 101)
        Me.TR_IMP.MaxValue = 99.0R
        Me.TR_IMP.MinValue = 1.0R
        Me.TR_IMP.Name = "TR_IMP"
        Me.TR_IMP.Size = New System.Drawing.Size(80, 22)
        Me.TR_IMP.TabIndex = 510
        Me.TR_IMP.Value = 10.0R
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.BackColor = System.Drawing.Color.White
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(11, 41)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 505
        Me.KryptonLabel12.Values.Text = "TR kVA"
        '
        'eDTooltip
        '
        Me.eDTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'eDKNPowerCalculator
        '
        Me.eDKNPowerCalculator.Bar.CheckButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDKNPowerCalculator.Bar.ItemAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Far
        Me.eDKNPowerCalculator.Bar.TabBorderStyle = ComponentFactory.Krypton.Toolkit.TabBorderStyle.SquareOutsizeSmall
        Me.eDKNPowerCalculator.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNPowerCalculator.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.eDAnswerT, Me.eDCalculateB})
        Me.eDKNPowerCalculator.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNPowerCalculator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNPowerCalculator.Location = New System.Drawing.Point(0, 0)
        Me.eDKNPowerCalculator.Name = "eDKNPowerCalculator"
        Me.eDKNPowerCalculator.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupInside
        Me.eDKNPowerCalculator.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKP})
        Me.eDKNPowerCalculator.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.eDKNPowerCalculator.SelectedIndex = 0
        Me.eDKNPowerCalculator.Size = New System.Drawing.Size(334, 192)
        Me.eDKNPowerCalculator.TabIndex = 340
        '
        'eDAnswerT
        '
        Me.eDAnswerT.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDAnswerT.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.Container
        Me.eDAnswerT.Text = "Calculate"
        Me.eDAnswerT.UniqueName = "eDAnswerT"
        '
        'eDCalculateB
        '
        Me.eDCalculateB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDCalculateB.Image = CType(resources.GetObject("eDCalculateB.Image"), System.Drawing.Image)
        Me.eDCalculateB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.eDCalculateB.ToolTipBody = "Calculate"
        Me.eDCalculateB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDCalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDCalculateB.ToolTipTitle = "dradaRio"
        Me.eDCalculateB.UniqueName = "167B9AD581104FFEF896841BF29881FA"
        '
        'eDKP
        '
        Me.eDKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKP.Controls.Add(Me.eDKNACDCPowerCalculator)
        Me.eDKP.Flags = 65534
        Me.eDKP.LastVisibleSet = True
        Me.eDKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKP.Name = "eDKP"
        Me.eDKP.Size = New System.Drawing.Size(332, 160)
        Me.eDKP.StateCommon.CheckButton.Back.Color1 = System.Drawing.Color.White
        Me.eDKP.StateCommon.CheckButton.Back.Color2 = System.Drawing.Color.White
        Me.eDKP.StateCommon.CheckButton.Border.Color1 = System.Drawing.Color.White
        Me.eDKP.StateCommon.CheckButton.Border.Color2 = System.Drawing.Color.White
        Me.eDKP.StateCommon.CheckButton.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.eDKP.StateCommon.CheckButton.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDKP.StateCommon.CheckButton.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKP.StateCommon.CheckButton.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDKP.StateCommon.CheckButton.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKP.Text = "0"
        Me.eDKP.TextDescription = ""
        Me.eDKP.TextTitle = ""
        Me.eDKP.ToolTipTitle = "Page ToolTip"
        Me.eDKP.UniqueName = "3B3C78E721044D370EAA1D32DCD088E4"
        '
        'eDACDCPowerCalculatorF
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(334, 192)
        Me.Controls.Add(Me.eDKNPowerCalculator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDACDCPowerCalculatorF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.StateActive.Border.Rounding = 0
        Me.StateActive.Border.Width = 1
        Me.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 1
        Me.StateInactive.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.StateInactive.Border.Rounding = 0
        Me.StateInactive.Border.Width = 1
        Me.Text = "dradaRio - Power Calculator"
        CType(Me.eDKNACDCPowerCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNACDCPowerCalculator.ResumeLayout(False)
        CType(Me.eDKPACPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPACPower.ResumeLayout(False)
        CType(Me.eDKNACPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNACPower.ResumeLayout(False)
        CType(Me.eDACPowerTT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDACPowerTT.ResumeLayout(False)
        Me.eDACPowerTT.PerformLayout()
        CType(Me.ACP_PF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACP_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACP_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPACCurentT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPACCurentT.ResumeLayout(False)
        Me.eDKPACCurentT.PerformLayout()
        CType(Me.ACI_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACI_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACI_PF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPACPFT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPACPFT.ResumeLayout(False)
        Me.eDKPACPFT.PerformLayout()
        CType(Me.ACPF_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACPF_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACPF_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPACVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPACVoltageT.ResumeLayout(False)
        Me.eDKPACVoltageT.PerformLayout()
        CType(Me.ACV_PF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACV_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACV_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPDCPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPDCPower.ResumeLayout(False)
        CType(Me.eDKNDCPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNDCPower.ResumeLayout(False)
        CType(Me.eDKPDCVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPDCVoltageTT.ResumeLayout(False)
        Me.eDKPDCVoltageTT.PerformLayout()
        CType(Me.DCP_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCP_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPDCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPDCCurrentT.ResumeLayout(False)
        Me.eDKPDCCurrentT.PerformLayout()
        CType(Me.DCI_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCI_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPDCVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPDCVoltageT.ResumeLayout(False)
        Me.eDKPDCVoltageT.PerformLayout()
        CType(Me.DCV_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCV_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPNeutralCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPNeutralCurrent.ResumeLayout(False)
        Me.eDKPNeutralCurrent.PerformLayout()
        CType(Me.BPhPFAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YPhPFAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPhPFAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPhPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPhPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YPhPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPhA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPhA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YPhA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKPDCTR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPDCTR.ResumeLayout(False)
        Me.eDKPDCTR.PerformLayout()
        CType(Me.TR_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR_KVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR_IMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKNPowerCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNPowerCalculator.ResumeLayout(False)
        CType(Me.eDKP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKP.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
