Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SourceSCLevelT = New DevComponents.Editors.DoubleInput()
        Me.BaseMVAT = New DevComponents.Editors.DoubleInput()
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDMVA = New DevComponents.Editors.ComboItem()
        Me.eDkA = New DevComponents.Editors.ComboItem()
        Me.BasekVT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDLVkV = New DevComponents.Editors.ComboItem()
        Me.eD11kV = New DevComponents.Editors.ComboItem()
        Me.eD22kV = New DevComponents.Editors.ComboItem()
        Me.eD33kV = New DevComponents.Editors.ComboItem()
        Me.eD66kV = New DevComponents.Editors.ComboItem()
        Me.eD110kV = New DevComponents.Editors.ComboItem()
        Me.eD132kV = New DevComponents.Editors.ComboItem()
        Me.eD220kV = New DevComponents.Editors.ComboItem()
        Me.eD400kV = New DevComponents.Editors.ComboItem()
        Me.NetworkIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.XByRT = New DevComponents.Editors.DoubleInput()
        Me.BaseImpedancePUTT = New DevComponents.Editors.DoubleInput()
        Me.SourceImpedancePUTT = New DevComponents.Editors.DoubleInput()
        Me.SourceTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDKC1 = New DevComponents.Editors.ComboItem()
        Me.eDKC2 = New DevComponents.Editors.ComboItem()
        Me.SourceSCkATT = New DevComponents.Editors.DoubleInput()
        Me.SourceSCMVATT = New DevComponents.Editors.DoubleInput()
        Me.SourceRatedVoltageT = New DevComponents.Editors.DoubleInput()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceDG = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SSCSourceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSCSourceTypeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSCSourceVoltageGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCSourceSCLGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCSourceImpedanceGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCSourceQtyGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCReactorGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCImpedancePUGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCkAscGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SSCMVAscGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.SubTrReactanceTT = New DevComponents.Editors.DoubleInput()
        Me.RatingTT = New DevComponents.Editors.DoubleInput()
        Me.SeriesReactorTT = New DevComponents.Editors.DoubleInput()
        Me.SCLevelTT = New DevComponents.Editors.DoubleInput()
        Me.OpVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.SourceTypeTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GridCBT = New DevComponents.Editors.ComboItem()
        Me.CaptiveCBT = New DevComponents.Editors.ComboItem()
        Me.SourceNameTT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NoOfSourceTT = New DevComponents.Editors.DoubleInput()
        Me.TotalSourceSCMVATT = New DevComponents.Editors.DoubleInput()
        Me.TotalSourceSCkATT = New DevComponents.Editors.DoubleInput()
        Me.PCRatedVoltageT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PCRatingT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SourceGridG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddElementBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKCMAddElement = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LVCableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MVCableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransformerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverheadConductorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EHVCableToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeElementBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKCMAddChangeDeleteElement = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDKAddElement = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKAddLVCable = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKAddMVCable = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKAddTR = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKAddBusbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKAddOHC = New System.Windows.Forms.ToolStripMenuItem()
        Me.EHVCableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDS1 = New System.Windows.Forms.ToolStripSeparator()
        Me.eDKChangeElement = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDS2 = New System.Windows.Forms.ToolStripSeparator()
        Me.eDKDeleteElement = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteElementBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSLDTree = New eDTreeColumnView.Controls.Tree.eDTreeColumnView()
        Me.eDTVID = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVType = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVRating = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVRatedVoltage = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVSystemVoltage = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVQty = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVLength = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVImpedanceOhm = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVImpedancePU = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVSCMVA = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVSCkA = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVUniqueName = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVPID = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVInBus = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTVOutBus = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDNID = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNType = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNRating = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNRatedVoltage = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNSystemVoltage = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNQty = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNLength = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNImpedanceOhm = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNImpedancePU = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNSCMVA = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNSCkA = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNUniqueName = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNPID = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNInBus = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDNOutBus = New eDTreeColumnView.Controls.Tree.NodeControls.NodeTextBox()
        Me.eDKCMAddSelectElement = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSelectCalculateLibraryDataM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDTreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ElementName = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SLDG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSLDDrg = New Crainiate.Diagramming.Forms.Diagram()
        Me.eDKHToolMenu = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.eDZoomOutB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDZoomInB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDShowInViewer = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDPrintB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SourceTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDPECNBurialFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.SourceSCG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CalculateSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SelectSourceB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OneTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDKPAddChange = New DevComponents.DotNetBar.SuperTabControl()
        Me.eDPanelHoldData = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.eDPanelHoldLibrary = New DevComponents.DotNetBar.PanelEx()
        Me.eDDataGridT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.PC = New DevComponents.DotNetBar.PanelEx()
        Me.eDKL7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCQtyT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PCkAscT = New DevComponents.Editors.DoubleInput()
        Me.PCSystemVoltageT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCLengthT = New DevComponents.Editors.DoubleInput()
        Me.PCMVAscT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCImpedancePUT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCImpedanceOhmT = New DevComponents.Editors.DoubleInput()
        Me.eDImpedanceUnitT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCPIDT = New DevComponents.Editors.DoubleInput()
        Me.PTR = New DevComponents.DotNetBar.PanelEx()
        Me.PTRPrimaryVoltageT = New DevComponents.Editors.DoubleInput()
        Me.PTRRatingT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRSecondaryVoltageT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRQtyT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PTRkAscT = New DevComponents.Editors.DoubleInput()
        Me.PTRSystemVoltageT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRMVAscT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRImpedancePUT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRImpedanceOhmT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PTRPIDT = New DevComponents.Editors.DoubleInput()
        Me.eDSelectDataTab = New DevComponents.DotNetBar.SuperTabItem()
        Me.eDCalculateCustomDataB = New DevComponents.DotNetBar.ButtonItem()
        Me.eDSelectCalculateLibraryDataB = New DevComponents.DotNetBar.ButtonItem()
        Me.eDAddChangeDataB = New DevComponents.DotNetBar.ButtonItem()
        Me.eDChangeDataBIcon = New DevComponents.DotNetBar.ButtonItem()
        Me.eDAddDataBIcon = New DevComponents.DotNetBar.ButtonItem()
        Me.TwoTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDTableFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDTableFlySelectB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDTableFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTableDataView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.NodeIcon1 = CType(New eDTreeColumnView.Controls.Tree.NodeControls.NodeIcon(), eDTreeColumnView.Controls.Tree.NodeControls.NodeIcon)
        Me.Type = CType(New eDTreeColumnView.Controls.Tree.TreeColumn(), eDTreeColumnView.Controls.Tree.TreeColumn)
        Me.eDTableFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDColumnNameCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.SourceSCLevelT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseMVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XByRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseImpedancePUTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceImpedancePUTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSCkATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSCMVATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceRatedVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubTrReactanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesReactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCLevelTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoOfSourceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalSourceSCMVATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalSourceSCkATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceGridG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceGridG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SourceGridG.Panel.SuspendLayout()
        Me.SourceGridG.SuspendLayout()
        Me.eDKCMAddElement.SuspendLayout()
        Me.eDKCMAddChangeDeleteElement.SuspendLayout()
        Me.eDKCMAddSelectElement.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutputG.Panel.SuspendLayout()
        Me.OutputG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.SLDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SLDG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SLDG.Panel.SuspendLayout()
        Me.SLDG.SuspendLayout()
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
        CType(Me.SourceTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SourceTabT.SuspendLayout()
        CType(Me.eDPECNBurialFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPECNBurialFlyPanel.SuspendLayout()
        CType(Me.SourceSCG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSCG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SourceSCG.Panel.SuspendLayout()
        Me.SourceSCG.SuspendLayout()
        CType(Me.OneTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OneTabT.SuspendLayout()
        CType(Me.eDKPAddChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPAddChange.SuspendLayout()
        Me.eDPanelHoldData.SuspendLayout()
        Me.eDPanelHoldLibrary.SuspendLayout()
        CType(Me.eDDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PC.SuspendLayout()
        CType(Me.PCkAscT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCSystemVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCMVAscT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCImpedancePUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCImpedanceOhmT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCPIDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PTR.SuspendLayout()
        CType(Me.PTRPrimaryVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRSecondaryVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRkAscT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRSystemVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRMVAscT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRImpedancePUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRImpedanceOhmT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRPIDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TwoTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TwoTabT.SuspendLayout()
        CType(Me.eDTableFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTableFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTableFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDTableFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTableFlyPanel.Panel2.SuspendLayout()
        Me.eDTableFlyPanel.SuspendLayout()
        Me.SuspendLayout()
        'eDHighlighter
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        'SourceSCLevelT
        Me.SourceSCLevelT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SourceSCLevelT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceSCLevelT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceSCLevelT.ButtonCustom.Visible = True
        Me.SourceSCLevelT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceSCLevelT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceSCLevelT.DisplayFormat = "#####0.####"
        Me.SourceSCLevelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceSCLevelT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SourceSCLevelT, True)
        Me.SourceSCLevelT.Increment = 1.0R
        Me.SourceSCLevelT.Location = New System.Drawing.Point(597, 11)
        Me.SourceSCLevelT.MaxValue = 100000.0R
        Me.SourceSCLevelT.MinValue = 0.01R
        Me.SourceSCLevelT.Name = "SourceSCLevelT"
        Me.SourceSCLevelT.Size = New System.Drawing.Size(93, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SourceSCLevelT, New DevComponents.DotNetBar.SuperTooltipInfo("Source S. C. Level", "dradaRio", "Capacity of Fault Feeding by Source" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 0.01 To 100000 (kA/MVA)", _
                Nothing, CType(resources.GetObject("SourceSCLevelT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.SourceSCLevelT.TabIndex = 384
        Me.SourceSCLevelT.Value = 500.0R
        'BaseMVAT
        Me.BaseMVAT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseMVAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseMVAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseMVAT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaseMVAT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BaseMVAT.DisplayFormat = "#####0.####"
        Me.BaseMVAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseMVAT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseMVAT, True)
        Me.BaseMVAT.Increment = 1.0R
        Me.BaseMVAT.Location = New System.Drawing.Point(105, 11)
        Me.BaseMVAT.MaxValue = 10000.0R
        Me.BaseMVAT.MinValue = 1.0R
        Me.BaseMVAT.Name = "BaseMVAT"
        Me.BaseMVAT.Size = New System.Drawing.Size(93, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BaseMVAT, New DevComponents.DotNetBar.SuperTooltipInfo("Base MVA", "dradaRio", resources.GetString("BaseMVAT.SuperTooltip"), _
                Nothing, CType(resources.GetObject("BaseMVAT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.BaseMVAT.TabIndex = 383
        Me.BaseMVAT.Value = 100.0R
        Me.BaseMVAT.WatermarkText = "Base MVA"
        'UnitT
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.eDMVA, Me.eDkA})
        Me.UnitT.Location = New System.Drawing.Point(690, 11)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(93, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Level Unit", "dradaRio", "Select From Options: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MVA", _
                Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.UnitT.TabIndex = 381
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Unit"
        'eDMVA
        Me.eDMVA.Text = "MVA"
        'eDkA
        Me.eDkA.Text = "kA"
        'BasekVT
        Me.BasekVT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BasekVT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BasekVT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BasekVT.DisplayMember = "Text"
        Me.BasekVT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BasekVT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BasekVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasekVT.ForeColor = System.Drawing.Color.Blue
        Me.BasekVT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.BasekVT, True)
        Me.BasekVT.ItemHeight = 17
        Me.BasekVT.Items.AddRange(New Object() {Me.eDLVkV, Me.eD11kV, Me.eD22kV, Me.eD33kV, Me.eD66kV, Me.eD110kV, Me.eD132kV, Me.eD220kV, Me.eD400kV})
        Me.BasekVT.Location = New System.Drawing.Point(105, 43)
        Me.BasekVT.Name = "BasekVT"
        Me.BasekVT.Size = New System.Drawing.Size(93, 23)
        Me.BasekVT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.BasekVT, New DevComponents.DotNetBar.SuperTooltipInfo("Base Voltage", "dradaRio", resources.GetString("BasekVT.SuperTooltip"), _
                Nothing, CType(resources.GetObject("BasekVT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.BasekVT.TabIndex = 380
        Me.BasekVT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BasekVT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasekVT.WatermarkText = "Base kV"
        'eDLVkV
        Me.eDLVkV.Text = "0.400"
        'eD11kV
        Me.eD11kV.Text = "11"
        'eD22kV
        Me.eD22kV.Text = "22"
        'eD33kV
        Me.eD33kV.Text = "33"
        'eD66kV
        Me.eD66kV.Text = "66"
        'eD110kV
        Me.eD110kV.Text = "110"
        'eD132kV
        Me.eD132kV.Text = "132"
        'eD220kV
        Me.eD220kV.Text = "220"
        'eD400kV
        Me.eD400kV.Text = "400"
        'NetworkIDT
        Me.NetworkIDT.Border.Class = "TextBoxBorder"
        Me.NetworkIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NetworkIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NetworkIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetworkIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NetworkIDT, True)
        Me.NetworkIDT.Location = New System.Drawing.Point(117, 108)
        Me.NetworkIDT.Name = "NetworkIDT"
        Me.NetworkIDT.PreventEnterBeep = True
        Me.NetworkIDT.Size = New System.Drawing.Size(670, 22)
        Me.NetworkIDT.TabIndex = 430
        Me.NetworkIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NetworkIDT.WatermarkText = "Network ID"
        'RemarksT
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(117, 205)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(670, 65)
        Me.RemarksT.TabIndex = 433
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        'DesignIDT
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(117, 75)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(670, 22)
        Me.DesignIDT.TabIndex = 429
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        'RevisionDateT
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(117, 140)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(303, 22)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 431
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        'RevisionNoT
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(117, 172)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(303, 22)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 432
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        'eDRevisionR0
        Me.eDRevisionR0.Text = "R0"
        'eDRevisionR1
        Me.eDRevisionR1.Text = "R1"
        'eDRevisionR2
        Me.eDRevisionR2.Text = "R2"
        'eDRevisionR3
        Me.eDRevisionR3.Text = "R3"
        'eDRevisionR4
        Me.eDRevisionR4.Text = "R4"
        'eDRevisionR5
        Me.eDRevisionR5.Text = "R5"
        'eDRevisionR6
        Me.eDRevisionR6.Text = "R6"
        'eDRevisionR7
        Me.eDRevisionR7.Text = "R7"
        'eDRevisionR8
        Me.eDRevisionR8.Text = "R8"
        'eDRevisionR9
        Me.eDRevisionR9.Text = "R9"
        'eDRevisionR10
        Me.eDRevisionR10.Text = "R10"
        'XByRT
        Me.XByRT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XByRT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.XByRT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.XByRT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XByRT.DisabledForeColor = System.Drawing.Color.Blue
        Me.XByRT.DisplayFormat = "##0.##"
        Me.XByRT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XByRT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.XByRT, True)
        Me.XByRT.Increment = 1.0R
        Me.XByRT.Location = New System.Drawing.Point(370, 43)
        Me.XByRT.MaxValue = 50.0R
        Me.XByRT.MinValue = 10.0R
        Me.XByRT.Name = "XByRT"
        Me.XByRT.Size = New System.Drawing.Size(93, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.XByRT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("XByRT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.XByRT.TabIndex = 386
        Me.XByRT.Value = 12.0R
        Me.XByRT.Visible = False
        Me.XByRT.WatermarkText = "Base MVA"
        'BaseImpedancePUTT
        Me.BaseImpedancePUTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseImpedancePUTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseImpedancePUTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseImpedancePUTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaseImpedancePUTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BaseImpedancePUTT.DisplayFormat = "#######0.#####"
        Me.BaseImpedancePUTT.Enabled = False
        Me.BaseImpedancePUTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseImpedancePUTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseImpedancePUTT, True)
        Me.BaseImpedancePUTT.Increment = 0.0001R
        Me.BaseImpedancePUTT.Location = New System.Drawing.Point(175, 11)
        Me.BaseImpedancePUTT.MaxValue = 1.0R
        Me.BaseImpedancePUTT.MinValue = 0.0R
        Me.BaseImpedancePUTT.Name = "BaseImpedancePUTT"
        Me.BaseImpedancePUTT.Size = New System.Drawing.Size(93, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BaseImpedancePUTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("BaseImpedancePUTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.BaseImpedancePUTT.TabIndex = 388
        Me.BaseImpedancePUTT.Value = 1.0R
        Me.BaseImpedancePUTT.WatermarkText = "Base MVA"
        'SourceImpedancePUTT
        Me.SourceImpedancePUTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SourceImpedancePUTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceImpedancePUTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceImpedancePUTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceImpedancePUTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceImpedancePUTT.DisplayFormat = "#######0.#####"
        Me.SourceImpedancePUTT.Enabled = False
        Me.SourceImpedancePUTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceImpedancePUTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SourceImpedancePUTT, True)
        Me.SourceImpedancePUTT.Increment = 1.0R
        Me.SourceImpedancePUTT.Location = New System.Drawing.Point(175, 43)
        Me.SourceImpedancePUTT.MaxValue = 100000.0R
        Me.SourceImpedancePUTT.MinValue = 0.0R
        Me.SourceImpedancePUTT.Name = "SourceImpedancePUTT"
        Me.SourceImpedancePUTT.Size = New System.Drawing.Size(93, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SourceImpedancePUTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("SourceImpedancePUTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.SourceImpedancePUTT.TabIndex = 390
        Me.SourceImpedancePUTT.Value = 1.0R
        Me.SourceImpedancePUTT.WatermarkText = "Base MVA"
        'SourceTypeT
        Me.SourceTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SourceTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceTypeT.DisplayMember = "Text"
        Me.SourceTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SourceTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SourceTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceTypeT.ForeColor = System.Drawing.Color.Blue
        Me.SourceTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SourceTypeT, True)
        Me.SourceTypeT.ItemHeight = 17
        Me.SourceTypeT.Items.AddRange(New Object() {Me.eDKC1, Me.eDKC2})
        Me.SourceTypeT.Location = New System.Drawing.Point(370, 11)
        Me.SourceTypeT.Name = "SourceTypeT"
        Me.SourceTypeT.Size = New System.Drawing.Size(93, 23)
        Me.SourceTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.SourceTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Select Source Type", "dradaRio", "Options:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Grid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captive (DG/GG/CPP/Solar) etc.", _
                Nothing, CType(resources.GetObject("SourceTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.SourceTypeT.TabIndex = 391
        Me.SourceTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SourceTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceTypeT.WatermarkText = "Source Type"
        'eDKC1
        Me.eDKC1.Text = "Grid"
        'eDKC2
        Me.eDKC2.Text = "Captive"
        'SourceSCkATT
        Me.SourceSCkATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SourceSCkATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceSCkATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceSCkATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceSCkATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceSCkATT.DisplayFormat = "#######0.#####"
        Me.SourceSCkATT.Enabled = False
        Me.SourceSCkATT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
