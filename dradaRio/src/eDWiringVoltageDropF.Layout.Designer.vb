Partial Class eDWiringVoltageDropF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the circuit-wiring form: circuit, wire, voltage-drop and circuit-length inputs with the
    'calculated and reserve-capacity results on the input page, save and retrieve pages, and the
    'wire library grid that the form moves into its pop-up.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDWiringVoltageDropF))
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CircuitLoadT = New DevComponents.Editors.DoubleInput()
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDW = New DevComponents.Editors.ComboItem()
        Me.eDVA = New DevComponents.Editors.ComboItem()
        Me.eDHP = New DevComponents.Editors.ComboItem()
        Me.eDAmp = New DevComponents.Editors.ComboItem()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VoltageT = New DevComponents.Editors.DoubleInput()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDPhase1 = New DevComponents.Editors.ComboItem()
        Me.eDPhase2 = New DevComponents.Editors.ComboItem()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CoreT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PowerFactorT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DeratedFactorT = New DevComponents.Editors.DoubleInput()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.WireSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDSize1 = New DevComponents.Editors.ComboItem()
        Me.eDSize1_5 = New DevComponents.Editors.ComboItem()
        Me.eDSize2_5 = New DevComponents.Editors.ComboItem()
        Me.eDSize4 = New DevComponents.Editors.ComboItem()
        Me.eDSize6 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CurrentRatingT = New DevComponents.Editors.DoubleInput()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResistanceT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SupplierT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDSelectWireG = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SelectWireG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CircuitLengthT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VoltDropCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDCalculationVDG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PermittedVoltDropT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MaxCircuitLengthCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDCalculationLengthG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DeratedCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VoltageDropPerMtrTT = New DevComponents.Editors.DoubleInput()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PercentageVoltageDropTT = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MaxCktLengthTT = New DevComponents.Editors.DoubleInput()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CalculatedParameterG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReserveCapaAmpTT = New DevComponents.Editors.DoubleInput()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReserveCapaPerTT = New DevComponents.Editors.DoubleInput()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReserveCapaWTT = New DevComponents.Editors.DoubleInput()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReserveCapacityG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDWireDataGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.eDCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSelectB = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDFilterB = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.T1TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDFlyOut = New DevComponents.DotNetBar.Controls.Flyout()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        Me.SelectWireG.Panel.SuspendLayout()
        Me.SelectWireG.SuspendLayout()
        Me.eDCalculationVDG.Panel.SuspendLayout()
        Me.eDCalculationVDG.SuspendLayout()
        Me.eDCalculationLengthG.Panel.SuspendLayout()
        Me.eDCalculationLengthG.SuspendLayout()
        Me.CalculatedParameterG.Panel.SuspendLayout()
        Me.CalculatedParameterG.SuspendLayout()
        Me.ReserveCapacityG.Panel.SuspendLayout()
        Me.ReserveCapacityG.SuspendLayout()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        Me.InputTabT.SuspendLayout()
        Me.SavedTabT.SuspendLayout()
        Me.RetrieveTabT.SuspendLayout()
        Me.T1TabT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 701
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.Values.Text = "Circuit Load"
        '
        'CircuitLoadT
        '
        Me.CircuitLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CircuitLoadT.DisplayFormat = "#####0.###"
        Me.CircuitLoadT.ForeColor = System.Drawing.Color.Blue
        Me.CircuitLoadT.Increment = 1.0R
        Me.CircuitLoadT.Location = New System.Drawing.Point(170, 10)
        Me.CircuitLoadT.Name = "CircuitLoadT"
        Me.CircuitLoadT.Size = New System.Drawing.Size(110, 22)
        Me.CircuitLoadT.MaxValue = 100000000R
        Me.CircuitLoadT.MinValue = 0.001R
        Me.CircuitLoadT.TabIndex = 702
        Me.CircuitLoadT.Value = 1000R
        Me.CircuitLoadT.WatermarkText = "Circuit Load"
        '
        'UnitT
        '
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.eDW, Me.eDVA, Me.eDHP, Me.eDAmp})
        Me.UnitT.Location = New System.Drawing.Point(285, 10)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(60, 23)
        Me.UnitT.TabIndex = 703
        Me.UnitT.WatermarkText = "Unit"
        '
        'eDW
        '
        Me.eDW.Text = "WATT"
        '
        'eDVA
        '
        Me.eDVA.Text = "VA"
        '
        'eDHP
        '
        Me.eDHP.Text = "HP"
        '
        'eDAmp
        '
        Me.eDAmp.Text = "AMP"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.TabIndex = 704
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.Values.Text = "Nominal System Voltage"
        '
        'VoltageT
        '
        Me.VoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageT.DisplayFormat = "#####0.###"
        Me.VoltageT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageT.Increment = 1.0R
        Me.VoltageT.Location = New System.Drawing.Point(170, 40)
        Me.VoltageT.Name = "VoltageT"
        Me.VoltageT.Size = New System.Drawing.Size(110, 22)
        Me.VoltageT.MaxValue = 1000R
        Me.VoltageT.MinValue = 1R
        Me.VoltageT.TabIndex = 705
        Me.VoltageT.Value = 230R
        Me.VoltageT.WatermarkText = "Nominal System Voltage"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(285, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 706
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.Values.Text = "Volt"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.TabIndex = 707
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.Values.Text = "Phase"
        '
        'PhaseT
        '
        Me.PhaseT.DisplayMember = "Text"
        Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseT.FormattingEnabled = True
        Me.PhaseT.ItemHeight = 17
        Me.PhaseT.Items.AddRange(New Object() {Me.eDPhase1, Me.eDPhase2})
        Me.PhaseT.Location = New System.Drawing.Point(170, 70)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseT.TabIndex = 708
        Me.PhaseT.WatermarkText = "Phase"
        '
        'eDPhase1
        '
        Me.eDPhase1.Text = "1"
        '
        'eDPhase2
        '
        Me.eDPhase2.Text = "3"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(350, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 709
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.Values.Text = "Core"
        '
        'CoreT
        '
        Me.CoreT.DisplayMember = "Text"
        Me.CoreT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreT.ForeColor = System.Drawing.Color.Blue
        Me.CoreT.FormattingEnabled = True
        Me.CoreT.ItemHeight = 17
        Me.CoreT.Location = New System.Drawing.Point(500, 70)
        Me.CoreT.Name = "CoreT"
        Me.CoreT.Size = New System.Drawing.Size(110, 23)
        Me.CoreT.TabIndex = 710
        Me.CoreT.WatermarkText = "Core"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 711
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.Values.Text = "Power Factor"
        '
        'PowerFactorT
        '
        Me.PowerFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PowerFactorT.DisplayFormat = "#####0.###"
        Me.PowerFactorT.ForeColor = System.Drawing.Color.Blue
        Me.PowerFactorT.Increment = 1.0R
        Me.PowerFactorT.Location = New System.Drawing.Point(170, 100)
        Me.PowerFactorT.Name = "PowerFactorT"
        Me.PowerFactorT.Size = New System.Drawing.Size(110, 22)
        Me.PowerFactorT.MaxValue = 1R
        Me.PowerFactorT.MinValue = 0.1R
        Me.PowerFactorT.TabIndex = 712
        Me.PowerFactorT.Value = 0.85R
        Me.PowerFactorT.WatermarkText = "Power Factor"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(350, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.TabIndex = 713
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.Values.Text = "Derating Factor"
        '
        'DeratedFactorT
        '
        Me.DeratedFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeratedFactorT.DisplayFormat = "#####0.###"
        Me.DeratedFactorT.ForeColor = System.Drawing.Color.Blue
        Me.DeratedFactorT.Increment = 1.0R
        Me.DeratedFactorT.Location = New System.Drawing.Point(500, 100)
        Me.DeratedFactorT.Name = "DeratedFactorT"
        Me.DeratedFactorT.Size = New System.Drawing.Size(110, 22)
        Me.DeratedFactorT.MaxValue = 1R
        Me.DeratedFactorT.MinValue = 0.01R
        Me.DeratedFactorT.TabIndex = 714
        Me.DeratedFactorT.Value = 1R
        Me.DeratedFactorT.WatermarkText = "Derating Factor"
        '
        'InputsG
        '
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Size = New System.Drawing.Size(690, 160)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.CircuitLoadT)
        Me.InputsG.Panel.Controls.Add(Me.UnitT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.VoltageT)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.PhaseT)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.CoreT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.PowerFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Panel.Controls.Add(Me.DeratedFactorT)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.TabIndex = 715
        Me.InputsG.ValuesPrimary.Heading = "Circuit Details"
        Me.InputsG.ValuesPrimary.Image = Nothing
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel1.TabIndex = 716
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Values.Text = "Conductor Material"
        '
        'ConductorMaterialT
        '
        Me.ConductorMaterialT.DisplayMember = "Text"
        Me.ConductorMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ConductorMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConductorMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.ConductorMaterialT.FormattingEnabled = True
        Me.ConductorMaterialT.ItemHeight = 17
        Me.ConductorMaterialT.Location = New System.Drawing.Point(170, 10)
        Me.ConductorMaterialT.Name = "ConductorMaterialT"
        Me.ConductorMaterialT.Size = New System.Drawing.Size(110, 23)
        Me.ConductorMaterialT.TabIndex = 717
        Me.ConductorMaterialT.WatermarkText = "Conductor Material"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(350, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel2.TabIndex = 718
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Values.Text = "Wire Size"
        '
        'WireSizeT
        '
        Me.WireSizeT.DisplayMember = "Text"
        Me.WireSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.WireSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WireSizeT.ForeColor = System.Drawing.Color.Blue
        Me.WireSizeT.FormattingEnabled = True
        Me.WireSizeT.ItemHeight = 17
        Me.WireSizeT.Items.AddRange(New Object() {Me.eDSize1, Me.eDSize1_5, Me.eDSize2_5, Me.eDSize4, Me.eDSize6})
        Me.WireSizeT.Location = New System.Drawing.Point(500, 10)
        Me.WireSizeT.Name = "WireSizeT"
        Me.WireSizeT.Size = New System.Drawing.Size(110, 23)
        Me.WireSizeT.TabIndex = 719
        Me.WireSizeT.WatermarkText = "Wire Size"
        '
        'eDSize1
        '
        Me.eDSize1.Text = "1"
        '
        'eDSize1_5
        '
        Me.eDSize1_5.Text = "1.5"
        '
        'eDSize2_5
        '
        Me.eDSize2_5.Text = "2.5"
        '
        'eDSize4
        '
        Me.eDSize4.Text = "4"
        '
        'eDSize6
        '
        Me.eDSize6.Text = "6"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(615, 10)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel5.TabIndex = 720
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Values.Text = "sq mm"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel3.TabIndex = 721
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Values.Text = "Current Rating"
        '
        'CurrentRatingT
        '
        Me.CurrentRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingT.DisplayFormat = "#####0.###"
        Me.CurrentRatingT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingT.Increment = 1.0R
        Me.CurrentRatingT.Location = New System.Drawing.Point(170, 40)
        Me.CurrentRatingT.Name = "CurrentRatingT"
        Me.CurrentRatingT.Size = New System.Drawing.Size(110, 22)
        Me.CurrentRatingT.MaxValue = 10000R
        Me.CurrentRatingT.MinValue = 0.1R
        Me.CurrentRatingT.ReadOnly = True
        Me.CurrentRatingT.TabIndex = 722
        Me.CurrentRatingT.WatermarkText = "Current Rating"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(285, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 20)
        Me.Label9.TabIndex = 723
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.Values.Text = "Amp"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(350, 40)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel4.TabIndex = 724
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Values.Text = "Resistance At 20 °C"
        '
        'ResistanceT
        '
        Me.ResistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceT.DisplayFormat = "#####0.####"
        Me.ResistanceT.ForeColor = System.Drawing.Color.Blue
        Me.ResistanceT.Increment = 1.0R
        Me.ResistanceT.Location = New System.Drawing.Point(500, 40)
        Me.ResistanceT.Name = "ResistanceT"
        Me.ResistanceT.Size = New System.Drawing.Size(110, 22)
        Me.ResistanceT.MaxValue = 1000R
        Me.ResistanceT.MinValue = 0.0001R
        Me.ResistanceT.ReadOnly = True
        Me.ResistanceT.TabIndex = 725
        Me.ResistanceT.WatermarkText = "Resistance At 20 °C"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(615, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 20)
        Me.Label10.TabIndex = 726
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.Values.Text = "Ohm/km"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel6.TabIndex = 727
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Values.Text = "Supplier"
        '
        'SupplierT
        '
        Me.SupplierT.Border.Class = "TextBoxBorder"
        Me.SupplierT.ForeColor = System.Drawing.Color.Blue
        Me.SupplierT.Location = New System.Drawing.Point(170, 70)
        Me.SupplierT.Name = "SupplierT"
        Me.SupplierT.Size = New System.Drawing.Size(170, 23)
        Me.SupplierT.ReadOnly = True
        Me.SupplierT.TabIndex = 728
        Me.SupplierT.WatermarkText = "Supplier"
        '
        'eDSelectWireG
        '
        Me.eDSelectWireG.Text = "Select Wire"
        Me.eDSelectWireG.ToolTipBody = "Select Wire From Library"
        Me.eDSelectWireG.ToolTipTitle = "dradaRio"
        Me.eDSelectWireG.UniqueName = "5FFDBF34B1CA0A22471779A9BE4967A7"
        '
        'SelectWireG
        '
        Me.SelectWireG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectWireG})
        Me.SelectWireG.HeaderVisibleSecondary = False
        Me.SelectWireG.Location = New System.Drawing.Point(10, 180)
        Me.SelectWireG.Name = "SelectWireG"
        Me.SelectWireG.Size = New System.Drawing.Size(690, 130)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.SelectWireG.Panel.Controls.Add(Me.ConductorMaterialT)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.SelectWireG.Panel.Controls.Add(Me.WireSizeT)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.SelectWireG.Panel.Controls.Add(Me.CurrentRatingT)
        Me.SelectWireG.Panel.Controls.Add(Me.Label9)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.SelectWireG.Panel.Controls.Add(Me.ResistanceT)
        Me.SelectWireG.Panel.Controls.Add(Me.Label10)
        Me.SelectWireG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.SelectWireG.Panel.Controls.Add(Me.SupplierT)
        Me.SelectWireG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectWireG.TabIndex = 729
        Me.SelectWireG.ValuesPrimary.Heading = "Wire"
        Me.SelectWireG.ValuesPrimary.Description = "[Not Selected]"
        Me.SelectWireG.ValuesPrimary.Image = Nothing
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.TabIndex = 730
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.Values.Text = "Circuit Length"
        '
        'CircuitLengthT
        '
        Me.CircuitLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CircuitLengthT.DisplayFormat = "#####0.###"
        Me.CircuitLengthT.ForeColor = System.Drawing.Color.Blue
        Me.CircuitLengthT.Increment = 1.0R
        Me.CircuitLengthT.Location = New System.Drawing.Point(170, 10)
        Me.CircuitLengthT.Name = "CircuitLengthT"
        Me.CircuitLengthT.Size = New System.Drawing.Size(110, 22)
        Me.CircuitLengthT.MaxValue = 100000R
        Me.CircuitLengthT.MinValue = 1R
        Me.CircuitLengthT.TabIndex = 731
        Me.CircuitLengthT.Value = 10R
        Me.CircuitLengthT.WatermarkText = "Circuit Length"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(285, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 20)
        Me.Label12.TabIndex = 732
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.Values.Text = "Mtr"
        '
        'VoltDropCB
        '
        Me.VoltDropCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.VoltDropCB.Image = CType(resources.GetObject("VoltDropCB.Image"), System.Drawing.Image)
        Me.VoltDropCB.Text = ""
        Me.VoltDropCB.ToolTipBody = "Calculate Voltage Drop"
        Me.VoltDropCB.ToolTipTitle = "dradaRio"
        Me.VoltDropCB.UniqueName = "5F550B1AF4A0E053284210C669E1A559"
        '
        'eDCalculationVDG
        '
        Me.eDCalculationVDG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.VoltDropCB})
        Me.eDCalculationVDG.HeaderVisibleSecondary = False
        Me.eDCalculationVDG.Location = New System.Drawing.Point(10, 320)
        Me.eDCalculationVDG.Name = "eDCalculationVDG"
        Me.eDCalculationVDG.Size = New System.Drawing.Size(340, 75)
        Me.eDCalculationVDG.Panel.Controls.Add(Me.Label11)
        Me.eDCalculationVDG.Panel.Controls.Add(Me.CircuitLengthT)
        Me.eDCalculationVDG.Panel.Controls.Add(Me.Label12)
        Me.eDCalculationVDG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationVDG.TabIndex = 733
        Me.eDCalculationVDG.ValuesPrimary.Heading = "Voltage Drop"
        Me.eDCalculationVDG.ValuesPrimary.Image = Nothing
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 20)
        Me.Label13.TabIndex = 734
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.Values.Text = "Permitted Voltage Drop"
        '
        'PermittedVoltDropT
        '
        Me.PermittedVoltDropT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PermittedVoltDropT.DisplayFormat = "#####0.###"
        Me.PermittedVoltDropT.ForeColor = System.Drawing.Color.Blue
        Me.PermittedVoltDropT.Increment = 1.0R
        Me.PermittedVoltDropT.Location = New System.Drawing.Point(170, 10)
        Me.PermittedVoltDropT.Name = "PermittedVoltDropT"
        Me.PermittedVoltDropT.Size = New System.Drawing.Size(110, 22)
        Me.PermittedVoltDropT.MaxValue = 100R
        Me.PermittedVoltDropT.MinValue = 0.01R
        Me.PermittedVoltDropT.TabIndex = 735
        Me.PermittedVoltDropT.Value = 3R
        Me.PermittedVoltDropT.WatermarkText = "Permitted Voltage Drop"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(285, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 20)
        Me.Label15.TabIndex = 736
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.Values.Text = "%"
        '
        'MaxCircuitLengthCB
        '
        Me.MaxCircuitLengthCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.MaxCircuitLengthCB.Image = CType(resources.GetObject("MaxCircuitLengthCB.Image"), System.Drawing.Image)
        Me.MaxCircuitLengthCB.Text = ""
        Me.MaxCircuitLengthCB.ToolTipBody = "Calculate Max Circuit Length"
        Me.MaxCircuitLengthCB.ToolTipTitle = "dradaRio"
        Me.MaxCircuitLengthCB.UniqueName = "F0C13E2F58A5903B7B932C7F71044F1E"
        '
        'eDCalculationLengthG
        '
        Me.eDCalculationLengthG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.MaxCircuitLengthCB})
        Me.eDCalculationLengthG.HeaderVisibleSecondary = False
        Me.eDCalculationLengthG.Location = New System.Drawing.Point(360, 320)
        Me.eDCalculationLengthG.Name = "eDCalculationLengthG"
        Me.eDCalculationLengthG.Size = New System.Drawing.Size(340, 75)
        Me.eDCalculationLengthG.Panel.Controls.Add(Me.Label13)
        Me.eDCalculationLengthG.Panel.Controls.Add(Me.PermittedVoltDropT)
        Me.eDCalculationLengthG.Panel.Controls.Add(Me.Label15)
        Me.eDCalculationLengthG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationLengthG.TabIndex = 737
        Me.eDCalculationLengthG.ValuesPrimary.Heading = "Max Circuit Length"
        Me.eDCalculationLengthG.ValuesPrimary.Image = Nothing
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 20)
        Me.Label16.TabIndex = 738
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.Values.Text = "Load Current"
        '
        'LoadCurrentTT
        '
        Me.LoadCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadCurrentTT.DisplayFormat = "#####0.###"
        Me.LoadCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.LoadCurrentTT.Increment = 1.0R
        Me.LoadCurrentTT.Location = New System.Drawing.Point(170, 10)
        Me.LoadCurrentTT.Name = "LoadCurrentTT"
        Me.LoadCurrentTT.Size = New System.Drawing.Size(110, 22)
        Me.LoadCurrentTT.MaxValue = 1000000R
        Me.LoadCurrentTT.MinValue = 0R
        Me.LoadCurrentTT.ReadOnly = True
        Me.LoadCurrentTT.TabIndex = 739
        Me.LoadCurrentTT.WatermarkText = "Load Current"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(285, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 20)
        Me.Label17.TabIndex = 740
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.Values.Text = "Amp"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(350, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 20)
        Me.Label18.TabIndex = 741
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.Values.Text = "Derated Current"
        '
        'DeratedCurrentTT
        '
        Me.DeratedCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeratedCurrentTT.DisplayFormat = "#####0.###"
        Me.DeratedCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.DeratedCurrentTT.Increment = 1.0R
        Me.DeratedCurrentTT.Location = New System.Drawing.Point(500, 10)
        Me.DeratedCurrentTT.Name = "DeratedCurrentTT"
        Me.DeratedCurrentTT.Size = New System.Drawing.Size(110, 22)
        Me.DeratedCurrentTT.MaxValue = 1000000R
        Me.DeratedCurrentTT.MinValue = 0R
        Me.DeratedCurrentTT.ReadOnly = True
        Me.DeratedCurrentTT.TabIndex = 742
        Me.DeratedCurrentTT.WatermarkText = "Derated Current"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(615, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 20)
        Me.Label19.TabIndex = 743
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.Values.Text = "Amp"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 20)
        Me.Label20.TabIndex = 744
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.Values.Text = "Voltage Drop"
        '
        'VoltageDropPerMtrTT
        '
        Me.VoltageDropPerMtrTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageDropPerMtrTT.DisplayFormat = "#####0.###"
        Me.VoltageDropPerMtrTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageDropPerMtrTT.Increment = 1.0R
        Me.VoltageDropPerMtrTT.Location = New System.Drawing.Point(170, 40)
        Me.VoltageDropPerMtrTT.Name = "VoltageDropPerMtrTT"
        Me.VoltageDropPerMtrTT.Size = New System.Drawing.Size(110, 22)
        Me.VoltageDropPerMtrTT.MaxValue = 1000000R
        Me.VoltageDropPerMtrTT.MinValue = 0R
        Me.VoltageDropPerMtrTT.ReadOnly = True
        Me.VoltageDropPerMtrTT.TabIndex = 745
        Me.VoltageDropPerMtrTT.WatermarkText = "Voltage Drop"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(285, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 20)
        Me.Label21.TabIndex = 746
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.Values.Text = "Volt"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(350, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 20)
        Me.Label22.TabIndex = 747
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.Values.Text = "% Voltage Drop"
        '
        'PercentageVoltageDropTT
        '
        Me.PercentageVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PercentageVoltageDropTT.DisplayFormat = "#####0.###"
        Me.PercentageVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.PercentageVoltageDropTT.Increment = 1.0R
        Me.PercentageVoltageDropTT.Location = New System.Drawing.Point(500, 40)
        Me.PercentageVoltageDropTT.Name = "PercentageVoltageDropTT"
        Me.PercentageVoltageDropTT.Size = New System.Drawing.Size(110, 22)
        Me.PercentageVoltageDropTT.MaxValue = 1000000R
        Me.PercentageVoltageDropTT.MinValue = 0R
        Me.PercentageVoltageDropTT.ReadOnly = True
        Me.PercentageVoltageDropTT.TabIndex = 748
        Me.PercentageVoltageDropTT.WatermarkText = "% Voltage Drop"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(615, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 20)
        Me.Label23.TabIndex = 749
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.Values.Text = "%"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 20)
        Me.Label24.TabIndex = 750
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.Values.Text = "Max Circuit Length"
        '
        'MaxCktLengthTT
        '
        Me.MaxCktLengthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaxCktLengthTT.DisplayFormat = "#####0.###"
        Me.MaxCktLengthTT.ForeColor = System.Drawing.Color.Blue
        Me.MaxCktLengthTT.Increment = 1.0R
        Me.MaxCktLengthTT.Location = New System.Drawing.Point(170, 70)
        Me.MaxCktLengthTT.Name = "MaxCktLengthTT"
        Me.MaxCktLengthTT.Size = New System.Drawing.Size(110, 22)
        Me.MaxCktLengthTT.MaxValue = 100000000R
        Me.MaxCktLengthTT.MinValue = 0R
        Me.MaxCktLengthTT.ReadOnly = True
        Me.MaxCktLengthTT.TabIndex = 751
        Me.MaxCktLengthTT.WatermarkText = "Max Circuit Length"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(285, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 20)
        Me.Label25.TabIndex = 752
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.Values.Text = "Mtr"
        '
        'CalculatedParameterG
        '
        Me.CalculatedParameterG.HeaderVisibleSecondary = False
        Me.CalculatedParameterG.Location = New System.Drawing.Point(10, 405)
        Me.CalculatedParameterG.Name = "CalculatedParameterG"
        Me.CalculatedParameterG.Size = New System.Drawing.Size(690, 130)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label16)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.LoadCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label17)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label18)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.DeratedCurrentTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label19)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label20)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.VoltageDropPerMtrTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label21)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label22)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.PercentageVoltageDropTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label23)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label24)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.MaxCktLengthTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label25)
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.TabIndex = 753
        Me.CalculatedParameterG.ValuesPrimary.Heading = "Calculated Parameters"
        Me.CalculatedParameterG.ValuesPrimary.Image = Nothing
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 20)
        Me.Label26.TabIndex = 754
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.Values.Text = "Reserve Capacity"
        '
        'ReserveCapaAmpTT
        '
        Me.ReserveCapaAmpTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReserveCapaAmpTT.DisplayFormat = "#####0.###"
        Me.ReserveCapaAmpTT.ForeColor = System.Drawing.Color.Blue
        Me.ReserveCapaAmpTT.Increment = 1.0R
        Me.ReserveCapaAmpTT.Location = New System.Drawing.Point(170, 10)
        Me.ReserveCapaAmpTT.Name = "ReserveCapaAmpTT"
        Me.ReserveCapaAmpTT.Size = New System.Drawing.Size(110, 22)
        Me.ReserveCapaAmpTT.MaxValue = 1000000R
        Me.ReserveCapaAmpTT.MinValue = -1000000R
        Me.ReserveCapaAmpTT.ReadOnly = True
        Me.ReserveCapaAmpTT.TabIndex = 755
        Me.ReserveCapaAmpTT.WatermarkText = "Reserve Capacity"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(285, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 20)
        Me.Label27.TabIndex = 756
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.Values.Text = "Amp"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(350, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 20)
        Me.Label28.TabIndex = 757
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.Values.Text = ""
        '
        'ReserveCapaPerTT
        '
        Me.ReserveCapaPerTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReserveCapaPerTT.DisplayFormat = "#####0.###"
        Me.ReserveCapaPerTT.ForeColor = System.Drawing.Color.Blue
        Me.ReserveCapaPerTT.Increment = 1.0R
        Me.ReserveCapaPerTT.Location = New System.Drawing.Point(370, 10)
        Me.ReserveCapaPerTT.Name = "ReserveCapaPerTT"
        Me.ReserveCapaPerTT.Size = New System.Drawing.Size(110, 22)
        Me.ReserveCapaPerTT.MaxValue = 1000R
        Me.ReserveCapaPerTT.MinValue = -1000R
        Me.ReserveCapaPerTT.ReadOnly = True
        Me.ReserveCapaPerTT.TabIndex = 758
        Me.ReserveCapaPerTT.WatermarkText = "Reserve Capacity %"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(485, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 20)
        Me.Label29.TabIndex = 759
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label29.Values.Text = "%"
        '
        'ReserveCapaWTT
        '
        Me.ReserveCapaWTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReserveCapaWTT.DisplayFormat = "#####0.###"
        Me.ReserveCapaWTT.ForeColor = System.Drawing.Color.Blue
        Me.ReserveCapaWTT.Increment = 1.0R
        Me.ReserveCapaWTT.Location = New System.Drawing.Point(520, 10)
        Me.ReserveCapaWTT.Name = "ReserveCapaWTT"
        Me.ReserveCapaWTT.Size = New System.Drawing.Size(110, 22)
        Me.ReserveCapaWTT.MaxValue = 1000000000000.0R
        Me.ReserveCapaWTT.MinValue = -1000000000000.0R
        Me.ReserveCapaWTT.ReadOnly = True
        Me.ReserveCapaWTT.TabIndex = 760
        Me.ReserveCapaWTT.WatermarkText = "Reserve Capacity W"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(635, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 20)
        Me.Label30.TabIndex = 761
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.Values.Text = "W"
        '
        'ReserveCapacityG
        '
        Me.ReserveCapacityG.HeaderVisibleSecondary = False
        Me.ReserveCapacityG.Location = New System.Drawing.Point(10, 545)
        Me.ReserveCapacityG.Name = "ReserveCapacityG"
        Me.ReserveCapacityG.Size = New System.Drawing.Size(690, 75)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.Label26)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.ReserveCapaAmpTT)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.Label27)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.Label28)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.ReserveCapaPerTT)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.Label29)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.ReserveCapaWTT)
        Me.ReserveCapacityG.Panel.Controls.Add(Me.Label30)
        Me.ReserveCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ReserveCapacityG.TabIndex = 762
        Me.ReserveCapacityG.ValuesPrimary.Heading = "Reserve Capacity"
        Me.ReserveCapacityG.ValuesPrimary.Image = Nothing
        '
        'ProjectNameT
        '
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.Location = New System.Drawing.Point(110, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.Size = New System.Drawing.Size(570, 23)
        Me.ProjectNameT.TabIndex = 763
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(95, 20)
        Me.eDKLProjectName.TabIndex = 764
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Values.Text = "Project"
        '
        'DesignByT
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(110, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.Size = New System.Drawing.Size(570, 23)
        Me.DesignByT.TabIndex = 765
        Me.DesignByT.WatermarkText = "Designed By"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedBy.TabIndex = 766
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Values.Text = "Designed By"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.DesignIDT.Location = New System.Drawing.Point(110, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.Size = New System.Drawing.Size(570, 23)
        Me.DesignIDT.TabIndex = 767
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedID.TabIndex = 768
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.EquipmentIDT.Location = New System.Drawing.Point(110, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.Size = New System.Drawing.Size(570, 23)
        Me.EquipmentIDT.TabIndex = 769
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLEquipmentID.TabIndex = 770
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(110, 130)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionNoT.TabIndex = 771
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
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRevisionNo.TabIndex = 772
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionDateT.Location = New System.Drawing.Point(110, 160)
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.TabIndex = 773
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRevisionDate.TabIndex = 774
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.RemarksT.Location = New System.Drawing.Point(110, 190)
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.Size = New System.Drawing.Size(570, 23)
        Me.RemarksT.TabIndex = 775
        Me.RemarksT.WatermarkText = "Remarks"
        Me.RemarksT.Multiline = True
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRemarks.TabIndex = 776
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'SaveB
        '
        Me.SaveB.Text = "Save"
        Me.SaveB.ToolTipBody = "Save Calculation"
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "88B34DF7A9B0212F4BC2D4A742247970"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        Me.ProjectDetailsG.Size = New System.Drawing.Size(690, 540)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.TabIndex = 777
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'OpenB
        '
        Me.OpenB.Text = "Open"
        Me.OpenB.ToolTipBody = "Open Calculation"
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "3AB135B18355A0DBCF7D3C3930B4647A"
        '
        'ReportB
        '
        Me.ReportB.Text = "Report"
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "DA42BE4A2F3CA8D77CC036B6C8DC09D0"
        '
        'DeleteB
        '
        Me.DeleteB.Text = "Delete"
        Me.DeleteB.ToolTipBody = "Delete Calculation"
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "3B99934E796A0B01737BF926B6642238"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Text = "Copy"
        Me.CreateCopyB.ToolTipBody = "Create Copy Of Calculation"
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "65FD899AE2F67F00B5CDE4784E572F67"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.TabIndex = 778
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        Me.StoredCalculationG.Size = New System.Drawing.Size(690, 540)
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.TabIndex = 779
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        '
        'eDWireDataGrid
        '
        Me.eDWireDataGrid.AllowUserToAddRows = False
        Me.eDWireDataGrid.AllowUserToDeleteRows = False
        Me.eDWireDataGrid.ContextMenuStrip = Me.eDCM
        Me.eDWireDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDWireDataGrid.MultiSelect = False
        Me.eDWireDataGrid.Name = "eDWireDataGrid"
        Me.eDWireDataGrid.ReadOnly = True
        Me.eDWireDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDWireDataGrid.TabIndex = 780
        '
        'eDCM
        '
        Me.eDCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSelectB, Me.eDFilterB})
        Me.eDCM.Name = "eDCM"
        '
        'eDSelectB
        '
        Me.eDSelectB.Name = "eDSelectB"
        Me.eDSelectB.Text = "Select Wire"
        '
        'eDFilterB
        '
        Me.eDFilterB.Name = "eDFilterB"
        Me.eDFilterB.Text = "Filter Wires"
        '
        'InputTabT
        '
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.SelectWireG)
        Me.InputTabT.Controls.Add(Me.eDCalculationVDG)
        Me.InputTabT.Controls.Add(Me.eDCalculationLengthG)
        Me.InputTabT.Controls.Add(Me.CalculatedParameterG)
        Me.InputTabT.Controls.Add(Me.ReserveCapacityG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(710, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "153304C7668123AED26DDE5A125C9AC6"
        '
        'SavedTabT
        '
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(710, 560)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "ED4B1BA34051066E45F5DEC0BD2BF2D9"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(710, 560)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "DCABA8FFCC7778ACBD146D0F2669CCA6"
        '
        'T1TabT
        '
        Me.T1TabT.Controls.Add(Me.eDWireDataGrid)
        Me.T1TabT.Flags = 65534
        Me.T1TabT.LastVisibleSet = True
        Me.T1TabT.Name = "T1TabT"
        Me.T1TabT.Size = New System.Drawing.Size(710, 560)
        Me.T1TabT.Text = ""
        Me.T1TabT.ToolTipBody = "Select Wire"
        Me.T1TabT.ToolTipTitle = "dradaRio"
        Me.T1TabT.UniqueName = "B9F29E6CE95059BE06660C9B4FB8F4A8"
        Me.T1TabT.Visible = False
        '
        'eDTabControl
        '
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.T1TabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(900, 640)
        Me.eDTabControl.TabIndex = 781
        '
        'ResultB
        '
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "2815ECD559C49626301B0E2C9A6693F8"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Show Tooltips"
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "4FB7FD427DEAACD39F89F010EFCC7932"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Support"
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "FBC964D4FA985C943B4AB832D6E66F1E"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Scratch Work"
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "33542E0359E060E5DF7A396C26F141A5"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Scratch Work"
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "47EEF922AE936B8DE9CAB1358912EE17"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        '
        'eDFlyOut
        '
        Me.eDFlyOut.TargetControl = Me.CalculatedParameterG
        '
        'eDWiringVoltageDropF
        '
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSuperToolTipB, Me.eDSupportB, Me.eDSaveProject, Me.eDOpenProject})
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.eDTabControl)
        Me.Name = "eDWiringVoltageDropF"
        Me.Text = "Circuit Wiring Loading And Voltage Drop"
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        Me.SelectWireG.Panel.ResumeLayout(False)
        Me.SelectWireG.ResumeLayout(False)
        Me.eDCalculationVDG.Panel.ResumeLayout(False)
        Me.eDCalculationVDG.ResumeLayout(False)
        Me.eDCalculationLengthG.Panel.ResumeLayout(False)
        Me.eDCalculationLengthG.ResumeLayout(False)
        Me.CalculatedParameterG.Panel.ResumeLayout(False)
        Me.CalculatedParameterG.ResumeLayout(False)
        Me.ReserveCapacityG.Panel.ResumeLayout(False)
        Me.ReserveCapacityG.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        Me.InputTabT.ResumeLayout(False)
        Me.SavedTabT.ResumeLayout(False)
        Me.RetrieveTabT.ResumeLayout(False)
        Me.T1TabT.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
