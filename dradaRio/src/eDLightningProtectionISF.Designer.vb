#Region "Imports..."
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar.Controls
#End Region

Partial Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionISF))
        Me.BuildingRoofExpP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BLDGDrgP = New DevComponents.DotNetBar.PanelEx()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ConeofProtectionT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.MountingHeightT = New DevComponents.Editors.DoubleInput()
        Me.PlaceCloseToT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BuildingHeightT = New DevComponents.Editors.DoubleInput()
        Me.BuildingWidthT = New DevComponents.Editors.DoubleInput()
        Me.BuildingLengthT = New DevComponents.Editors.DoubleInput()
        Me.ThunderStormDaysperAnnumT = New DevComponents.Editors.DoubleInput()
        Me.H3T = New DevComponents.Editors.DoubleInput()
        Me.H2T = New DevComponents.Editors.DoubleInput()
        Me.H1T = New DevComponents.Editors.DoubleInput()
        Me.GeneralArrangementT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.AirTerminationNetworkT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.LightningFlashesT = New DevComponents.Editors.DoubleInput()
        Me.AcceptableRiskT = New DevComponents.Editors.DoubleInput()
        Me.HorizontalMeshDiamentionT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.LPSSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LPSShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.HazardousRB = New System.Windows.Forms.RadioButton()
        Me.NonHazardousRB = New System.Windows.Forms.RadioButton()
        Me.NoofTestLinksTT = New DevComponents.Editors.DoubleInput()
        Me.NoofDownConductorsTT = New DevComponents.Editors.DoubleInput()
        Me.TotalRoofAreaTT = New DevComponents.Editors.DoubleInput()
        Me.ProbabilityofLightningStruckTT = New DevComponents.Editors.DoubleInput()
        Me.ProtectedZoneTT = New DevComponents.Editors.DoubleInput()
        Me.NoofEarthPitsTT = New DevComponents.Editors.DoubleInput()
        Me.CollectionAreaTT = New DevComponents.Editors.DoubleInput()
        Me.SpacingBtwConductorWidthTT = New DevComponents.Editors.DoubleInput()
        Me.SuggestionTT = New DevComponents.Editors.DoubleInput()
        Me.LengthofPerimeterconductorTT = New DevComponents.Editors.DoubleInput()
        Me.WeightingFactorTT = New DevComponents.Editors.DoubleInput()
        Me.LengthWiseConductorTT = New DevComponents.Editors.DoubleInput()
        Me.ThunderStormDaysperAnnumTT = New DevComponents.Editors.DoubleInput()
        Me.SpacingBtwConductorLengthTT = New DevComponents.Editors.DoubleInput()
        Me.TotalConductorOnRoofTT = New DevComponents.Editors.DoubleInput()
        Me.WidthWiseConductorTT = New DevComponents.Editors.DoubleInput()
        Me.LightningFlashesTT = New DevComponents.Editors.DoubleInput()
        Me.LengthofDownConductorTT = New DevComponents.Editors.DoubleInput()
        Me.OverallRiskFactorTT = New DevComponents.Editors.DoubleInput()
        Me.LengthofConductorLengthWiseTT = New DevComponents.Editors.DoubleInput()
        Me.LengthofConductorWidthWiseTT = New DevComponents.Editors.DoubleInput()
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
        Me.M3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.L3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.M2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.L2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.M1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.L1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelA = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BuildingGeometryPB = New System.Windows.Forms.PictureBox()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BuildingGeometryExpP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.DegreeofIsolationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.HazardousTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.FactorAP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FactorBP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.FactorCP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FactorDP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FactorEP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.GP1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDImgList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.BuildingRoofExpP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingRoofExpP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BuildingRoofExpP.Panel.SuspendLayout()
        Me.BuildingRoofExpP.SuspendLayout()
        CType(Me.MountingHeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingHeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThunderStormDaysperAnnumT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H1T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightningFlashesT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcceptableRiskT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoofTestLinksTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoofDownConductorsTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalRoofAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProbabilityofLightningStruckTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtectedZoneTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoofEarthPitsTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollectionAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpacingBtwConductorWidthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuggestionTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthofPerimeterconductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightingFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthWiseConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThunderStormDaysperAnnumTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpacingBtwConductorLengthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalConductorOnRoofTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WidthWiseConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightningFlashesTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthofDownConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallRiskFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthofConductorLengthWiseTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthofConductorWidthWiseTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingGeometryPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingGeometryExpP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingGeometryExpP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BuildingGeometryExpP.Panel.SuspendLayout()
        Me.BuildingGeometryExpP.SuspendLayout()
        CType(Me.DegreeofIsolationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DegreeofIsolationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DegreeofIsolationG.Panel.SuspendLayout()
        Me.DegreeofIsolationG.SuspendLayout()
        CType(Me.HazardousTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HazardousTabControl.SuspendLayout()
        CType(Me.FactorAP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorAP.SuspendLayout()
        CType(Me.FactorBP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorBP.SuspendLayout()
        CType(Me.FactorCP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorCP.SuspendLayout()
        CType(Me.FactorDP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorDP.SuspendLayout()
        CType(Me.FactorEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorEP.SuspendLayout()
        CType(Me.GP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GP1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GP1.Panel.SuspendLayout()
        Me.GP1.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutputG.Panel.SuspendLayout()
        Me.OutputG.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'BuildingRoofExpP
        '
        Me.BuildingRoofExpP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.BuildingRoofExpP.HeaderVisibleSecondary = False
        Me.BuildingRoofExpP.Location = New System.Drawing.Point(10, 380)
        Me.BuildingRoofExpP.Name = "BuildingRoofExpP"
        '
        'BuildingRoofExpP.Panel
        '
        Me.BuildingRoofExpP.Panel.Controls.Add(Me.BLDGDrgP)
        Me.BuildingRoofExpP.Size = New System.Drawing.Size(769, 268)
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BuildingRoofExpP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingRoofExpP.TabIndex = 604
        Me.BuildingRoofExpP.Tag = ""
        Me.BuildingRoofExpP.ValuesPrimary.Heading = "Building Roof"
        Me.BuildingRoofExpP.ValuesPrimary.Image = Nothing
        Me.BuildingRoofExpP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'BLDGDrgP
        '
        Me.BLDGDrgP.CanvasColor = System.Drawing.SystemColors.Control
        Me.BLDGDrgP.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BLDGDrgP.DisabledBackColor = System.Drawing.Color.Empty
        Me.BLDGDrgP.Location = New System.Drawing.Point(10, 10)
        Me.BLDGDrgP.Name = "BLDGDrgP"
        Me.BLDGDrgP.Size = New System.Drawing.Size(750, 230)
        Me.BLDGDrgP.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.BLDGDrgP.Style.BackColor1.Color = System.Drawing.Color.White
        Me.BLDGDrgP.Style.BackColor2.Color = System.Drawing.Color.White
        Me.BLDGDrgP.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BLDGDrgP.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.BLDGDrgP.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.BLDGDrgP.Style.GradientAngle = 90
        Me.BLDGDrgP.TabIndex = 4
        Me.BLDGDrgP.Text = "Building Roof"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'ConeofProtectionT
        '
        Me.ConeofProtectionT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ConeofProtectionT.DisplayMember = "Text"
        Me.ConeofProtectionT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ConeofProtectionT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConeofProtectionT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ConeofProtectionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConeofProtectionT.ForeColor = System.Drawing.Color.Blue
        Me.ConeofProtectionT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ConeofProtectionT, True)
        Me.ConeofProtectionT.ItemHeight = 17
        Me.ConeofProtectionT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8, Me.ComboItem12})
        Me.ConeofProtectionT.Location = New System.Drawing.Point(180, 250)
        Me.ConeofProtectionT.Name = "ConeofProtectionT"
        Me.ConeofProtectionT.Size = New System.Drawing.Size(80, 23)
        Me.ConeofProtectionT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.ConeofProtectionT, New DevComponents.DotNetBar.SuperTooltipInfo("Cone of Protection", "dradaRio", "Message", Nothing, CType(resources.GetObject("ConeofProtectionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.ConeofProtectionT.TabIndex = 15
        Me.ConeofProtectionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ConeofProtectionT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConeofProtectionT.WatermarkText = "Cone of Protection"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "30"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "45"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "60"
        '
        'MountingHeightT
        '
        '
        '
        '
        Me.MountingHeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MountingHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MountingHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MountingHeightT.DisplayFormat = "#0.##"
        Me.MountingHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MountingHeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MountingHeightT, True)
        Me.MountingHeightT.Increment = 1.0R
        Me.MountingHeightT.Location = New System.Drawing.Point(180, 220)
        Me.MountingHeightT.MaxValue = 15.0R
        Me.MountingHeightT.MinValue = 1.0R
        Me.MountingHeightT.Name = "MountingHeightT"
        Me.MountingHeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MountingHeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Mounting Height", "dradaRio", "Range : 1 To 15 Mtr.", Nothing, CType(resources.GetObject("MountingHeightT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MountingHeightT.TabIndex = 14
        Me.MountingHeightT.Value = 1.0R
        Me.MountingHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MountingHeightT.WatermarkText = "Mounting Height"
        '
        'PlaceCloseToT
        '
        Me.PlaceCloseToT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlaceCloseToT.DisplayMember = "Text"
        Me.PlaceCloseToT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PlaceCloseToT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlaceCloseToT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PlaceCloseToT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlaceCloseToT.ForeColor = System.Drawing.Color.Blue
        Me.PlaceCloseToT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PlaceCloseToT, True)
        Me.PlaceCloseToT.ItemHeight = 17
        Me.PlaceCloseToT.Location = New System.Drawing.Point(180, 100)
        Me.PlaceCloseToT.Name = "PlaceCloseToT"
        Me.PlaceCloseToT.Size = New System.Drawing.Size(80, 23)
        Me.PlaceCloseToT.Sorted = True
        Me.PlaceCloseToT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PlaceCloseToT, New DevComponents.DotNetBar.SuperTooltipInfo("Place / Close To", "dradaRio", "Message", Nothing, CType(resources.GetObject("PlaceCloseToT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PlaceCloseToT.TabIndex = 10
        Me.PlaceCloseToT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PlaceCloseToT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlaceCloseToT.WatermarkText = "Place / Close To"
        '
        'BuildingHeightT
        '
        '
        '
        '
        Me.BuildingHeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BuildingHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BuildingHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BuildingHeightT.DisplayFormat = "##0.##"
        Me.BuildingHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingHeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BuildingHeightT, True)
        Me.BuildingHeightT.Increment = 1.0R
        Me.BuildingHeightT.Location = New System.Drawing.Point(180, 70)
        Me.BuildingHeightT.MaxValue = 300.0R
        Me.BuildingHeightT.MinValue = 1.0R
        Me.BuildingHeightT.Name = "BuildingHeightT"
        Me.BuildingHeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BuildingHeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Building Height", "dradaRio", "Range : 1 To 300 Mtr.", Nothing, CType(resources.GetObject("BuildingHeightT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BuildingHeightT.TabIndex = 9
        Me.BuildingHeightT.Value = 10.0R
        Me.BuildingHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BuildingHeightT.WatermarkText = "Building Height"
        '
        'BuildingWidthT
        '
        '
        '
        '
        Me.BuildingWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BuildingWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BuildingWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BuildingWidthT.DisplayFormat = "###0.##"
        Me.BuildingWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingWidthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BuildingWidthT, True)
        Me.BuildingWidthT.Increment = 1.0R
        Me.BuildingWidthT.Location = New System.Drawing.Point(180, 40)
        Me.BuildingWidthT.MaxValue = 1000.0R
        Me.BuildingWidthT.MinValue = 1.0R
        Me.BuildingWidthT.Name = "BuildingWidthT"
        Me.BuildingWidthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BuildingWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Building Width", "dradaRio", "Range : 1 To 1000 Mtr.", Nothing, CType(resources.GetObject("BuildingWidthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BuildingWidthT.TabIndex = 8
        Me.BuildingWidthT.Value = 20.0R
        Me.BuildingWidthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BuildingWidthT.WatermarkText = "Building Width"
        '
        'BuildingLengthT
        '
        '
        '
        '
        Me.BuildingLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BuildingLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BuildingLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BuildingLengthT.DisplayFormat = "###0.##"
        Me.BuildingLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BuildingLengthT, True)
        Me.BuildingLengthT.Increment = 1.0R
        Me.BuildingLengthT.Location = New System.Drawing.Point(180, 10)
        Me.BuildingLengthT.MaxValue = 1000.0R
        Me.BuildingLengthT.MinValue = 1.0R
        Me.BuildingLengthT.Name = "BuildingLengthT"
        Me.BuildingLengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BuildingLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Building Length", "dradaRio", "Range : 1 To 1000 Mtr.", Nothing, CType(resources.GetObject("BuildingLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BuildingLengthT.TabIndex = 7
        Me.BuildingLengthT.Value = 40.0R
        Me.BuildingLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BuildingLengthT.WatermarkText = "Building Length"
        '
        'ThunderStormDaysperAnnumT
        '
        '
        '
        '
        Me.ThunderStormDaysperAnnumT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ThunderStormDaysperAnnumT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThunderStormDaysperAnnumT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThunderStormDaysperAnnumT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ThunderStormDaysperAnnumT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThunderStormDaysperAnnumT.Enabled = False
        Me.ThunderStormDaysperAnnumT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThunderStormDaysperAnnumT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ThunderStormDaysperAnnumT, True)
        Me.ThunderStormDaysperAnnumT.Increment = 1.0R
        Me.ThunderStormDaysperAnnumT.Location = New System.Drawing.Point(270, 100)
        Me.ThunderStormDaysperAnnumT.Name = "ThunderStormDaysperAnnumT"
        Me.ThunderStormDaysperAnnumT.Size = New System.Drawing.Size(50, 23)
        Me.ThunderStormDaysperAnnumT.TabIndex = 316
        Me.ThunderStormDaysperAnnumT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThunderStormDaysperAnnumT.WatermarkText = "Annual Thunder-Storm Days"
        '
        'H3T
        '
        '
        '
        '
        Me.H3T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.H3T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H3T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H3T.DisplayFormat = "#0.##"
        Me.H3T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H3T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.H3T, True)
        Me.H3T.Increment = 1.0R
        Me.H3T.Location = New System.Drawing.Point(180, 100)
        Me.H3T.MaxValue = 15.0R
        Me.H3T.MinValue = 1.0R
        Me.H3T.Name = "H3T"
        Me.H3T.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.H3T, New DevComponents.DotNetBar.SuperTooltipInfo("Building Height", "dradaRio", "Range : 1 To 15 Mtr.", Nothing, CType(resources.GetObject("H3T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.H3T.TabIndex = 22
        Me.H3T.Value = 10.0R
        Me.H3T.Visible = False
        Me.H3T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.H3T.WatermarkText = "Building Height"
        '
        'H2T
        '
        '
        '
        '
        Me.H2T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.H2T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H2T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H2T.DisplayFormat = "#0.##"
        Me.H2T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H2T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.H2T, True)
        Me.H2T.Increment = 1.0R
        Me.H2T.Location = New System.Drawing.Point(180, 70)
        Me.H2T.MaxValue = 15.0R
        Me.H2T.MinValue = 1.0R
        Me.H2T.Name = "H2T"
        Me.H2T.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.H2T, New DevComponents.DotNetBar.SuperTooltipInfo("Building Height", "dradaRio", "Range : 1 To 15 Mtr.", Nothing, CType(resources.GetObject("H2T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.H2T.TabIndex = 21
        Me.H2T.Value = 8.0R
        Me.H2T.Visible = False
        Me.H2T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.H2T.WatermarkText = "Building Height"
        '
        'H1T
        '
        '
        '
        '
        Me.H1T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.H1T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H1T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H1T.DisplayFormat = "#0.##"
        Me.H1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H1T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.H1T, True)
        Me.H1T.Increment = 1.0R
        Me.H1T.Location = New System.Drawing.Point(180, 40)
        Me.H1T.MaxValue = 15.0R
        Me.H1T.MinValue = 1.0R
        Me.H1T.Name = "H1T"
        Me.H1T.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.H1T, New DevComponents.DotNetBar.SuperTooltipInfo("Building Height", "dradaRio", "Range : 1 To 15 Mtr.", Nothing, CType(resources.GetObject("H1T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.H1T.TabIndex = 20
        Me.H1T.Value = 6.0R
        Me.H1T.Visible = False
        Me.H1T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.H1T.WatermarkText = "Building Height"
        '
        'GeneralArrangementT
        '
        Me.GeneralArrangementT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GeneralArrangementT.DisplayMember = "Text"
        Me.GeneralArrangementT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeneralArrangementT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GeneralArrangementT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.GeneralArrangementT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralArrangementT.ForeColor = System.Drawing.Color.Blue
        Me.GeneralArrangementT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.GeneralArrangementT, True)
        Me.GeneralArrangementT.ItemHeight = 17
        Me.GeneralArrangementT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6})
        Me.GeneralArrangementT.Location = New System.Drawing.Point(180, 10)
        Me.GeneralArrangementT.Name = "GeneralArrangementT"
        Me.GeneralArrangementT.Size = New System.Drawing.Size(80, 23)
        Me.GeneralArrangementT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.GeneralArrangementT, New DevComponents.DotNetBar.SuperTooltipInfo("General Arrangement", "dradaRio", "Message", Nothing, CType(resources.GetObject("GeneralArrangementT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.GeneralArrangementT.TabIndex = 19
        Me.GeneralArrangementT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GeneralArrangementT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralArrangementT.WatermarkText = "General Arrangement"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "A"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "B"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "C"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "D"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "E"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "F"
        '
        'AirTerminationNetworkT
        '
        Me.AirTerminationNetworkT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AirTerminationNetworkT.DisplayMember = "Text"
        Me.AirTerminationNetworkT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AirTerminationNetworkT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AirTerminationNetworkT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.AirTerminationNetworkT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirTerminationNetworkT.ForeColor = System.Drawing.Color.Blue
        Me.AirTerminationNetworkT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.AirTerminationNetworkT, True)
        Me.AirTerminationNetworkT.ItemHeight = 17
        Me.AirTerminationNetworkT.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10, Me.ComboItem11})
        Me.AirTerminationNetworkT.Location = New System.Drawing.Point(180, 160)
        Me.AirTerminationNetworkT.Name = "AirTerminationNetworkT"
        Me.AirTerminationNetworkT.Size = New System.Drawing.Size(80, 23)
        Me.AirTerminationNetworkT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.AirTerminationNetworkT, New DevComponents.DotNetBar.SuperTooltipInfo("Cone of Protection", "dradaRio", "Message", Nothing, CType(resources.GetObject("AirTerminationNetworkT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AirTerminationNetworkT.TabIndex = 12
        Me.AirTerminationNetworkT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirTerminationNetworkT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirTerminationNetworkT.WatermarkText = "Cone of Protection"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Vertical"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Horizontal"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Mixed"
        '
        'LightningFlashesT
        '
        '
        '
        '
        Me.LightningFlashesT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LightningFlashesT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LightningFlashesT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LightningFlashesT.DisplayFormat = "##0"
        Me.LightningFlashesT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightningFlashesT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LightningFlashesT, True)
        Me.LightningFlashesT.Increment = 1.0R
        Me.LightningFlashesT.Location = New System.Drawing.Point(180, 130)
        Me.LightningFlashesT.MaxValue = 150.0R
        Me.LightningFlashesT.MinValue = 1.0R
        Me.LightningFlashesT.Name = "LightningFlashesT"
        Me.LightningFlashesT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LightningFlashesT, New DevComponents.DotNetBar.SuperTooltipInfo("Mounting Height", "dradaRio", "Range : 1 To 150 /Km²", Nothing, CType(resources.GetObject("LightningFlashesT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.LightningFlashesT.TabIndex = 11
        Me.LightningFlashesT.Value = 1.0R
        Me.LightningFlashesT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LightningFlashesT.WatermarkText = "Mounting Height"
        '
        'AcceptableRiskT
        '
        '
        '
        '
        Me.AcceptableRiskT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AcceptableRiskT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AcceptableRiskT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AcceptableRiskT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AcceptableRiskT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AcceptableRiskT.DisplayFormat = "#0.######"
        Me.AcceptableRiskT.Enabled = False
        Me.AcceptableRiskT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptableRiskT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AcceptableRiskT, True)
        Me.AcceptableRiskT.Increment = 1.0R
        Me.AcceptableRiskT.Location = New System.Drawing.Point(180, 280)
        Me.AcceptableRiskT.Name = "AcceptableRiskT"
        Me.AcceptableRiskT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AcceptableRiskT, New DevComponents.DotNetBar.SuperTooltipInfo("Mounting Height", "dradaRio", "Message", Nothing, CType(resources.GetObject("AcceptableRiskT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AcceptableRiskT.TabIndex = 16
        Me.AcceptableRiskT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AcceptableRiskT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptableRiskT.WatermarkText = "Acceptable Risk"
        '
        'HorizontalMeshDiamentionT
        '
        Me.HorizontalMeshDiamentionT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HorizontalMeshDiamentionT.DisplayMember = "Text"
        Me.HorizontalMeshDiamentionT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HorizontalMeshDiamentionT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HorizontalMeshDiamentionT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.HorizontalMeshDiamentionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizontalMeshDiamentionT.ForeColor = System.Drawing.Color.Blue
        Me.HorizontalMeshDiamentionT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.HorizontalMeshDiamentionT, True)
        Me.HorizontalMeshDiamentionT.ItemHeight = 17
        Me.HorizontalMeshDiamentionT.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem17})
        Me.HorizontalMeshDiamentionT.Location = New System.Drawing.Point(180, 190)
        Me.HorizontalMeshDiamentionT.Name = "HorizontalMeshDiamentionT"
        Me.HorizontalMeshDiamentionT.Size = New System.Drawing.Size(80, 23)
        Me.HorizontalMeshDiamentionT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
