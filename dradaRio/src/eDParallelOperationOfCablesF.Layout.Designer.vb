Partial Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the parallel-cables form: cable configuration and the two cables on the input page,
    'save and retrieve pages, and the cable-selection grid that the form moves into its pop-up.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDParallelOperationOfCablesF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.CableConfigurationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PhaseConductorT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingVoltageT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InsulationTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CoreT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InstalationMethodT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingLoadT = New DevComponents.Editors.DoubleInput()
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingPFT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FullLoadCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Cable1G = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SelectCable1BS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1CablesizeT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1RatedCurrentT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1CableImpedanceT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1CurrentSharingPTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1CurrentSharingAMPTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB1CableLoadingTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Cable2G = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SelectCable2BS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2CablesizeT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2RatedCurrentT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2CableImpedanceT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2CurrentSharingPTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2CurrentSharingAMPTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CB2CableLoadingTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Page1TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SelectCableG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSelectDataGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FromLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ToLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhaseConductorMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Insulation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SavedTabT.SuspendLayout()
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RetrieveTabT.SuspendLayout()
        CType(Me.CableConfigurationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableConfigurationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CableConfigurationG.Panel.SuspendLayout()
        Me.CableConfigurationG.SuspendLayout()
        CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullLoadCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cable1G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cable1G.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cable1G.Panel.SuspendLayout()
        Me.Cable1G.SuspendLayout()
        CType(Me.CB1CablesizeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB1RatedCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB1CableImpedanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB1CurrentSharingPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB1CurrentSharingAMPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB1CableLoadingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cable2G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cable2G.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cable2G.Panel.SuspendLayout()
        Me.Cable2G.SuspendLayout()
        CType(Me.CB2CablesizeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB2RatedCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB2CableImpedanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB2CurrentSharingPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB2CurrentSharingAMPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB2CableLoadingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page1TabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Page1TabT.SuspendLayout()
        CType(Me.SelectCableG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectCableG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectCableG.Panel.SuspendLayout()
        Me.SelectCableG.SuspendLayout()
        CType(Me.eDSelectDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabHighProfile
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(760, 560)
        Me.eDTabControl.TabIndex = 601
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "E6BA40081BB831D18FAC69A09EF67583"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.CableConfigurationG)
        Me.InputTabT.Controls.Add(Me.Cable1G)
        Me.InputTabT.Controls.Add(Me.Cable2G)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(710, 558)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "19473C98C0B3DAAF0CBBC2AB252B5B54"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(710, 558)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "CA47A86287921BD2E26E01BC023791C4"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(710, 558)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "3B42102D2BA01C7FE407DEB1760E387E"
        '
        'CableConfigurationG
        '
        Me.CableConfigurationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.CableConfigurationG.HeaderVisibleSecondary = False
        Me.CableConfigurationG.Location = New System.Drawing.Point(10, 10)
        Me.CableConfigurationG.Name = "CableConfigurationG"
        '
        'CableConfigurationG.Panel
        '
        Me.CableConfigurationG.Panel.Controls.Add(Me.Label11)
        Me.CableConfigurationG.Panel.Controls.Add(Me.PhaseConductorT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CableConfigurationG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel33)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.CableConfigurationG.Panel.Controls.Add(Me.InsulationTypeT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.CableConfigurationG.Panel.Controls.Add(Me.CoreT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.CableConfigurationG.Panel.Controls.Add(Me.InstalationMethodT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CableConfigurationG.Panel.Controls.Add(Me.OperatingLoadT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.UnitT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CableConfigurationG.Panel.Controls.Add(Me.OperatingPFT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.CableConfigurationG.Panel.Controls.Add(Me.PhaseT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.CableConfigurationG.Panel.Controls.Add(Me.FullLoadCurrentTT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.Label75)
        Me.CableConfigurationG.Size = New System.Drawing.Size(690, 190)
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationG.TabIndex = 602
        Me.CableConfigurationG.ValuesPrimary.Heading = "Cable Configuration"
        Me.CableConfigurationG.ValuesPrimary.Image = Nothing
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 20)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 603
        Me.Label11.Values.Text = "Phase Conductor"
        '
        'PhaseConductorT
        '
        Me.PhaseConductorT.DisplayMember = "Text"
        Me.PhaseConductorT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorT, True)
        Me.PhaseConductorT.ItemHeight = 17
        Me.PhaseConductorT.Location = New System.Drawing.Point(150, 10)
        Me.PhaseConductorT.Name = "PhaseConductorT"
        Me.PhaseConductorT.Size = New System.Drawing.Size(170, 23)
        Me.PhaseConductorT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PhaseConductorT.TabIndex = 604
        Me.PhaseConductorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorT.WatermarkText = "Phase Conductor Material"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(360, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 605
        Me.KryptonLabel1.Values.Text = "Operating Voltage"
        '
        'OperatingVoltageT
        '
        Me.OperatingVoltageT.DisplayMember = "Text"
        Me.OperatingVoltageT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OperatingVoltageT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperatingVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.OperatingVoltageT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageT, True)
        Me.OperatingVoltageT.ItemHeight = 17
        Me.OperatingVoltageT.Location = New System.Drawing.Point(500, 10)
        Me.OperatingVoltageT.Name = "OperatingVoltageT"
        Me.OperatingVoltageT.Size = New System.Drawing.Size(110, 23)
        Me.OperatingVoltageT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OperatingVoltageT.TabIndex = 606
        Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageT.WatermarkText = "Operating Voltage"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel33.Location = New System.Drawing.Point(615, 10)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 607
        Me.KryptonLabel33.Values.Text = "V"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 608
        Me.KryptonLabel2.Values.Text = "Insulation Type"
        '
        'InsulationTypeT
        '
        Me.InsulationTypeT.DisplayMember = "Text"
        Me.InsulationTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeT, True)
        Me.InsulationTypeT.ItemHeight = 17
        Me.InsulationTypeT.Location = New System.Drawing.Point(150, 40)
        Me.InsulationTypeT.Name = "InsulationTypeT"
        Me.InsulationTypeT.Size = New System.Drawing.Size(170, 23)
        Me.InsulationTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InsulationTypeT.TabIndex = 609
        Me.InsulationTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeT.WatermarkText = "Insulation Type"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(360, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 610
        Me.KryptonLabel3.Values.Text = "Core"
        '
        'CoreT
        '
        Me.CoreT.DisplayMember = "Text"
        Me.CoreT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.ForeColor = System.Drawing.Color.Blue
        Me.CoreT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreT, True)
        Me.CoreT.ItemHeight = 17
        Me.CoreT.Location = New System.Drawing.Point(500, 40)
        Me.CoreT.Name = "CoreT"
        Me.CoreT.Size = New System.Drawing.Size(110, 23)
        Me.CoreT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CoreT.TabIndex = 611
        Me.CoreT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreT.WatermarkText = "Cores"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 612
        Me.KryptonLabel4.Values.Text = "Installation Method"
        '
        'InstalationMethodT
        '
        Me.InstalationMethodT.DisplayMember = "Text"
        Me.InstalationMethodT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InstalationMethodT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InstalationMethodT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationMethodT.ForeColor = System.Drawing.Color.Blue
        Me.InstalationMethodT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InstalationMethodT, True)
        Me.InstalationMethodT.ItemHeight = 17
        Me.InstalationMethodT.Items.AddRange(New Object() {Me.ComboItem8, Me.ComboItem9, Me.ComboItem10})
        Me.InstalationMethodT.Location = New System.Drawing.Point(150, 70)
        Me.InstalationMethodT.Name = "InstalationMethodT"
        Me.InstalationMethodT.Size = New System.Drawing.Size(170, 23)
        Me.InstalationMethodT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InstalationMethodT.TabIndex = 613
        Me.InstalationMethodT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InstalationMethodT.WatermarkText = "Installation Method"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Ground"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Duct"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Air"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(360, 70)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 614
        Me.KryptonLabel5.Values.Text = "Operating Load"
        '
        'OperatingLoadT
        '
        '
        '
        '
        Me.OperatingLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingLoadT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingLoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingLoadT.DisplayFormat = "#####0.###"
        Me.OperatingLoadT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.OperatingLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingLoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingLoadT, True)
        Me.OperatingLoadT.Increment = 1.0R
        Me.OperatingLoadT.Location = New System.Drawing.Point(500, 70)
        Me.OperatingLoadT.MaxValue = 1000000R
        Me.OperatingLoadT.MinValue = 0.001R
        Me.OperatingLoadT.Name = "OperatingLoadT"
        Me.OperatingLoadT.Size = New System.Drawing.Size(110, 22)
        Me.OperatingLoadT.TabIndex = 615
        Me.OperatingLoadT.Value = 100R
        Me.OperatingLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingLoadT.WatermarkText = "Operating Load"
        '
        'UnitT
        '
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.UnitT.Location = New System.Drawing.Point(615, 70)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(70, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.UnitT.TabIndex = 616
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkText = "Unit"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "KW"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "KVA"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "KVAR"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "HP"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "AMP"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 617
        Me.KryptonLabel6.Values.Text = "Operating PF"
        '
        'OperatingPFT
        '
        '
        '
        '
        Me.OperatingPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingPFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingPFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingPFT.DisplayFormat = "0.###"
        Me.OperatingPFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.OperatingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingPFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingPFT, True)
        Me.OperatingPFT.Increment = 0.01R
        Me.OperatingPFT.Location = New System.Drawing.Point(150, 100)
        Me.OperatingPFT.MaxValue = 1R
        Me.OperatingPFT.MinValue = 0.1R
        Me.OperatingPFT.Name = "OperatingPFT"
        Me.OperatingPFT.Size = New System.Drawing.Size(110, 22)
        Me.OperatingPFT.TabIndex = 618
        Me.OperatingPFT.Value = 0.85R
        Me.OperatingPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingPFT.WatermarkText = "Operating Power Factor"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(360, 100)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 619
        Me.KryptonLabel7.Values.Text = "Phase"
        '
        'PhaseT
        '
        Me.PhaseT.DisplayMember = "Text"
        Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseT, True)
        Me.PhaseT.ItemHeight = 17
        Me.PhaseT.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem7})
        Me.PhaseT.Location = New System.Drawing.Point(500, 100)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PhaseT.TabIndex = 620
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkText = "Phase"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "1"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "3"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 621
        Me.KryptonLabel8.Values.Text = "Full Load Current"
        '
        'FullLoadCurrentTT
        '
        '
        '
        '
        Me.FullLoadCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FullLoadCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FullLoadCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FullLoadCurrentTT.DisplayFormat = "#####0.##"
        Me.FullLoadCurrentTT.Enabled = False
        Me.FullLoadCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullLoadCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FullLoadCurrentTT, True)
        Me.FullLoadCurrentTT.Increment = 1.0R
        Me.FullLoadCurrentTT.Location = New System.Drawing.Point(150, 130)
        Me.FullLoadCurrentTT.Name = "FullLoadCurrentTT"
        Me.FullLoadCurrentTT.Size = New System.Drawing.Size(110, 22)
        Me.FullLoadCurrentTT.TabIndex = 622
        Me.FullLoadCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FullLoadCurrentTT.WatermarkText = "Full Load Current"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(265, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 20)
        Me.Label75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.TabIndex = 623
        Me.Label75.Values.Text = "A"
        '
        'Cable1G
        '
        Me.Cable1G.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SelectCable1BS})
        Me.Cable1G.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.Cable1G.HeaderVisibleSecondary = False
        Me.Cable1G.Location = New System.Drawing.Point(10, 210)
        Me.Cable1G.Name = "Cable1G"
        '
        'Cable1G.Panel
        '
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel9)
        Me.Cable1G.Panel.Controls.Add(Me.CB1CablesizeT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel21)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel10)
        Me.Cable1G.Panel.Controls.Add(Me.CB1RatedCurrentT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel22)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel11)
        Me.Cable1G.Panel.Controls.Add(Me.CB1CableImpedanceT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel23)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel12)
        Me.Cable1G.Panel.Controls.Add(Me.CB1CurrentSharingPTT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel24)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel13)
        Me.Cable1G.Panel.Controls.Add(Me.CB1CurrentSharingAMPTT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel25)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel14)
        Me.Cable1G.Panel.Controls.Add(Me.CB1CableLoadingTT)
        Me.Cable1G.Panel.Controls.Add(Me.KryptonLabel26)
        Me.Cable1G.Size = New System.Drawing.Size(340, 230)
        Me.Cable1G.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.Cable1G.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cable1G.TabIndex = 624
        Me.Cable1G.ValuesPrimary.Heading = "Cable 1"
        Me.Cable1G.ValuesPrimary.Image = Nothing
        '
        'SelectCable1BS
        '
        Me.SelectCable1BS.ToolTipBody = "Select Cable 1 From Library"
        Me.SelectCable1BS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SelectCable1BS.ToolTipTitle = "dradaRio"
        Me.SelectCable1BS.UniqueName = "3E798C39424C5ADAEA1105BC3879512E"
        Me.SelectCable1BS.Text = "Select Cable"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 625
        Me.KryptonLabel9.Values.Text = "Cable Size"
        '
        'CB1CablesizeT
        '
        '
        '
        '
        Me.CB1CablesizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1CablesizeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1CablesizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB1CablesizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1CablesizeT.DisplayFormat = "#####0.##"
        Me.CB1CablesizeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB1CablesizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1CablesizeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1CablesizeT, True)
        Me.CB1CablesizeT.Increment = 1.0R
        Me.CB1CablesizeT.Location = New System.Drawing.Point(140, 10)
        Me.CB1CablesizeT.MaxValue = 1000R
        Me.CB1CablesizeT.MinValue = 1.5R
        Me.CB1CablesizeT.Name = "CB1CablesizeT"
        Me.CB1CablesizeT.Size = New System.Drawing.Size(110, 22)
        Me.CB1CablesizeT.TabIndex = 626
        Me.CB1CablesizeT.Value = 240R
        Me.CB1CablesizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1CablesizeT.WatermarkText = "Cable Size"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(255, 10)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 627
        Me.KryptonLabel21.Values.Text = "sq mm"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 628
        Me.KryptonLabel10.Values.Text = "Rated Current"
        '
        'CB1RatedCurrentT
        '
        '
        '
        '
        Me.CB1RatedCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1RatedCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1RatedCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB1RatedCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1RatedCurrentT.DisplayFormat = "#####0.##"
        Me.CB1RatedCurrentT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB1RatedCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1RatedCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1RatedCurrentT, True)
        Me.CB1RatedCurrentT.Increment = 1.0R
        Me.CB1RatedCurrentT.Location = New System.Drawing.Point(140, 40)
        Me.CB1RatedCurrentT.MaxValue = 5000R
        Me.CB1RatedCurrentT.MinValue = 1R
        Me.CB1RatedCurrentT.Name = "CB1RatedCurrentT"
        Me.CB1RatedCurrentT.Size = New System.Drawing.Size(110, 22)
        Me.CB1RatedCurrentT.TabIndex = 629
        Me.CB1RatedCurrentT.Value = 400R
        Me.CB1RatedCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1RatedCurrentT.WatermarkText = "Rated Current"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel22.Location = New System.Drawing.Point(255, 40)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 630
        Me.KryptonLabel22.Values.Text = "A"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 631
        Me.KryptonLabel11.Values.Text = "Cable Impedance"
        '
        'CB1CableImpedanceT
        '
        '
        '
        '
        Me.CB1CableImpedanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1CableImpedanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1CableImpedanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB1CableImpedanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1CableImpedanceT.DisplayFormat = "###0.#####"
        Me.CB1CableImpedanceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB1CableImpedanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1CableImpedanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1CableImpedanceT, True)
        Me.CB1CableImpedanceT.Increment = 0.001R
        Me.CB1CableImpedanceT.Location = New System.Drawing.Point(140, 70)
        Me.CB1CableImpedanceT.MaxValue = 100R
        Me.CB1CableImpedanceT.MinValue = 0.0001R
        Me.CB1CableImpedanceT.Name = "CB1CableImpedanceT"
        Me.CB1CableImpedanceT.Size = New System.Drawing.Size(110, 22)
        Me.CB1CableImpedanceT.TabIndex = 632
        Me.CB1CableImpedanceT.Value = 0.1R
        Me.CB1CableImpedanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1CableImpedanceT.WatermarkText = "Cable Impedance"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel23.Location = New System.Drawing.Point(255, 70)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 633
        Me.KryptonLabel23.Values.Text = "Ohm/km"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 634
        Me.KryptonLabel12.Values.Text = "Current Sharing"
        '
        'CB1CurrentSharingPTT
        '
        '
        '
        '
        Me.CB1CurrentSharingPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1CurrentSharingPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1CurrentSharingPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1CurrentSharingPTT.DisplayFormat = "##0.##"
        Me.CB1CurrentSharingPTT.Enabled = False
        Me.CB1CurrentSharingPTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1CurrentSharingPTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1CurrentSharingPTT, True)
        Me.CB1CurrentSharingPTT.Increment = 1.0R
        Me.CB1CurrentSharingPTT.Location = New System.Drawing.Point(140, 100)
        Me.CB1CurrentSharingPTT.Name = "CB1CurrentSharingPTT"
        Me.CB1CurrentSharingPTT.Size = New System.Drawing.Size(110, 22)
        Me.CB1CurrentSharingPTT.TabIndex = 635
        Me.CB1CurrentSharingPTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1CurrentSharingPTT.WatermarkText = "Current Sharing"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel24.Location = New System.Drawing.Point(255, 100)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 636
        Me.KryptonLabel24.Values.Text = "%"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 637
        Me.KryptonLabel13.Values.Text = "Current Sharing"
        '
        'CB1CurrentSharingAMPTT
        '
        '
        '
        '
        Me.CB1CurrentSharingAMPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1CurrentSharingAMPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1CurrentSharingAMPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1CurrentSharingAMPTT.DisplayFormat = "#####0.##"
        Me.CB1CurrentSharingAMPTT.Enabled = False
        Me.CB1CurrentSharingAMPTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1CurrentSharingAMPTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1CurrentSharingAMPTT, True)
        Me.CB1CurrentSharingAMPTT.Increment = 1.0R
        Me.CB1CurrentSharingAMPTT.Location = New System.Drawing.Point(140, 130)
        Me.CB1CurrentSharingAMPTT.Name = "CB1CurrentSharingAMPTT"
        Me.CB1CurrentSharingAMPTT.Size = New System.Drawing.Size(110, 22)
        Me.CB1CurrentSharingAMPTT.TabIndex = 638
        Me.CB1CurrentSharingAMPTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1CurrentSharingAMPTT.WatermarkText = "Current Sharing"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel25.Location = New System.Drawing.Point(255, 130)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 639
        Me.KryptonLabel25.Values.Text = "A"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 640
        Me.KryptonLabel14.Values.Text = "Cable Loading"
        '
        'CB1CableLoadingTT
        '
        '
        '
        '
        Me.CB1CableLoadingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB1CableLoadingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB1CableLoadingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB1CableLoadingTT.DisplayFormat = "##0.##"
        Me.CB1CableLoadingTT.Enabled = False
        Me.CB1CableLoadingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1CableLoadingTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB1CableLoadingTT, True)
        Me.CB1CableLoadingTT.Increment = 1.0R
        Me.CB1CableLoadingTT.Location = New System.Drawing.Point(140, 160)
        Me.CB1CableLoadingTT.Name = "CB1CableLoadingTT"
        Me.CB1CableLoadingTT.Size = New System.Drawing.Size(110, 22)
        Me.CB1CableLoadingTT.TabIndex = 641
        Me.CB1CableLoadingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB1CableLoadingTT.WatermarkText = "Cable Loading"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel26.Location = New System.Drawing.Point(255, 160)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 642
        Me.KryptonLabel26.Values.Text = "%"
        '
        'Cable2G
        '
        Me.Cable2G.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SelectCable2BS})
        Me.Cable2G.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.Cable2G.HeaderVisibleSecondary = False
        Me.Cable2G.Location = New System.Drawing.Point(360, 210)
        Me.Cable2G.Name = "Cable2G"
        '
        'Cable2G.Panel
        '
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel15)
        Me.Cable2G.Panel.Controls.Add(Me.CB2CablesizeT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel27)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel16)
        Me.Cable2G.Panel.Controls.Add(Me.CB2RatedCurrentT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel28)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel17)
        Me.Cable2G.Panel.Controls.Add(Me.CB2CableImpedanceT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel29)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel18)
        Me.Cable2G.Panel.Controls.Add(Me.CB2CurrentSharingPTT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel30)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel19)
        Me.Cable2G.Panel.Controls.Add(Me.CB2CurrentSharingAMPTT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel31)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel20)
        Me.Cable2G.Panel.Controls.Add(Me.CB2CableLoadingTT)
        Me.Cable2G.Panel.Controls.Add(Me.KryptonLabel32)
        Me.Cable2G.Size = New System.Drawing.Size(340, 230)
        Me.Cable2G.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.Cable2G.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cable2G.TabIndex = 643
        Me.Cable2G.ValuesPrimary.Heading = "Cable 2"
        Me.Cable2G.ValuesPrimary.Image = Nothing
        '
        'SelectCable2BS
        '
        Me.SelectCable2BS.ToolTipBody = "Select Cable 2 From Library"
        Me.SelectCable2BS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SelectCable2BS.ToolTipTitle = "dradaRio"
        Me.SelectCable2BS.UniqueName = "E0E05B88127E9454700F0C20C1EFEC77"
        Me.SelectCable2BS.Text = "Select Cable"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 644
        Me.KryptonLabel15.Values.Text = "Cable Size"
        '
        'CB2CablesizeT
        '
        '
        '
        '
        Me.CB2CablesizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2CablesizeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2CablesizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB2CablesizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2CablesizeT.DisplayFormat = "#####0.##"
        Me.CB2CablesizeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB2CablesizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2CablesizeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2CablesizeT, True)
        Me.CB2CablesizeT.Increment = 1.0R
        Me.CB2CablesizeT.Location = New System.Drawing.Point(140, 10)
        Me.CB2CablesizeT.MaxValue = 1000R
        Me.CB2CablesizeT.MinValue = 1.5R
        Me.CB2CablesizeT.Name = "CB2CablesizeT"
        Me.CB2CablesizeT.Size = New System.Drawing.Size(110, 22)
        Me.CB2CablesizeT.TabIndex = 645
        Me.CB2CablesizeT.Value = 240R
        Me.CB2CablesizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2CablesizeT.WatermarkText = "Cable Size"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel27.Location = New System.Drawing.Point(255, 10)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 646
        Me.KryptonLabel27.Values.Text = "sq mm"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 647
        Me.KryptonLabel16.Values.Text = "Rated Current"
        '
        'CB2RatedCurrentT
        '
        '
        '
        '
        Me.CB2RatedCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2RatedCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2RatedCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB2RatedCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2RatedCurrentT.DisplayFormat = "#####0.##"
        Me.CB2RatedCurrentT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB2RatedCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2RatedCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2RatedCurrentT, True)
        Me.CB2RatedCurrentT.Increment = 1.0R
        Me.CB2RatedCurrentT.Location = New System.Drawing.Point(140, 40)
        Me.CB2RatedCurrentT.MaxValue = 5000R
        Me.CB2RatedCurrentT.MinValue = 1R
        Me.CB2RatedCurrentT.Name = "CB2RatedCurrentT"
        Me.CB2RatedCurrentT.Size = New System.Drawing.Size(110, 22)
        Me.CB2RatedCurrentT.TabIndex = 648
        Me.CB2RatedCurrentT.Value = 400R
        Me.CB2RatedCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2RatedCurrentT.WatermarkText = "Rated Current"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel28.Location = New System.Drawing.Point(255, 40)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 649
        Me.KryptonLabel28.Values.Text = "A"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 650
        Me.KryptonLabel17.Values.Text = "Cable Impedance"
        '
        'CB2CableImpedanceT
        '
        '
        '
        '
        Me.CB2CableImpedanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2CableImpedanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2CableImpedanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CB2CableImpedanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2CableImpedanceT.DisplayFormat = "###0.#####"
        Me.CB2CableImpedanceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.CB2CableImpedanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2CableImpedanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2CableImpedanceT, True)
        Me.CB2CableImpedanceT.Increment = 0.001R
        Me.CB2CableImpedanceT.Location = New System.Drawing.Point(140, 70)
        Me.CB2CableImpedanceT.MaxValue = 100R
        Me.CB2CableImpedanceT.MinValue = 0.0001R
        Me.CB2CableImpedanceT.Name = "CB2CableImpedanceT"
        Me.CB2CableImpedanceT.Size = New System.Drawing.Size(110, 22)
        Me.CB2CableImpedanceT.TabIndex = 651
        Me.CB2CableImpedanceT.Value = 0.1R
        Me.CB2CableImpedanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2CableImpedanceT.WatermarkText = "Cable Impedance"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel29.Location = New System.Drawing.Point(255, 70)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 652
        Me.KryptonLabel29.Values.Text = "Ohm/km"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 653
        Me.KryptonLabel18.Values.Text = "Current Sharing"
        '
        'CB2CurrentSharingPTT
        '
        '
        '
        '
        Me.CB2CurrentSharingPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2CurrentSharingPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2CurrentSharingPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2CurrentSharingPTT.DisplayFormat = "##0.##"
        Me.CB2CurrentSharingPTT.Enabled = False
        Me.CB2CurrentSharingPTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2CurrentSharingPTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2CurrentSharingPTT, True)
        Me.CB2CurrentSharingPTT.Increment = 1.0R
        Me.CB2CurrentSharingPTT.Location = New System.Drawing.Point(140, 100)
        Me.CB2CurrentSharingPTT.Name = "CB2CurrentSharingPTT"
        Me.CB2CurrentSharingPTT.Size = New System.Drawing.Size(110, 22)
        Me.CB2CurrentSharingPTT.TabIndex = 654
        Me.CB2CurrentSharingPTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2CurrentSharingPTT.WatermarkText = "Current Sharing"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel30.Location = New System.Drawing.Point(255, 100)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.TabIndex = 655
        Me.KryptonLabel30.Values.Text = "%"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 656
        Me.KryptonLabel19.Values.Text = "Current Sharing"
        '
        'CB2CurrentSharingAMPTT
        '
        '
        '
        '
        Me.CB2CurrentSharingAMPTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2CurrentSharingAMPTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2CurrentSharingAMPTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2CurrentSharingAMPTT.DisplayFormat = "#####0.##"
        Me.CB2CurrentSharingAMPTT.Enabled = False
        Me.CB2CurrentSharingAMPTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2CurrentSharingAMPTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2CurrentSharingAMPTT, True)
        Me.CB2CurrentSharingAMPTT.Increment = 1.0R
        Me.CB2CurrentSharingAMPTT.Location = New System.Drawing.Point(140, 130)
        Me.CB2CurrentSharingAMPTT.Name = "CB2CurrentSharingAMPTT"
        Me.CB2CurrentSharingAMPTT.Size = New System.Drawing.Size(110, 22)
        Me.CB2CurrentSharingAMPTT.TabIndex = 657
        Me.CB2CurrentSharingAMPTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2CurrentSharingAMPTT.WatermarkText = "Current Sharing"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel31.Location = New System.Drawing.Point(255, 130)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 658
        Me.KryptonLabel31.Values.Text = "A"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 659
        Me.KryptonLabel20.Values.Text = "Cable Loading"
        '
        'CB2CableLoadingTT
        '
        '
        '
        '
        Me.CB2CableLoadingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CB2CableLoadingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB2CableLoadingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CB2CableLoadingTT.DisplayFormat = "##0.##"
        Me.CB2CableLoadingTT.Enabled = False
        Me.CB2CableLoadingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2CableLoadingTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CB2CableLoadingTT, True)
        Me.CB2CableLoadingTT.Increment = 1.0R
        Me.CB2CableLoadingTT.Location = New System.Drawing.Point(140, 160)
        Me.CB2CableLoadingTT.Name = "CB2CableLoadingTT"
        Me.CB2CableLoadingTT.Size = New System.Drawing.Size(110, 22)
        Me.CB2CableLoadingTT.TabIndex = 660
        Me.CB2CableLoadingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CB2CableLoadingTT.WatermarkText = "Cable Loading"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel32.Location = New System.Drawing.Point(255, 160)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 661
        Me.KryptonLabel32.Values.Text = "%"
        '
        'Page1TabT
        '
        Me.Page1TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.Page1TabT.Controls.Add(Me.SelectCableG)
        Me.Page1TabT.Flags = 65534
        Me.Page1TabT.LastVisibleSet = True
        Me.Page1TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.Page1TabT.Name = "Page1TabT"
        Me.Page1TabT.Size = New System.Drawing.Size(660, 260)
        Me.Page1TabT.Text = ""
        Me.Page1TabT.TextTitle = ""
        Me.Page1TabT.ToolTipBody = "Select Cable"
        Me.Page1TabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.Page1TabT.ToolTipTitle = "dradaRio"
        Me.Page1TabT.UniqueName = "D074888C3FA37907F91949CBAE8E03D2"
        '
        'SelectCableG
        '
        Me.SelectCableG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.SelectCableG.HeaderVisibleSecondary = False
        Me.SelectCableG.Location = New System.Drawing.Point(0, 0)
        Me.SelectCableG.Name = "SelectCableG"
        '
        'SelectCableG.Panel
        '
        Me.SelectCableG.Panel.Controls.Add(Me.eDSelectDataGrid)
        Me.SelectCableG.Size = New System.Drawing.Size(660, 260)
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectCableG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCableG.TabIndex = 662
        Me.SelectCableG.ValuesPrimary.Heading = "Select Cable"
        Me.SelectCableG.ValuesPrimary.Image = Nothing
        '
        'eDSelectDataGrid
        '
        Me.eDSelectDataGrid.AllowUserToAddRows = False
        Me.eDSelectDataGrid.AllowUserToDeleteRows = False
        Me.eDSelectDataGrid.AllowUserToResizeRows = False
        Me.eDSelectDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDSelectDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSelectDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDSelectDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.eDSelectDataGrid.MultiSelect = False
        Me.eDSelectDataGrid.Name = "eDSelectDataGrid"
        Me.eDSelectDataGrid.ReadOnly = True
        Me.eDSelectDataGrid.RowHeadersWidth = 25
        Me.eDSelectDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDSelectDataGrid.Size = New System.Drawing.Size(658, 237)
        Me.eDSelectDataGrid.TabIndex = 663
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.FromLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.LabelX16)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ToLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(690, 540)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 664
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "942C879878F9E355E7D9FC3B12A13EB7"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(100, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 665
        Me.eDKLProjectName.Values.Text = "Project Name"
        '
        'ProjectNameT
        '
        '
        '
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(110, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(570, 23)
        Me.ProjectNameT.TabIndex = 666
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(100, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 667
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'DesignByT
        '
        '
        '
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignByT, True)
        Me.DesignByT.Location = New System.Drawing.Point(110, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.Size = New System.Drawing.Size(570, 23)
        Me.DesignByT.TabIndex = 668
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(100, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 669
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(110, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(570, 23)
        Me.DesignIDT.TabIndex = 670
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(100, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 671
        Me.eDKLEquipmentID.Values.Text = "From Location"
        '
        'FromLocationT
        '
        '
        '
        '
        Me.FromLocationT.Border.Class = "TextBoxBorder"
        Me.FromLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FromLocationT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FromLocationT, True)
        Me.FromLocationT.Location = New System.Drawing.Point(110, 100)
        Me.FromLocationT.Name = "FromLocationT"
        Me.FromLocationT.PreventEnterBeep = True
        Me.FromLocationT.Size = New System.Drawing.Size(570, 23)
        Me.FromLocationT.TabIndex = 672
        Me.FromLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FromLocationT.WatermarkText = "From Location"
        '
        'LabelX16
        '
        Me.LabelX16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX16.Location = New System.Drawing.Point(10, 130)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(100, 20)
        Me.LabelX16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.TabIndex = 673
        Me.LabelX16.Values.Text = "To Location"
        '
        'ToLocationT
        '
        '
        '
        '
        Me.ToLocationT.Border.Class = "TextBoxBorder"
        Me.ToLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ToLocationT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ToLocationT, True)
        Me.ToLocationT.Location = New System.Drawing.Point(110, 130)
        Me.ToLocationT.Name = "ToLocationT"
        Me.ToLocationT.PreventEnterBeep = True
        Me.ToLocationT.Size = New System.Drawing.Size(570, 23)
        Me.ToLocationT.TabIndex = 674
        Me.ToLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ToLocationT.WatermarkText = "To Location"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 675
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(110, 160)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 676
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 677
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26})
        Me.RevisionNoT.Location = New System.Drawing.Point(110, 190)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 678
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "R0"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "R1"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "R2"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "R3"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "R4"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "R5"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "R6"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "R7"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "R8"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "R9"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "R10"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 220)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 679
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(110, 220)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(570, 100)
        Me.RemarksT.TabIndex = 680
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(690, 540)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 681
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "5CC4456D5FD2149F70EB4ADF69F1B4FC"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "97E4D0DB05D68AF01DC99C3C8CF02905"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "8972A70E15DF9C840FEBEED758A9B861"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "9A92B6A6047F02B786FBAC1E0E8F54AF"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate, Me.FromLocation, Me.ToLocation, Me.PhaseConductorMaterial, Me.Insulation})
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(528, 463)
        Me.SavedDataGridT.TabIndex = 682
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
        'FromLocation
        '
        Me.FromLocation.HeaderText = "From Location"
        Me.FromLocation.MinimumWidth = 22
        Me.FromLocation.Name = "FromLocation"
        Me.FromLocation.ReadOnly = True
        Me.FromLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'ToLocation
        '
        Me.ToLocation.HeaderText = "To Location"
        Me.ToLocation.MinimumWidth = 22
        Me.ToLocation.Name = "ToLocation"
        Me.ToLocation.ReadOnly = True
        Me.ToLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PhaseConductorMaterial
        '
        Me.PhaseConductorMaterial.HeaderText = "Phase Conductor Material"
        Me.PhaseConductorMaterial.MinimumWidth = 22
        Me.PhaseConductorMaterial.Name = "PhaseConductorMaterial"
        Me.PhaseConductorMaterial.ReadOnly = True
        Me.PhaseConductorMaterial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'Insulation
        '
        Me.Insulation.HeaderText = "Insulation Type"
        Me.Insulation.MinimumWidth = 22
        Me.Insulation.Name = "Insulation"
        Me.Insulation.ReadOnly = True
        Me.Insulation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "50E06CE6B85A7BA5D555A48BFD264AA4"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "C351D488561F7BDD048F8B39CB27B3DB"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "D23AB3BADF4615C7DEC1268877253002"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "29E406902AD33F72471ACC0B1642EAB6"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSaveProject.Visible = False
        '
        'eDParallelOperationOfCablesF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDParallelOperationOfCablesF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Parallel Operation Of Cables"
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDSelectDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectCableG.ResumeLayout(False)
        Me.SelectCableG.Panel.ResumeLayout(False)
        CType(Me.SelectCableG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectCableG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Page1TabT.ResumeLayout(False)
        CType(Me.Page1TabT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2CableLoadingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2CurrentSharingAMPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2CurrentSharingPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2CableImpedanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2RatedCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB2CablesizeT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cable2G.ResumeLayout(False)
        Me.Cable2G.Panel.ResumeLayout(False)
        CType(Me.Cable2G.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cable2G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1CableLoadingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1CurrentSharingAMPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1CurrentSharingPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1CableImpedanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1RatedCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB1CablesizeT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cable1G.ResumeLayout(False)
        Me.Cable1G.Panel.ResumeLayout(False)
        CType(Me.Cable1G.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cable1G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullLoadCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationG.ResumeLayout(False)
        Me.CableConfigurationG.Panel.ResumeLayout(False)
        CType(Me.CableConfigurationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableConfigurationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
