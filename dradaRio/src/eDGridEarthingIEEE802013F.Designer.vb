Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        Me.OpenTab = New DevComponents.DotNetBar.SuperTabItem()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GridConductorShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.AmbientTempT = New DevComponents.Editors.DoubleInput()
        Me.DepthOfEarthingStationT = New DevComponents.Editors.DoubleInput()
        Me.GridWidthT = New DevComponents.Editors.DoubleInput()
        Me.SurfaceResistivityT = New DevComponents.Editors.DoubleInput()
        Me.GridResistanceReqdT = New DevComponents.Editors.DoubleInput()
        Me.ShockDurationT = New DevComponents.Editors.DoubleInput()
        Me.SystemVoltageT = New DevComponents.Editors.DoubleInput()
        Me.CurrentDecrementFactorT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentDiversionFactorT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SystemGroundingT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.EarthElectrodeDiaT = New DevComponents.Editors.DoubleInput()
        Me.NoOfEarthingStationT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorDepthT = New DevComponents.Editors.DoubleInput()
        Me.GridLengthT = New DevComponents.Editors.DoubleInput()
        Me.ActualSCCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.SurfaceLayerThickT = New DevComponents.Editors.DoubleInput()
        Me.SoilResistivityT = New DevComponents.Editors.DoubleInput()
        Me.MFT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentClearingTimeT = New DevComponents.Editors.DoubleInput()
        Me.SymmetricalSCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GridRerenceDepthT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroundRodSelectionT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AdditionalGridConductorT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.WeightofoperatingpersonT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.Label69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CorrosionAllowanceTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorAreaReqdTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label110 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KhTT = New DevComponents.Editors.DoubleInput()
        Me.HOTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LSTT = New DevComponents.Editors.DoubleInput()
        Me.KsTT = New DevComponents.Editors.DoubleInput()
        Me.LengthWiseConductorTT = New DevComponents.Editors.DoubleInput()
        Me.KmTT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorTotalLengthTT = New DevComponents.Editors.DoubleInput()
        Me.KiTT = New DevComponents.Editors.DoubleInput()
        Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label112 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label105 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label89 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label96 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroundPotentialRiseTT = New DevComponents.Editors.DoubleInput()
        Me.TotalLengthGRTT = New DevComponents.Editors.DoubleInput()
        Me.ConductorLengthTT = New DevComponents.Editors.DoubleInput()
        Me.GridAreaTT = New DevComponents.Editors.DoubleInput()
        Me.SurfaceLayerDeratingFactorTT = New DevComponents.Editors.DoubleInput()
        Me.WidthWiseConductorTT = New DevComponents.Editors.DoubleInput()
        Me.NoOfEarthPitsTT = New DevComponents.Editors.DoubleInput()
        Me.Label109 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label102 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label94 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label100 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label95 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label91 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.GridConductorSpacingTT = New DevComponents.Editors.DoubleInput()
        Me.StepTolerableVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.GridResistanceTT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorShapeTT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorSizeTT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorSpacingT = New DevComponents.Editors.DoubleInput()
        Me.StepTolerableVoltageT = New DevComponents.Editors.DoubleInput()
        Me.GridResistanceT = New DevComponents.Editors.DoubleInput()
        Me.StepVoltageT = New DevComponents.Editors.DoubleInput()
        Me.TouchTolerableVoltageT = New DevComponents.Editors.DoubleInput()
        Me.TouchVoltageT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorWeightTT = New DevComponents.Editors.DoubleInput()
        Me.GridConductorAreaTT = New DevComponents.Editors.DoubleInput()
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
        Me.OIterationDistanceStartT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.OIterationStepT = New DevComponents.Editors.DoubleInput()
        Me.AutoCondSpacingB = New System.Windows.Forms.RadioButton()
        Me.ManualCondSpacingB = New System.Windows.Forms.RadioButton()
        Me.OConductorSpacingT = New DevComponents.Editors.DoubleInput()
        Me.ManualCondSizeB = New System.Windows.Forms.RadioButton()
        Me.AutoCondSizeB = New System.Windows.Forms.RadioButton()
        Me.SelectedConductorSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MTCAPT = New DevComponents.Editors.DoubleInput()
        Me.MMAxMaterialTempT = New DevComponents.Editors.DoubleInput()
        Me.MThermalCoEffOfResiT = New DevComponents.Editors.DoubleInput()
        Me.MResistivityT = New DevComponents.Editors.DoubleInput()
        Me.MTypeOfJointT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.MTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MTempCoEfOfResiT = New DevComponents.Editors.DoubleInput()
        Me.MReferenceTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.MReciprocalOfTempCoEffT = New DevComponents.Editors.DoubleInput()
        Me.MSpecificWeightT = New DevComponents.Editors.DoubleInput()
        Me.RiserMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.RiserConductorSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.RiserConductorShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.RiserConductorWeightTT = New DevComponents.Editors.DoubleInput()
        Me.RiserConductorQtyTT = New DevComponents.Editors.DoubleInput()
        Me.AvgPedestalHeightT = New DevComponents.Editors.DoubleInput()
        Me.NoofPedestalsT = New DevComponents.Editors.DoubleInput()
        Me.MCorrosionAllowanceT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDOptionsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDMaterialHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RiserCalculationHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InPutResultG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TouchTolerableVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.StepVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.TouchVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label80 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label106 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label111 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label88 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label101 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDRiserCalculationFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDRiserCalculationFlyCalB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDRiserCalculationFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RiserCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDMaterialFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDMaterialFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MaterialG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label108 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDOptionsFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDOptionsFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorSpacingG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorSizeG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.eDMaterialFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDOptionsFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDRiserCalculationFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.AmbientTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepthOfEarthingStationT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceResistivityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridResistanceReqdT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShockDurationT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentDecrementFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentDiversionFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EarthElectrodeDiaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoOfEarthingStationT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorDepthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActualSCCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceLayerThickT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoilResistivityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentClearingTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SymmetricalSCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.GridRerenceDepthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdditionalGridConductorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultG.Panel.SuspendLayout()
        Me.ResultG.SuspendLayout()
        CType(Me.CorrosionAllowanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorAreaReqdTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KhTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KsTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthWiseConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KmTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorTotalLengthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KiTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroundPotentialRiseTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalLengthGRTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorLengthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceLayerDeratingFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WidthWiseConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoOfEarthPitsTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorSpacingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepTolerableVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridResistanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorShapeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorSizeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorSpacingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepTolerableVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridResistanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTolerableVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorWeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConductorAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OIterationStepT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OConductorSpacingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTCAPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMAxMaterialTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MThermalCoEffOfResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MResistivityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTempCoEfOfResiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MReferenceTemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MReciprocalOfTempCoEffT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSpecificWeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiserConductorWeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiserConductorQtyTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvgPedestalHeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoofPedestalsT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCorrosionAllowanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.eDOptionsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDOptionsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDOptionsHG.SuspendLayout()
        CType(Me.eDMaterialHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDMaterialHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDMaterialHG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.RiserCalculationHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiserCalculationHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiserCalculationHG.SuspendLayout()
        CType(Me.InPutResultG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InPutResultG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InPutResultG.Panel.SuspendLayout()
        Me.InPutResultG.SuspendLayout()
        CType(Me.TouchTolerableVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.eDRiserCalculationFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRiserCalculationFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRiserCalculationFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDRiserCalculationFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRiserCalculationFlyPanel.Panel2.SuspendLayout()
        Me.eDRiserCalculationFlyPanel.SuspendLayout()
        CType(Me.RiserCalculationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiserCalculationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiserCalculationG.Panel.SuspendLayout()
        Me.RiserCalculationG.SuspendLayout()
        CType(Me.eDMaterialFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDMaterialFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDMaterialFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDMaterialFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDMaterialFlyPanel.Panel2.SuspendLayout()
        Me.eDMaterialFlyPanel.SuspendLayout()
        CType(Me.MaterialG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaterialG.Panel.SuspendLayout()
        Me.MaterialG.SuspendLayout()
        CType(Me.eDOptionsFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDOptionsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDOptionsFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDOptionsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDOptionsFlyPanel.Panel2.SuspendLayout()
        Me.eDOptionsFlyPanel.SuspendLayout()
        CType(Me.ConductorSpacingG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorSpacingG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConductorSpacingG.Panel.SuspendLayout()
        Me.ConductorSpacingG.SuspendLayout()
        CType(Me.ConductorSizeG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorSizeG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConductorSizeG.Panel.SuspendLayout()
        Me.ConductorSizeG.SuspendLayout()
        Me.SuspendLayout()
        'OpenTab
        Me.OpenTab.GlobalItem = False
        Me.OpenTab.Name = "OpenTab"
        Me.OpenTab.Text = "Retrieve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Label34
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(570, 250)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 381
        Me.Label34.Values.Text = "Mtr"
        'Label33
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(570, 190)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 380
        Me.Label33.Values.Text = "Mtr"
        'Label32
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(570, 130)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 379
        Me.Label32.Values.Text = "Ω-M"
        'Label31
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(570, 340)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 378
        Me.Label31.Values.Text = "Ω"
        'Label30
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(570, 100)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 377
        Me.Label30.Values.Text = "Sec."
        'Label28
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(570, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 375
        Me.Label28.Values.Text = "kV"
        'Label27
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(280, 280)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 374
        Me.Label27.Values.Text = "mm"
        'Label26
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(280, 220)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 373
        Me.Label26.Values.Text = "mm"
        'Label25
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(280, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 372
        Me.Label25.Values.Text = "Mtr"
        'Label24
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(280, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 371
        Me.Label24.Values.Text = "mm"
        'Label23
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(280, 130)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 370
        Me.Label23.Values.Text = "Ω-M"
        'Label22
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(280, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 369
        Me.Label22.Values.Text = "Sec."
        'Label21
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(280, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 368
        Me.Label21.Values.Text = "kA"
        'GridConductorShapeT
        Me.GridConductorShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridConductorShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridConductorShapeT.DisplayMember = "Text"
        Me.GridConductorShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GridConductorShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GridConductorShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridConductorShapeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridConductorShapeT, True)
        Me.GridConductorShapeT.ItemHeight = 17
        Me.GridConductorShapeT.Location = New System.Drawing.Point(490, 220)
        Me.GridConductorShapeT.Name = "GridConductorShapeT"
        Me.GridConductorShapeT.Size = New System.Drawing.Size(80, 23)
        Me.GridConductorShapeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.GridConductorShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("Shape of Grid Conductor", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("GridConductorShapeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.GridConductorShapeT.TabIndex = 16
        Me.GridConductorShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GridConductorShapeT.WatermarkText = "Shape of Grid Conductor"
        'AmbientTempT
        Me.AmbientTempT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AmbientTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmbientTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayFormat = "#0.##"
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempT, True)
        Me.AmbientTempT.Increment = 1.0R
        Me.AmbientTempT.Location = New System.Drawing.Point(490, 280)
        Me.AmbientTempT.MaxValue = 75.0R
        Me.AmbientTempT.MinValue = -30.0R
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temperature", "dradaRio", "Range: -30 °C To 75 °C", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AmbientTempT.TabIndex = 20
        Me.AmbientTempT.Value = 50.0R
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkText = "Ambient Temperature"
        'DepthOfEarthingStationT
        Me.DepthOfEarthingStationT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DepthOfEarthingStationT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DepthOfEarthingStationT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DepthOfEarthingStationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DepthOfEarthingStationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DepthOfEarthingStationT.DisplayFormat = "0.##"
        Me.DepthOfEarthingStationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthOfEarthingStationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DepthOfEarthingStationT, True)
        Me.DepthOfEarthingStationT.Increment = 1.0R
        Me.DepthOfEarthingStationT.Location = New System.Drawing.Point(490, 250)
        Me.DepthOfEarthingStationT.MaxValue = 5.0R
        Me.DepthOfEarthingStationT.MinValue = 1.0R
        Me.DepthOfEarthingStationT.Name = "DepthOfEarthingStationT"
        Me.DepthOfEarthingStationT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DepthOfEarthingStationT, New DevComponents.DotNetBar.SuperTooltipInfo("Depth of Earthing Stations [l]", "dradaRio", "Range: 1 Mtr. To 5 Mtr.", Nothing, CType(resources.GetObject("DepthOfEarthingStationT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DepthOfEarthingStationT.TabIndex = 18
        Me.DepthOfEarthingStationT.Value = 3.0R
        Me.DepthOfEarthingStationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DepthOfEarthingStationT.WatermarkText = "Depth of Earthing Stations"
        'GridWidthT
        Me.GridWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GridWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GridWidthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridWidthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GridWidthT.DisplayFormat = "##0.##"
        Me.GridWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridWidthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.GridWidthT, True)
        Me.GridWidthT.Increment = 1.0R
        Me.GridWidthT.Location = New System.Drawing.Point(490, 190)
        Me.GridWidthT.MaxValue = 999.0R
        Me.GridWidthT.MinValue = 5.0R
        Me.GridWidthT.Name = "GridWidthT"
        Me.GridWidthT.Size = New System.Drawing.Size(80, 22)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
    End Sub
End Class
