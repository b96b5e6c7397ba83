Partial Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDTransformerSizingF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDNominalSystemVoltage = New DevComponents.Editors.DoubleInput()
        Me.PDemandLoadPF = New DevComponents.Editors.DoubleInput()
        Me.PDemandLoadAmp = New DevComponents.Editors.DoubleInput()
        Me.PDemandLoadkVA = New DevComponents.Editors.DoubleInput()
        Me.PDemandLoadkW = New DevComponents.Editors.DoubleInput()
        Me.PConnectedLoadkW = New DevComponents.Editors.DoubleInput()
        Me.PFT = New DevComponents.Editors.DoubleInput()
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.StarterTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.LoadTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.LoadT = New DevComponents.Editors.DoubleInput()
        Me.QuantityT = New DevComponents.Editors.DoubleInput()
        Me.LoadFactorT = New DevComponents.Editors.DoubleInput()
        Me.TRDemandLoadPF = New DevComponents.Editors.DoubleInput()
        Me.TRDemandLoadAmp = New DevComponents.Editors.DoubleInput()
        Me.TRDemandLoadkVA = New DevComponents.Editors.DoubleInput()
        Me.TRDemandLoadkW = New DevComponents.Editors.DoubleInput()
        Me.TRConnectedLoadkW = New DevComponents.Editors.DoubleInput()
        Me.TransformerIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PDF = New DevComponents.Editors.DoubleInput()
        Me.eDTRDF = New DevComponents.Editors.DoubleInput()
        Me.eDFName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFLoad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFPhase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDLF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDDF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDPF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFRun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFStandby = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDFInter = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ElementName = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDDiagramG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDNew = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDOptions = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPreview = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDRefresh = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDCTV = New eDControlTreeView.CTreeView()
        Me.eDKCMPanelFeeder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDKCMAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMAddPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMAddFeeder = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMDeletePanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMDeleteFeeder = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDKCMRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ButtonSpecHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPanelDGV = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DF = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.OneTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDFlyOptionPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyCloseOptions = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OptionsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDFlyFeedersPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyCloseFeeders = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelFeedersDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddFeeder = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteFeeder = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDFeederDGV = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.DGVID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVPanelName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVFeederName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVLoad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVLoadType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVPowerFactor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVStarterType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVLoadFactor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDBarStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDFlyPanelPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyClosePanel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelNameG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDAddPanel = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDRenamePanel = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPanelName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDFlyFeederPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyCloseFeeder = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FeederDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDAddFeeder = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.NodeIcon1 = New eDTreeColumnView.Controls.Tree.NodeControls.NodeIcon()
        Me.Type = New eDTreeColumnView.Controls.Tree.TreeColumn()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDFlyoutFeeder = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDFlyoutPanel = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDFlyoutFeeders = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDFlyoutOption = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDPrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.eDPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.eDNominalSystemVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PDemandLoadPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PDemandLoadAmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PDemandLoadkVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PDemandLoadkW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PConnectedLoadkW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRDemandLoadPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRDemandLoadAmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRDemandLoadkVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRDemandLoadkW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRConnectedLoadkW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTRDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.eDDiagramG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDDiagramG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDDiagramG.Panel.SuspendLayout()
        Me.eDDiagramG.SuspendLayout()
        Me.eDKCMPanelFeeder.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.eDPanelDGV, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.OneTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OneTabT.SuspendLayout()
        CType(Me.eDFlyOptionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFlyOptionPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyOptionPanel.Panel1.SuspendLayout()
        CType(Me.eDFlyOptionPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyOptionPanel.Panel2.SuspendLayout()
        Me.eDFlyOptionPanel.SuspendLayout()
        CType(Me.OptionsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsG.Panel.SuspendLayout()
        Me.OptionsG.SuspendLayout()
        CType(Me.eDFlyFeedersPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFlyFeedersPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyFeedersPanel.Panel1.SuspendLayout()
        CType(Me.eDFlyFeedersPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyFeedersPanel.Panel2.SuspendLayout()
        Me.eDFlyFeedersPanel.SuspendLayout()
        CType(Me.PanelFeedersDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelFeedersDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFeedersDetailsG.Panel.SuspendLayout()
        Me.PanelFeedersDetailsG.SuspendLayout()
        CType(Me.eDFeederDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBarStatus.SuspendLayout()
        CType(Me.eDFlyPanelPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFlyPanelPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyPanelPanel.Panel1.SuspendLayout()
        CType(Me.eDFlyPanelPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyPanelPanel.Panel2.SuspendLayout()
        Me.eDFlyPanelPanel.SuspendLayout()
        CType(Me.PanelNameG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelNameG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNameG.Panel.SuspendLayout()
        Me.PanelNameG.SuspendLayout()
        CType(Me.eDFlyFeederPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFlyFeederPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyFeederPanel.Panel1.SuspendLayout()
        CType(Me.eDFlyFeederPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyFeederPanel.Panel2.SuspendLayout()
        Me.eDFlyFeederPanel.SuspendLayout()
        CType(Me.FeederDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeederDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FeederDetailsG.Panel.SuspendLayout()
        Me.FeederDetailsG.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'eDNominalSystemVoltage
        '
        Me.eDNominalSystemVoltage.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.eDNominalSystemVoltage.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.eDNominalSystemVoltage.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDNominalSystemVoltage.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.eDNominalSystemVoltage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDNominalSystemVoltage.DisabledBackColor = System.Drawing.Color.White
        Me.eDNominalSystemVoltage.DisabledForeColor = System.Drawing.Color.Blue
        Me.eDNominalSystemVoltage.DisplayFormat = "####0.###"
        Me.eDNominalSystemVoltage.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.eDNominalSystemVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNominalSystemVoltage.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDNominalSystemVoltage, True)
        Me.eDNominalSystemVoltage.Increment = 0.001R
        Me.eDNominalSystemVoltage.Location = New System.Drawing.Point(190, 40)
        Me.eDNominalSystemVoltage.MaxValue = 1100.0R
        Me.eDNominalSystemVoltage.MinValue = 0.001R
        Me.eDNominalSystemVoltage.Name = "eDNominalSystemVoltage"
        Me.eDNominalSystemVoltage.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.eDNominalSystemVoltage, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDNominalSystemVoltage.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.eDNominalSystemVoltage.TabIndex = 638
        Me.eDNominalSystemVoltage.Value = 415.0R
        Me.eDNominalSystemVoltage.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNominalSystemVoltage.WatermarkText = "Load (kW)"
        '
        'PDemandLoadPF
        '
        Me.PDemandLoadPF.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PDemandLoadPF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PDemandLoadPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PDemandLoadPF.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PDemandLoadPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDemandLoadPF.DisabledBackColor = System.Drawing.Color.White
        Me.PDemandLoadPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.PDemandLoadPF.DisplayFormat = "#0.###"
        Me.PDemandLoadPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PDemandLoadPF.Enabled = False
        Me.PDemandLoadPF.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PDemandLoadPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadPF.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PDemandLoadPF, True)
        Me.PDemandLoadPF.Increment = 0.001R
        Me.PDemandLoadPF.Location = New System.Drawing.Point(668, 3)
        Me.PDemandLoadPF.MaxValue = 1.0R
        Me.PDemandLoadPF.MinValue = 0.001R
        Me.PDemandLoadPF.Name = "PDemandLoadPF"
        Me.PDemandLoadPF.Size = New System.Drawing.Size(39, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PDemandLoadPF, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PDemandLoadPF.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PDemandLoadPF.TabIndex = 653
        Me.PDemandLoadPF.Value = 0.8R
        Me.PDemandLoadPF.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadPF.WatermarkText = "Load Factor"
        '
        'PDemandLoadAmp
        '
        Me.PDemandLoadAmp.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PDemandLoadAmp.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PDemandLoadAmp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PDemandLoadAmp.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PDemandLoadAmp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDemandLoadAmp.DisabledBackColor = System.Drawing.Color.White
        Me.PDemandLoadAmp.DisabledForeColor = System.Drawing.Color.Blue
        Me.PDemandLoadAmp.DisplayFormat = "#####0.###"
        Me.PDemandLoadAmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PDemandLoadAmp.Enabled = False
        Me.PDemandLoadAmp.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PDemandLoadAmp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadAmp.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PDemandLoadAmp, True)
        Me.PDemandLoadAmp.Increment = 0.001R
        Me.PDemandLoadAmp.Location = New System.Drawing.Point(523, 3)
        Me.PDemandLoadAmp.MaxValue = 99999.0R
        Me.PDemandLoadAmp.MinValue = 0.0R
        Me.PDemandLoadAmp.Name = "PDemandLoadAmp"
        Me.PDemandLoadAmp.Size = New System.Drawing.Size(59, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PDemandLoadAmp, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PDemandLoadAmp.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PDemandLoadAmp.TabIndex = 652
        Me.PDemandLoadAmp.Value = 1.0R
        Me.PDemandLoadAmp.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadAmp.WatermarkText = "Load Factor"
        '
        'PDemandLoadkVA
        '
        Me.PDemandLoadkVA.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PDemandLoadkVA.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PDemandLoadkVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PDemandLoadkVA.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PDemandLoadkVA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDemandLoadkVA.DisabledBackColor = System.Drawing.Color.White
        Me.PDemandLoadkVA.DisabledForeColor = System.Drawing.Color.Blue
        Me.PDemandLoadkVA.DisplayFormat = "#####0.###"
        Me.PDemandLoadkVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PDemandLoadkVA.Enabled = False
        Me.PDemandLoadkVA.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PDemandLoadkVA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadkVA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PDemandLoadkVA, True)
        Me.PDemandLoadkVA.Increment = 0.001R
        Me.PDemandLoadkVA.Location = New System.Drawing.Point(418, 3)
        Me.PDemandLoadkVA.MaxValue = 99999.0R
        Me.PDemandLoadkVA.MinValue = 0.0R
        Me.PDemandLoadkVA.Name = "PDemandLoadkVA"
        Me.PDemandLoadkVA.Size = New System.Drawing.Size(59, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PDemandLoadkVA, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PDemandLoadkVA.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PDemandLoadkVA.TabIndex = 651
        Me.PDemandLoadkVA.Value = 1.0R
        Me.PDemandLoadkVA.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadkVA.WatermarkText = "Load Factor"
        '
        'PDemandLoadkW
        '
        Me.PDemandLoadkW.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PDemandLoadkW.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PDemandLoadkW.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PDemandLoadkW.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PDemandLoadkW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDemandLoadkW.DisabledBackColor = System.Drawing.Color.White
        Me.PDemandLoadkW.DisabledForeColor = System.Drawing.Color.Blue
        Me.PDemandLoadkW.DisplayFormat = "#####0.###"
        Me.PDemandLoadkW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PDemandLoadkW.Enabled = False
        Me.PDemandLoadkW.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PDemandLoadkW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadkW.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PDemandLoadkW, True)
        Me.PDemandLoadkW.Increment = 0.001R
        Me.PDemandLoadkW.Location = New System.Drawing.Point(313, 3)
        Me.PDemandLoadkW.MaxValue = 99999.0R
        Me.PDemandLoadkW.MinValue = 0.0R
        Me.PDemandLoadkW.Name = "PDemandLoadkW"
        Me.PDemandLoadkW.Size = New System.Drawing.Size(59, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PDemandLoadkW, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PDemandLoadkW.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PDemandLoadkW.TabIndex = 650
        Me.PDemandLoadkW.Value = 1.0R
        Me.PDemandLoadkW.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDemandLoadkW.WatermarkText = "Load Factor"
        '
        'PConnectedLoadkW
        '
        Me.PConnectedLoadkW.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PConnectedLoadkW.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PConnectedLoadkW.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PConnectedLoadkW.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PConnectedLoadkW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PConnectedLoadkW.DisabledBackColor = System.Drawing.Color.White
        Me.PConnectedLoadkW.DisabledForeColor = System.Drawing.Color.Blue
        Me.PConnectedLoadkW.DisplayFormat = "#####0.###"
        Me.PConnectedLoadkW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PConnectedLoadkW.Enabled = False
        Me.PConnectedLoadkW.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PConnectedLoadkW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PConnectedLoadkW.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PConnectedLoadkW, True)
        Me.PConnectedLoadkW.Increment = 0.001R
        Me.PConnectedLoadkW.Location = New System.Drawing.Point(113, 3)
        Me.PConnectedLoadkW.MaxValue = 99999.0R
        Me.PConnectedLoadkW.MinValue = 0.0R
        Me.PConnectedLoadkW.Name = "PConnectedLoadkW"
        Me.PConnectedLoadkW.Size = New System.Drawing.Size(54, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PConnectedLoadkW, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PConnectedLoadkW.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PConnectedLoadkW.TabIndex = 649
        Me.PConnectedLoadkW.Value = 1.0R
        Me.PConnectedLoadkW.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PConnectedLoadkW.WatermarkText = "Load Factor"
        '
        'PFT
        '
        Me.PFT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PFT.DisabledBackColor = System.Drawing.Color.White
        Me.PFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PFT.DisplayFormat = "#0.##"
        Me.PFT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PFT, True)
        Me.PFT.Increment = 0.001R
        Me.PFT.Location = New System.Drawing.Point(533, 35)
        Me.PFT.MaxValue = 1.0R
        Me.PFT.MinValue = 0.001R
        Me.PFT.Name = "PFT"
        Me.PFT.Size = New System.Drawing.Size(84, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PFT, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("PFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PFT.TabIndex = 638
        Me.PFT.Value = 0.8R
        Me.PFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.WatermarkText = "Load Factor"
        '
        'UnitT
        '
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.White
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownHeight = 100
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.DropDownWidth = 150
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
        Me.UnitT.IntegralHeight = False
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem7, Me.ComboItem6})
        Me.UnitT.Location = New System.Drawing.Point(323, 35)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(79, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Method Of Motor", "dradaRio", "Select From List", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.UnitT.TabIndex = 636
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Unit"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "KW"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "KVA"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "AMP"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "HP"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "KVAR"
        '
        'StarterTypeT
        '
        Me.StarterTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StarterTypeT.DisabledBackColor = System.Drawing.Color.White
        Me.StarterTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StarterTypeT.DisplayMember = "Text"
        Me.StarterTypeT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StarterTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StarterTypeT.DropDownHeight = 100
        Me.StarterTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StarterTypeT.DropDownWidth = 150
        Me.StarterTypeT.Enabled = False
        Me.StarterTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.StarterTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterTypeT.ForeColor = System.Drawing.Color.Blue
        Me.StarterTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.StarterTypeT, True)
        Me.StarterTypeT.IntegralHeight = False
        Me.StarterTypeT.ItemHeight = 17
        Me.StarterTypeT.Items.AddRange(New Object() {Me.ComboItem8, Me.ComboItem9, Me.ComboItem1, Me.ComboItem2})
        Me.StarterTypeT.Location = New System.Drawing.Point(623, 35)
        Me.StarterTypeT.Name = "StarterTypeT"
        Me.StarterTypeT.Size = New System.Drawing.Size(84, 23)
        Me.StarterTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.eDSuperTooltip.SetSuperTooltip(Me.StarterTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Method Of Motor", "dradaRio", "Select From List", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.StarterTypeT.TabIndex = 635
        Me.StarterTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StarterTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterTypeT.WatermarkText = "Starter"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "DOL"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "STAR - DELTA"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "SOFT STAR"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "ATS"
        '
        'LoadTypeT
        '
        Me.LoadTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadTypeT.DisabledBackColor = System.Drawing.Color.White
        Me.LoadTypeT.DisplayMember = "Text"
        Me.LoadTypeT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LoadTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LoadTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LoadTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadTypeT.ForeColor = System.Drawing.Color.Blue
        Me.LoadTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadTypeT, True)
        Me.LoadTypeT.ItemHeight = 17
        Me.LoadTypeT.Items.AddRange(New Object() {Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14})
        Me.LoadTypeT.Location = New System.Drawing.Point(408, 35)
        Me.LoadTypeT.Name = "LoadTypeT"
        Me.LoadTypeT.Size = New System.Drawing.Size(119, 23)
        Me.LoadTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Temperature", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.LoadTypeT.TabIndex = 387
        Me.LoadTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadTypeT.WatermarkText = "Load Type"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "LUMP"
        Me.ComboItem10.Value = "LUMP"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "LIGHTING"
        Me.ComboItem11.Value = "LIGHTING"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "MOTORISED"
        Me.ComboItem12.Value = "MOTORISED"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "NON-LINEAR"
        Me.ComboItem13.Value = "NON-LINEAR"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "INTERMITTANT"
        Me.ComboItem14.Value = "INTERMITTANT"
        '
        'LoadT
        '
        Me.LoadT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.LoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadT.DisabledBackColor = System.Drawing.Color.White
        Me.LoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadT.DisplayFormat = "####0.###"
        Me.LoadT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.LoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadT, True)
        Me.LoadT.Increment = 0.001R
        Me.LoadT.Location = New System.Drawing.Point(238, 35)
        Me.LoadT.MaxValue = 100000.0R
        Me.LoadT.MinValue = 1.0R
        Me.LoadT.Name = "LoadT"
        Me.LoadT.Size = New System.Drawing.Size(79, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.LoadT.TabIndex = 387
        Me.LoadT.Value = 100.0R
        Me.LoadT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.WatermarkText = "Load (kW)"
        '
        'QuantityT
        '
        Me.QuantityT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.QuantityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.QuantityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QuantityT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.QuantityT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QuantityT.DisabledBackColor = System.Drawing.Color.White
        Me.QuantityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.QuantityT.DisplayFormat = "#0"
        Me.QuantityT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
