Partial Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDMotorStartingF))
        Me.TRImpT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TRkVAT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultantParametersG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableReactTotalTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableResiTotalTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarVoltPhTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarVBeforeMotorStartTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BusbarRatedVphTT = New DevComponents.Editors.DoubleInput()
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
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
        Me.MotorRatedVT = New DevComponents.Editors.DoubleInput()
        Me.MotorStPFT = New DevComponents.Editors.DoubleInput()
        Me.MotorkWT = New DevComponents.Editors.DoubleInput()
        Me.MotorFLPFT = New DevComponents.Editors.DoubleInput()
        Me.MotorEffT = New DevComponents.Editors.DoubleInput()
        Me.MotorInrushAmpT = New DevComponents.Editors.DoubleInput()
        Me.TRBaseLoadT = New DevComponents.Editors.DoubleInput()
        Me.CableSizeT = New DevComponents.Editors.DoubleInput()
        Me.CableResiT = New DevComponents.Editors.DoubleInput()
        Me.CableReactT = New DevComponents.Editors.DoubleInput()
        Me.CableLT = New DevComponents.Editors.DoubleInput()
        Me.MotorTerminalVLimitT = New DevComponents.Editors.DoubleInput()
        Me.SourceSCMVAT = New DevComponents.Editors.DoubleInput()
        Me.BusbarVLimitT = New DevComponents.Editors.DoubleInput()
        Me.MotorTVoltPhTT = New DevComponents.Editors.DoubleInput()
        Me.TRBaseLoadPFT = New DevComponents.Editors.DoubleInput()
        Me.TRBaseLoadTT = New DevComponents.Editors.DoubleInput()
        Me.TRkVATT = New DevComponents.Editors.DoubleInput()
        Me.MotorkWTT = New DevComponents.Editors.DoubleInput()
        Me.CableSizeTT = New DevComponents.Editors.DoubleInput()
        Me.CableLTT = New DevComponents.Editors.DoubleInput()
        Me.MotorRatedVTT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.TransformerGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.CableGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.LabelX42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CablePHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.HTLTCableT = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SelectCableB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorFLPFSINT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TypeofMotorT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TRParametersG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SelectTRB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BusbarVoltLineTT = New DevComponents.Editors.DoubleInput()
        Me.MotorTVoltLineTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorTVDPhPTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarVDPhPTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorTVoltPhPTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarVoltPhPTT = New DevComponents.Editors.DoubleInput()
        Me.BusVoltL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorStVoltL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalImpOhmTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorFLAmpTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorImpOhmTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TrSizecheckTT = New DevComponents.Editors.DoubleInput()
        Me.TRFLAmpTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TRConnLoadTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TRImpOhmTT = New DevComponents.Editors.DoubleInput()
        Me.TRBaseLoadFLAmpTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.TRImpT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRkVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultantParametersG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultantParametersG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultantParametersG.Panel.SuspendLayout()
        Me.ResultantParametersG.SuspendLayout()
        CType(Me.CableReactTotalTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableResiTotalTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarVoltPhTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarVBeforeMotorStartTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarRatedVphTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorRatedVT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorStPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorkWT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorFLPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorEffT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorInrushAmpT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRBaseLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableSizeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableReactT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableLT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorTerminalVLimitT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSCMVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarVLimitT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorTVoltPhTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRBaseLoadPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRBaseLoadTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRkVATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorkWTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableSizeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableLTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorRatedVTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.TransformerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.CablePHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CablePHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CablePHG.Panel.SuspendLayout()
        Me.CablePHG.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.MotorFLPFSINT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRParametersG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRParametersG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TRParametersG.Panel.SuspendLayout()
        Me.TRParametersG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup8.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup8.Panel.SuspendLayout()
        Me.KryptonHeaderGroup8.SuspendLayout()
        CType(Me.BusbarVoltLineTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorTVoltLineTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorTVDPhPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarVDPhPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorTVoltPhPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarVoltPhPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup7.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup7.Panel.SuspendLayout()
        Me.KryptonHeaderGroup7.SuspendLayout()
        CType(Me.TotalImpOhmTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorFLAmpTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorImpOhmTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup5.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup5.Panel.SuspendLayout()
        Me.KryptonHeaderGroup5.SuspendLayout()
        CType(Me.TrSizecheckTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRFLAmpTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRConnLoadTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRImpOhmTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRBaseLoadFLAmpTT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TRImpT
        Me.TRImpT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRImpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRImpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRImpT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRImpT.DisplayFormat = "##0.###"
        Me.TRImpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.TRImpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRImpT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TRImpT, True)
        Me.TRImpT.Increment = 0.001R
        Me.TRImpT.Location = New System.Drawing.Point(160, 40)
        Me.TRImpT.MaxValue = 50.0R
        Me.TRImpT.MinValue = 1.0R
        Me.TRImpT.Name = "TRImpT"
        Me.TRImpT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TRImpT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRImpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TRImpT.TabIndex = 5
        Me.TRImpT.Value = 10.0R
        Me.TRImpT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRImpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRImpT.WatermarkText = "Transformer Impedance"
        'Label14
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 401
        Me.Label14.Values.Text = "Transformer Impedance"
        'TRkVAT
        Me.TRkVAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRkVAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRkVAT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRkVAT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRkVAT.DisplayFormat = "########0.###"
        Me.TRkVAT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.TRkVAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRkVAT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TRkVAT, True)
        Me.TRkVAT.Increment = 0.001R
        Me.TRkVAT.Location = New System.Drawing.Point(160, 10)
        Me.TRkVAT.Name = "TRkVAT"
        Me.TRkVAT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TRkVAT, New DevComponents.DotNetBar.SuperTooltipInfo("System Short Circuit Level", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRkVAT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TRkVAT.TabIndex = 3
        Me.TRkVAT.Value = 12500.0R
        Me.TRkVAT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRkVAT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRkVAT.WatermarkText = "Transformer rating"
        'Label1
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 376
        Me.Label1.Values.Text = "Transformer Rating"
        'ResultantParametersG
        Me.ResultantParametersG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ResultantParametersG.HeaderVisibleSecondary = False
        Me.ResultantParametersG.Location = New System.Drawing.Point(10, 140)
        Me.ResultantParametersG.Name = "ResultantParametersG"
        'ResultantParametersG.Panel
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel56)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.ResultantParametersG.Panel.Controls.Add(Me.CableReactTotalTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.ResultantParametersG.Panel.Controls.Add(Me.CableResiTotalTT)
        Me.ResultantParametersG.Size = New System.Drawing.Size(590, 60)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.TabIndex = 596
        Me.ResultantParametersG.Tag = ""
        Me.ResultantParametersG.ValuesPrimary.Heading = "Cable Parameters"
        Me.ResultantParametersG.ValuesPrimary.Image = Nothing
        Me.ResultantParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        'KryptonLabel56
        Me.KryptonLabel56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel56.Location = New System.Drawing.Point(540, 10)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 576
        Me.KryptonLabel56.Values.Text = "Ω"
        'KryptonLabel55
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel55.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(19, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 575
        Me.KryptonLabel55.Values.Text = "Ω"
        'KryptonLabel21
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel21.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(67, 18)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 556
        Me.KryptonLabel21.Values.Text = "Reactance"
        'CableReactTotalTT
        Me.CableReactTotalTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableReactTotalTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableReactTotalTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableReactTotalTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CableReactTotalTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CableReactTotalTT.DisplayFormat = "##0.####"
        Me.CableReactTotalTT.Enabled = False
        Me.CableReactTotalTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableReactTotalTT.Increment = 1.0R
        Me.CableReactTotalTT.Location = New System.Drawing.Point(460, 10)
        Me.CableReactTotalTT.MinValue = -1.7976R
        Me.CableReactTotalTT.Name = "CableReactTotalTT"
        Me.CableReactTotalTT.Size = New System.Drawing.Size(80, 23)
        Me.CableReactTotalTT.TabIndex = 557
        Me.CableReactTotalTT.WatermarkColor = System.Drawing.Color.Blue
        'KryptonLabel20
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(68, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 554
        Me.KryptonLabel20.Values.Text = "Resistance"
        'CableResiTotalTT
        Me.CableResiTotalTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableResiTotalTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableResiTotalTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableResiTotalTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CableResiTotalTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CableResiTotalTT.DisplayFormat = "##0.####"
        Me.CableResiTotalTT.Enabled = False
        Me.CableResiTotalTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableResiTotalTT.Increment = 1.0R
        Me.CableResiTotalTT.Location = New System.Drawing.Point(170, 10)
        Me.CableResiTotalTT.MinValue = -1.7976R
        Me.CableResiTotalTT.Name = "CableResiTotalTT"
        Me.CableResiTotalTT.Size = New System.Drawing.Size(80, 23)
        Me.CableResiTotalTT.TabIndex = 555
        Me.CableResiTotalTT.WatermarkColor = System.Drawing.Color.Blue
        'BusbarVoltPhTT
        Me.BusbarVoltPhTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVoltPhTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVoltPhTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVoltPhTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarVoltPhTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarVoltPhTT.DisplayFormat = "######0.###"
        Me.BusbarVoltPhTT.Enabled = False
        Me.BusbarVoltPhTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVoltPhTT.Increment = 1.0R
        Me.BusbarVoltPhTT.Location = New System.Drawing.Point(170, 40)
        Me.BusbarVoltPhTT.MinValue = -1.7976R
        Me.BusbarVoltPhTT.Name = "BusbarVoltPhTT"
        Me.BusbarVoltPhTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarVoltPhTT.TabIndex = 571
        Me.BusbarVoltPhTT.WatermarkColor = System.Drawing.Color.Blue
        'BusbarVBeforeMotorStartTT
        Me.BusbarVBeforeMotorStartTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVBeforeMotorStartTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVBeforeMotorStartTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVBeforeMotorStartTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarVBeforeMotorStartTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarVBeforeMotorStartTT.DisplayFormat = "######0.###"
        Me.BusbarVBeforeMotorStartTT.Enabled = False
        Me.BusbarVBeforeMotorStartTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVBeforeMotorStartTT.Increment = 1.0R
        Me.BusbarVBeforeMotorStartTT.Location = New System.Drawing.Point(460, 40)
        Me.BusbarVBeforeMotorStartTT.MinValue = -1.7976R
        Me.BusbarVBeforeMotorStartTT.Name = "BusbarVBeforeMotorStartTT"
        Me.BusbarVBeforeMotorStartTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarVBeforeMotorStartTT.TabIndex = 569
        Me.BusbarVBeforeMotorStartTT.WatermarkColor = System.Drawing.Color.Blue
        'LabelX51
        Me.LabelX51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.ForeColor = System.Drawing.Color.Black
        Me.LabelX51.Location = New System.Drawing.Point(540, 40)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(19, 18)
        Me.LabelX51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.TabIndex = 547
        Me.LabelX51.Values.Text = "Ω"
        'LabelX7
        Me.LabelX7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX7.Location = New System.Drawing.Point(10, 70)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(147, 18)
        Me.LabelX7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.TabIndex = 497
        Me.LabelX7.Values.Text = "Busbar Rated Voltage/Ph"
        'BusbarRatedVphTT
        Me.BusbarRatedVphTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarRatedVphTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarRatedVphTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarRatedVphTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BusbarRatedVphTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarRatedVphTT.DisplayFormat = "######0.###"
        Me.BusbarRatedVphTT.Enabled = False
        Me.BusbarRatedVphTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarRatedVphTT.Increment = 1.0R
        Me.BusbarRatedVphTT.Location = New System.Drawing.Point(170, 70)
        Me.BusbarRatedVphTT.MinValue = -1.7976R
        Me.BusbarRatedVphTT.Name = "BusbarRatedVphTT"
        Me.BusbarRatedVphTT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarRatedVphTT.TabIndex = 498
        Me.BusbarRatedVphTT.WatermarkColor = System.Drawing.Color.Blue
        'TextBoxItem1
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.Text = "TextBoxItem1"
        Me.TextBoxItem1.WatermarkColor = System.Drawing.Color.DarkGray
        'ItemContainer6
        Me.ItemContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TextBoxItem1})
        Me.ItemContainer6.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer5
        Me.ItemContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.Name = "ItemContainer5"
        Me.ItemContainer5.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer4
        Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer5})
        Me.ItemContainer4.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer3
        Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer4})
        Me.ItemContainer3.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer2
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3})
        Me.ItemContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'GalleryContainer1
        Me.GalleryContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(150, 200)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        Me.GalleryContainer1.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'GalleryContainer2
        Me.GalleryContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer2.EnableGalleryPopup = False
        Me.GalleryContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer2.MinimumSize = New System.Drawing.Size(150, 200)
        Me.GalleryContainer2.MultiLine = False
        Me.GalleryContainer2.Name = "GalleryContainer2"
        Me.GalleryContainer2.PopupUsesStandardScrollbars = False
        Me.GalleryContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'eDHighlighter
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        'EquipmentIDT
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(480, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        'RemarksT
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(480, 150)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        'DesignIDT
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(480, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        'RevisionDateT
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub
End Class
