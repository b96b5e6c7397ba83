Imports DevComponents.DotNetBar.Validator
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Partial Class eDEarthingNetworkCalculationF
    Inherits KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.PECNBDataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PECNBMaterialGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBMaterialShapeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBSizeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBNoofPECGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBConductorLengthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBConnectionMethodGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBResistanceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBResistivityAt20GT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECNBInstallationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.PECNBResistanceT = New DevComponents.Editors.DoubleInput()
        Me.PECNBOverAllResistanceTT = New DevComponents.Editors.DoubleInput()
        Me.PECNBNoOfConductorT = New DevComponents.Editors.DoubleInput()
        Me.PECNBSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.PECNBMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem27 = New DevComponents.Editors.ComboItem()
        Me.PECNBShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PECNBConductorLengthT = New DevComponents.Editors.DoubleInput()
        Me.PECNBResiAt20T = New DevComponents.Editors.DoubleInput()
        Me.PipeStationQtyHDATT = New DevComponents.Editors.DoubleInput()
        Me.PipeResiTT = New DevComponents.Editors.DoubleInput()
        Me.PipeHDATT = New DevComponents.Editors.DoubleInput()
        Me.PipeStationQtyResiTT = New DevComponents.Editors.DoubleInput()
        Me.RodStationQtyHDATT = New DevComponents.Editors.DoubleInput()
        Me.RodResiTT = New DevComponents.Editors.DoubleInput()
        Me.RodHDATT = New DevComponents.Editors.DoubleInput()
        Me.RodStationQtyResiTT = New DevComponents.Editors.DoubleInput()
        Me.PlateStationQtyHDATT = New DevComponents.Editors.DoubleInput()
        Me.PlateResiTT = New DevComponents.Editors.DoubleInput()
        Me.PlateHDATT = New DevComponents.Editors.DoubleInput()
        Me.PlateStationQtyResiTT = New DevComponents.Editors.DoubleInput()
        Me.PECBGBurriedLengthT = New DevComponents.Editors.DoubleInput()
        Me.PECBGMaterialShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PECBGMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.PECBGSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PECBGNoOfConductorT = New DevComponents.Editors.DoubleInput()
        Me.PECBGDepthOfBurialT = New DevComponents.Editors.DoubleInput()
        Me.PlateNoOfPitsT = New DevComponents.Editors.DoubleInput()
        Me.PlateLengthT = New DevComponents.Editors.DoubleInput()
        Me.PlateThiknessT = New DevComponents.Editors.DoubleInput()
        Me.PlateMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.PlateWidthT = New DevComponents.Editors.DoubleInput()
        Me.PipeNoOfPitsT = New DevComponents.Editors.DoubleInput()
        Me.PipeMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.PipePerfortionT = New DevComponents.Editors.DoubleInput()
        Me.PipeDiametersT = New DevComponents.Editors.DoubleInput()
        Me.PipeLengthT = New DevComponents.Editors.DoubleInput()
        Me.RodLengthT = New DevComponents.Editors.DoubleInput()
        Me.RodMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.RodNoOfPitsT = New DevComponents.Editors.DoubleInput()
        Me.RodDiametersT = New DevComponents.Editors.DoubleInput()
        Me.MeshSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MeshLengthT = New DevComponents.Editors.DoubleInput()
        Me.MeshMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.MeshNoOfPitsT = New DevComponents.Editors.DoubleInput()
        Me.MeshAreaT = New DevComponents.Editors.DoubleInput()
        Me.SCClearingTimeT = New DevComponents.Editors.DoubleInput()
        Me.EarthingSystemRRT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.SoilResistivityT = New DevComponents.Editors.DoubleInput()
        Me.PECBGDataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PECBGMaterialShapeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGMaterialGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGBuriedLengthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGSizeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGNoofConductorGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGDepthofBurialGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGResistanceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PECBGHeatDissipaAreaGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.OutPutG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CurrentDensityTT = New DevComponents.Editors.DoubleInput()
        Me.Label82 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label81 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EarthingSchemeTT = New DevComponents.Editors.DoubleInput()
        Me.Label84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReqdHDATT = New DevComponents.Editors.DoubleInput()
        Me.EarthingSystemResiTT = New DevComponents.Editors.DoubleInput()
        Me.Label83 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EarthingSystemHDATT = New DevComponents.Editors.DoubleInput()
        Me.EarthingStationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.EarthingStationsN = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.PlateEarthingStationKP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.PlateCalculateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.PlateIncludeCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.PlateEarthingStationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PlateResiT = New DevComponents.Editors.DoubleInput()
        Me.eDPlateCalculateEarthingStationsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PlateHDAT = New DevComponents.Editors.DoubleInput()
        Me.Label67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipeEarthingStationKP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.PipeCalculateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.PipeIncludeCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.PipeEarthingStationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipeHDAT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipeResiT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPipeCalculateEarthingStationsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RODEarthingStationKP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RodCalculateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.RodIncludeCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.RodEarthingStationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label80 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RodResiT = New DevComponents.Editors.DoubleInput()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RodHDAT = New DevComponents.Editors.DoubleInput()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDRodCalculateEarthingStationsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MeshEarthingStationKP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.MeshCalculateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.MeshIncludeCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MeshResiT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MeshHDAT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECNBHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECNGroungG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PECBGAdd = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PECBGInsert = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PECBGChange = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PECBGDelete = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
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
        Me.SchemeTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDShowInViewer = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPB = New System.Windows.Forms.PictureBox()
        Me.Tab1T = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDPlateFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDPlateFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PlateEarthingStationFlyG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PlateCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PlateSB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDAddPECFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDAddPECFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ADDPECG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PECBGAddB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PECBGInsertB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PECBGChangeB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label85 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPECNBurialFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.ResistanceInputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddPECNB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertPECNB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangePECNB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeletePECNB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CalculatePECNB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPipeFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDPipeFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipeEarthingStationFlyG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PipeCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.PipeSB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDRodFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDRodFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RodEarthingStationFlyG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.RodCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.RodSB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPipeFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDPlateFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDRodFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDPECBGFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.KryptonContextMenuCheckBox2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuCheckBox()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.PECNBDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBResistanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBOverAllResistanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBNoOfConductorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBConductorLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBResiAt20T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeStationQtyHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeStationQtyResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodStationQtyHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodStationQtyResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateStationQtyHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateStationQtyResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECBGBurriedLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECBGNoOfConductorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECBGDepthOfBurialT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateNoOfPitsT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateThiknessT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeNoOfPitsT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipePerfortionT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeDiametersT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodNoOfPitsT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodDiametersT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeshLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeshNoOfPitsT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeshAreaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCClearingTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingSystemRRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoilResistivityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECBGDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.OutPutG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutPutG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutPutG.Panel.SuspendLayout()
        Me.OutPutG.SuspendLayout()
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingSchemeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReqdHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingSystemResiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingSystemHDATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingStationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthingStationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EarthingStationG.Panel.SuspendLayout()
        Me.EarthingStationG.SuspendLayout()
        CType(Me.EarthingStationsN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EarthingStationsN.SuspendLayout()
        CType(Me.PlateEarthingStationKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlateEarthingStationKP.SuspendLayout()
        CType(Me.PlateEarthingStationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateEarthingStationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlateEarthingStationG.Panel.SuspendLayout()
        Me.PlateEarthingStationG.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPlateCalculateEarthingStationsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPlateCalculateEarthingStationsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPlateCalculateEarthingStationsHG.SuspendLayout()
        CType(Me.PlateHDAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeEarthingStationKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PipeEarthingStationKP.SuspendLayout()
        CType(Me.PipeEarthingStationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeEarthingStationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PipeEarthingStationG.Panel.SuspendLayout()
        Me.PipeEarthingStationG.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeHDAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPipeCalculateEarthingStationsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPipeCalculateEarthingStationsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPipeCalculateEarthingStationsHG.SuspendLayout()
        CType(Me.RODEarthingStationKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RODEarthingStationKP.SuspendLayout()
        CType(Me.RodEarthingStationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodEarthingStationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RodEarthingStationG.Panel.SuspendLayout()
        Me.RodEarthingStationG.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodHDAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRodCalculateEarthingStationsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRodCalculateEarthingStationsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRodCalculateEarthingStationsHG.SuspendLayout()
        CType(Me.MeshEarthingStationKP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MeshEarthingStationKP.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeshResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeshHDAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup4.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup4.SuspendLayout()
        CType(Me.PECNBHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNBHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PECNBHG.SuspendLayout()
        CType(Me.InputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputG.Panel.SuspendLayout()
        Me.InputG.SuspendLayout()
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PECNGroungG.Panel.SuspendLayout()
        Me.PECNGroungG.SuspendLayout()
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
        CType(Me.SchemeTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SchemeTabT.SuspendLayout()
        CType(Me.eDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDP.Panel.SuspendLayout()
        Me.eDP.SuspendLayout()
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab1T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab1T.SuspendLayout()
        CType(Me.eDPlateFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPlateFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPlateFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDPlateFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPlateFlyPanel.Panel2.SuspendLayout()
        Me.eDPlateFlyPanel.SuspendLayout()
        CType(Me.PlateEarthingStationFlyG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateEarthingStationFlyG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlateEarthingStationFlyG.Panel.SuspendLayout()
        Me.PlateEarthingStationFlyG.SuspendLayout()
        CType(Me.eDAddPECFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDAddPECFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDAddPECFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDAddPECFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDAddPECFlyPanel.Panel2.SuspendLayout()
        Me.eDAddPECFlyPanel.SuspendLayout()
        CType(Me.ADDPECG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADDPECG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ADDPECG.Panel.SuspendLayout()
        Me.ADDPECG.SuspendLayout()
        CType(Me.eDPECNBurialFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPECNBurialFlyPanel.SuspendLayout()
        CType(Me.ResistanceInputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistanceInputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResistanceInputG.Panel.SuspendLayout()
        Me.ResistanceInputG.SuspendLayout()
        CType(Me.eDPipeFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPipeFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPipeFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDPipeFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPipeFlyPanel.Panel2.SuspendLayout()
        Me.eDPipeFlyPanel.SuspendLayout()
        CType(Me.PipeEarthingStationFlyG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeEarthingStationFlyG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PipeEarthingStationFlyG.Panel.SuspendLayout()
        Me.PipeEarthingStationFlyG.SuspendLayout()
        CType(Me.eDRodFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRodFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRodFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDRodFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRodFlyPanel.Panel2.SuspendLayout()
        Me.eDRodFlyPanel.SuspendLayout()
        CType(Me.RodEarthingStationFlyG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodEarthingStationFlyG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RodEarthingStationFlyG.Panel.SuspendLayout()
        Me.RodEarthingStationFlyG.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'PECNBDataGrid
        '
        Me.PECNBDataGrid.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PECNBDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PECNBDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PECNBDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PECNBMaterialGT, Me.PECNBMaterialShapeGT, Me.PECNBSizeGT, Me.PECNBNoofPECGT, Me.PECNBConductorLengthGT, Me.PECNBConnectionMethodGT, Me.PECNBResistanceGT, Me.PECNBResistivityAt20GT})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PECNBDataGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.PECNBDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PECNBDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.PECNBDataGrid.EnableHeadersVisualStyles = False
        Me.PECNBDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECNBDataGrid, True)
        Me.PECNBDataGrid.Location = New System.Drawing.Point(0, 130)
        Me.PECNBDataGrid.MultiSelect = False
        Me.PECNBDataGrid.Name = "PECNBDataGrid"
        Me.PECNBDataGrid.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PECNBDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PECNBDataGrid.RowHeadersWidth = 30
        Me.PECNBDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PECNBDataGrid.Size = New System.Drawing.Size(690, 210)
        Me.PECNBDataGrid.TabIndex = 4
        '
        'PECNBMaterialGT
        '
        Me.PECNBMaterialGT.HeaderText = "PEC Material"
        Me.PECNBMaterialGT.MinimumWidth = 22
        Me.PECNBMaterialGT.Name = "PECNBMaterialGT"
        Me.PECNBMaterialGT.ReadOnly = True
        Me.PECNBMaterialGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBMaterialShapeGT
        '
        Me.PECNBMaterialShapeGT.HeaderText = "Material Shape"
        Me.PECNBMaterialShapeGT.MinimumWidth = 22
        Me.PECNBMaterialShapeGT.Name = "PECNBMaterialShapeGT"
        Me.PECNBMaterialShapeGT.ReadOnly = True
        Me.PECNBMaterialShapeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBSizeGT
        '
        Me.PECNBSizeGT.HeaderText = "PEC Size"
        Me.PECNBSizeGT.MinimumWidth = 22
        Me.PECNBSizeGT.Name = "PECNBSizeGT"
        Me.PECNBSizeGT.ReadOnly = True
        Me.PECNBSizeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBNoofPECGT
        '
        Me.PECNBNoofPECGT.HeaderText = "No of PEC"
        Me.PECNBNoofPECGT.MinimumWidth = 22
        Me.PECNBNoofPECGT.Name = "PECNBNoofPECGT"
        Me.PECNBNoofPECGT.ReadOnly = True
        Me.PECNBNoofPECGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBConductorLengthGT
        '
        Me.PECNBConductorLengthGT.HeaderText = "Conductor Length"
        Me.PECNBConductorLengthGT.MinimumWidth = 22
        Me.PECNBConductorLengthGT.Name = "PECNBConductorLengthGT"
        Me.PECNBConductorLengthGT.ReadOnly = True
        Me.PECNBConductorLengthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBConnectionMethodGT
        '
        Me.PECNBConnectionMethodGT.HeaderText = "PEC Connection Method"
        Me.PECNBConnectionMethodGT.MinimumWidth = 22
        Me.PECNBConnectionMethodGT.Name = "PECNBConnectionMethodGT"
        Me.PECNBConnectionMethodGT.ReadOnly = True
        Me.PECNBConnectionMethodGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBResistanceGT
        '
        Me.PECNBResistanceGT.HeaderText = "PEC Resistance"
        Me.PECNBResistanceGT.MinimumWidth = 22
        Me.PECNBResistanceGT.Name = "PECNBResistanceGT"
        Me.PECNBResistanceGT.ReadOnly = True
        Me.PECNBResistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBResistivityAt20GT
        '
        Me.PECNBResistivityAt20GT.HeaderText = "Resistivity at 20 °C"
        Me.PECNBResistivityAt20GT.MinimumWidth = 22
        Me.PECNBResistivityAt20GT.Name = "PECNBResistivityAt20GT"
        Me.PECNBResistivityAt20GT.ReadOnly = True
        Me.PECNBResistivityAt20GT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECNBInstallationT
        '
        Me.PECNBInstallationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECNBInstallationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBInstallationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBInstallationT.DisplayMember = "Text"
        Me.PECNBInstallationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECNBInstallationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECNBInstallationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECNBInstallationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBInstallationT.ForeColor = System.Drawing.Color.Blue
        Me.PECNBInstallationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECNBInstallationT, True)
        Me.PECNBInstallationT.ItemHeight = 17
        Me.PECNBInstallationT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem12})
        Me.PECNBInstallationT.Location = New System.Drawing.Point(570, 40)
        Me.PECNBInstallationT.Name = "PECNBInstallationT"
        Me.PECNBInstallationT.Size = New System.Drawing.Size(80, 23)
        Me.PECNBInstallationT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECNBInstallationT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Non-Burial) Connection", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECNBInstallationT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECNBInstallationT.TabIndex = 50
        Me.PECNBInstallationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBInstallationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBInstallationT.WatermarkText = "PEC Network (Non-Burial) Connection" & vbCrLf & "Method"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Series"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Parallel"
        '
        'PECNBResistanceT
        '
        Me.PECNBResistanceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECNBResistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECNBResistanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECNBResistanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBResistanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBResistanceT.DisplayFormat = "###0.#####"
        Me.PECNBResistanceT.Enabled = False
        Me.PECNBResistanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBResistanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECNBResistanceT, True)
        Me.PECNBResistanceT.Increment = 1.0R
        Me.PECNBResistanceT.Location = New System.Drawing.Point(110, 70)
        Me.PECNBResistanceT.Name = "PECNBResistanceT"
        Me.PECNBResistanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECNBResistanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PECNBResistanceT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECNBResistanceT.TabIndex = 51
        Me.PECNBResistanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBResistanceT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'PECNBOverAllResistanceTT
        '
        Me.PECNBOverAllResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECNBOverAllResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECNBOverAllResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBOverAllResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBOverAllResistanceTT.DisplayFormat = "###0.####"
        Me.PECNBOverAllResistanceTT.Enabled = False
        Me.PECNBOverAllResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBOverAllResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECNBOverAllResistanceTT, True)
        Me.PECNBOverAllResistanceTT.Increment = 1.0R
        Me.PECNBOverAllResistanceTT.Location = New System.Drawing.Point(570, 70)
        Me.PECNBOverAllResistanceTT.Name = "PECNBOverAllResistanceTT"
        Me.PECNBOverAllResistanceTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECNBOverAllResistanceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PECNBOverAllResistanceTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECNBOverAllResistanceTT.TabIndex = 53
        Me.PECNBOverAllResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBOverAllResistanceTT.WatermarkText = "PEC Network (Non-Burial) OverAll Resistance"
        '
        'PECNBNoOfConductorT
        '
        Me.PECNBNoOfConductorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECNBNoOfConductorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECNBNoOfConductorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECNBNoOfConductorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBNoOfConductorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBNoOfConductorT.DisplayFormat = "0.##"
        Me.PECNBNoOfConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBNoOfConductorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECNBNoOfConductorT, True)
        Me.PECNBNoOfConductorT.Increment = 1.0R
        Me.PECNBNoOfConductorT.Location = New System.Drawing.Point(110, 40)
        Me.PECNBNoOfConductorT.MaxValue = 5.0R
        Me.PECNBNoOfConductorT.MinValue = 1.0R
        Me.PECNBNoOfConductorT.Name = "PECNBNoOfConductorT"
        Me.PECNBNoOfConductorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECNBNoOfConductorT, New DevComponents.DotNetBar.SuperTooltipInfo("No. of Protective Earthing Conductor", "dradaRio", "Range: 1 To 5 Nos.", Nothing, CType(resources.GetObject("PECNBNoOfConductorT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECNBNoOfConductorT.TabIndex = 48
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
