Partial Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Creates the form's controls and lays them out through the designer parts 2 to 6; then the DG set
    'configuration inputs (duty, fuel, speed, voltage, insulation, frequency, coupling efficiency,
    'humidity) and the deration choices (ambient temperature, enclosure, altitude, as DG Data DF lists
    'them), which no part places.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CouplingEffT = New DevComponents.Editors.DoubleInput()
        Me.SpeedT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.InsulationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingVoltageT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FuelT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.DutyT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FrequencyT = New DevComponents.Editors.DoubleInput()
        Me.TempratureT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.HumidityT = New DevComponents.Editors.DoubleInput()
        Me.AltitudeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.EncloserT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ComboItem27 = New DevComponents.Editors.ComboItem()
        Me.ComboItem28 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem29 = New DevComponents.Editors.ComboItem()
        Me.ComboItem32 = New DevComponents.Editors.ComboItem()
        Me.ComboItem33 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.PhaseT = New DevComponents.Editors.DoubleInput()
        Me.FanHPT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EngineBHPTT = New DevComponents.Editors.DoubleInput()
        Me.AlternatorRatingTT = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadDetailsAndSequenceHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.LoadDataGT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.eDFlyOutLoad = New DevComponents.DotNetBar.Controls.Flyout()
        Me.AddDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.LoadDetailsCM = New ContextMenuStrip(Me.components)
        Me.AddLoadTSB = New ToolStripMenuItem()
        Me.InserLoadTSB = New ToolStripMenuItem()
        Me.ChangeLoadTSB = New ToolStripMenuItem()
        Me.DeleteLoadTSB = New ToolStripMenuItem()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ALTAltitudeDFT = New DevComponents.Editors.DoubleInput()
        Me.DGSetDerationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ALTEnclosureDFT = New DevComponents.Editors.DoubleInput()
        Me.ALTOverallDFT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDFlyOutMoreOutputs = New DevComponents.DotNetBar.Controls.Flyout()
        Me.ALTAmbientTempDFT = New DevComponents.Editors.DoubleInput()
        Me.MoreOutPutBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDFlyPanelLoad = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyCloseLoad = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NxFLAmpExpUnitL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NxFLAmpExpT = New DevComponents.Editors.DoubleInput()
        Me.NxFLAmpExpL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EfficiencyExpT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AllowedVoltageExpT = New DevComponents.Editors.DoubleInput()
        Me.LoadTypeExpT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LoadTypeOp2 = New DevComponents.Editors.ComboItem()
        Me.LoadTypeOp3 = New DevComponents.Editors.ComboItem()
        Me.LoadTypeOp1 = New DevComponents.Editors.ComboItem()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FullLoadPFExpT = New DevComponents.Editors.DoubleInput()
        Me.StarterExpT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.StarterExpOp1 = New DevComponents.Editors.ComboItem()
        Me.StarterExpOp2 = New DevComponents.Editors.ComboItem()
        Me.StarterExpOp3 = New DevComponents.Editors.ComboItem()
        Me.StarterExpOp4 = New DevComponents.Editors.ComboItem()
        Me.StarterExpOp5 = New DevComponents.Editors.ComboItem()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RatingExpT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadNameExpT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.UnitExpT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.UnitExpO1 = New DevComponents.Editors.ComboItem()
        Me.UnitExpO2 = New DevComponents.Editors.ComboItem()
        Me.UnitExpO3 = New DevComponents.Editors.ComboItem()
        Me.eDFlyPanelMoreOutputs = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyCloseOutputs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.EncloserMT = New DevComponents.Editors.DoubleInput()
        Me.AltitudeMT = New DevComponents.Editors.DoubleInput()
        Me.AmbientTempMT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ALTEfficiencyMT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EngineAmbientTempDFMT = New DevComponents.Editors.DoubleInput()
        Me.EngineOverallDFMT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EngineAltitudeDFMT = New DevComponents.Editors.DoubleInput()
        Me.EngineEnclosureDFMT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MechanicalkWMT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
        Me.SpreadSheetBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.LoadTypeOp4 = New DevComponents.Editors.ComboItem()
        Me.UnitExpO4 = New DevComponents.Editors.ComboItem()
        Me.QuantityExpT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadFactorExpT = New DevComponents.Editors.DoubleInput()
        Me.LoadNameGT = New DataGridViewTextBoxColumn()
        Me.LoadTypeGT = New DataGridViewTextBoxColumn()
        Me.RatingGT = New DataGridViewTextBoxColumn()
        Me.UnitGT = New DataGridViewTextBoxColumn()
        Me.FullLoadPFGT = New DataGridViewTextBoxColumn()
        Me.QuantityGT = New DataGridViewTextBoxColumn()
        Me.LoadFactorGT = New DataGridViewTextBoxColumn()
        Me.RatedOutputkVAGT = New DataGridViewTextBoxColumn()
        Me.FullLoadCurrentGT = New DataGridViewTextBoxColumn()
        Me.VDPerGT = New DataGridViewTextBoxColumn()
        Me.StarterGT = New DataGridViewTextBoxColumn()
        Me.EfficiencyPerGT = New DataGridViewTextBoxColumn()
        Me.StartingCurrentnIflGT = New DataGridViewTextBoxColumn()
        Me.RatedInputkVAGT = New DataGridViewTextBoxColumn()
        Me.StartingCurrentGT = New DataGridViewTextBoxColumn()
        Me.StartingkVAGT = New DataGridViewTextBoxColumn()
        Me.XddGT = New DataGridViewTextBoxColumn()
        Me.XddPUGT = New DataGridViewTextBoxColumn()
        Me.FullLoadVDGT = New DataGridViewTextBoxColumn()
        Me.FullLoadVDPercGT = New DataGridViewTextBoxColumn()
        Me.StartingVDPercGT = New DataGridViewTextBoxColumn()
        Me.StartingVDGT = New DataGridViewTextBoxColumn()
        Me.RecordNoGT = New DataGridViewTextBoxColumn()
        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(250, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 20)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 901
        Me.Label12.Values.Text = "Fuel"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(440, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 20)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 902
        Me.Label10.Values.Text = "Speed"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 903
        Me.Label11.Values.Text = "Voltage"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(250, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 20)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 904
        Me.Label6.Values.Text = "Insulation"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(440, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 20)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 905
        Me.Label32.Values.Text = "Humidity"
        '
        'DutyT
        '
        Me.DutyT.DisplayMember = "Text"
        Me.DutyT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DutyT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DutyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DutyT.ForeColor = System.Drawing.Color.Blue
        Me.DutyT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DutyT, True)
        Me.DutyT.ItemHeight = 17
        Me.DutyT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.DutyT.Location = New System.Drawing.Point(90, 10)
        Me.DutyT.Name = "DutyT"
        Me.DutyT.Size = New System.Drawing.Size(100, 23)
        Me.DutyT.TabIndex = 906
        Me.DutyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DutyT.WatermarkText = "Duty"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "STANDBY"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "PRIME"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "BASE LOAD"
        '
        'FuelT
        '
        Me.FuelT.DisplayMember = "Text"
        Me.FuelT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FuelT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FuelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelT.ForeColor = System.Drawing.Color.Blue
        Me.FuelT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FuelT, True)
        Me.FuelT.ItemHeight = 17
        Me.FuelT.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem5})
        Me.FuelT.Location = New System.Drawing.Point(320, 10)
        Me.FuelT.Name = "FuelT"
        Me.FuelT.Size = New System.Drawing.Size(100, 23)
        Me.FuelT.TabIndex = 907
        Me.FuelT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FuelT.WatermarkText = "Fuel"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "DIESEL"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "GAS"
        '
        'SpeedT
        '
        Me.SpeedT.DisplayMember = "Text"
        Me.SpeedT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SpeedT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SpeedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedT.ForeColor = System.Drawing.Color.Blue
        Me.SpeedT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SpeedT, True)
        Me.SpeedT.ItemHeight = 17
        Me.SpeedT.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem7, Me.ComboItem8})
        Me.SpeedT.Location = New System.Drawing.Point(520, 10)
        Me.SpeedT.Name = "SpeedT"
        Me.SpeedT.Size = New System.Drawing.Size(80, 23)
        Me.SpeedT.TabIndex = 908
        Me.SpeedT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SpeedT.WatermarkText = "Speed"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "1000"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "1500"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "3000"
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
        Me.OperatingVoltageT.Items.AddRange(New Object() {Me.ComboItem9, Me.ComboItem10})
        Me.OperatingVoltageT.Location = New System.Drawing.Point(90, 40)
        Me.OperatingVoltageT.Name = "OperatingVoltageT"
        Me.OperatingVoltageT.Size = New System.Drawing.Size(100, 23)
        Me.OperatingVoltageT.TabIndex = 909
        Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageT.WatermarkText = "Voltage"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "415"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "433"
        '
        'InsulationT
        '
        Me.InsulationT.DisplayMember = "Text"
        Me.InsulationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationT, True)
        Me.InsulationT.ItemHeight = 17
        Me.InsulationT.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem12, Me.ComboItem13})
        Me.InsulationT.Location = New System.Drawing.Point(320, 70)
        Me.InsulationT.Name = "InsulationT"
        Me.InsulationT.Size = New System.Drawing.Size(100, 23)
        Me.InsulationT.TabIndex = 910
        Me.InsulationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationT.WatermarkText = "Insulation"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "Class B"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Class F"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "Class H"
        '
        'FrequencyT
        '
        Me.FrequencyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FrequencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FrequencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FrequencyT.DisplayFormat = "#####0.##"
        Me.FrequencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FrequencyT, True)
        Me.FrequencyT.Location = New System.Drawing.Point(520, 40)
        Me.FrequencyT.Name = "FrequencyT"
        Me.FrequencyT.Size = New System.Drawing.Size(80, 22)
        Me.FrequencyT.TabIndex = 911
        Me.FrequencyT.MinValue = 1R
        Me.FrequencyT.MaxValue = 1000R
        Me.FrequencyT.Value = 50R
        Me.FrequencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FrequencyT.WatermarkText = "Frequency"
        '
        'CouplingEffT
        '
        Me.CouplingEffT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CouplingEffT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CouplingEffT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CouplingEffT.DisplayFormat = "#####0.##"
        Me.CouplingEffT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CouplingEffT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CouplingEffT, True)
        Me.CouplingEffT.Location = New System.Drawing.Point(90, 70)
        Me.CouplingEffT.Name = "CouplingEffT"
        Me.CouplingEffT.Size = New System.Drawing.Size(100, 22)
        Me.CouplingEffT.TabIndex = 912
        Me.CouplingEffT.MinValue = 1R
        Me.CouplingEffT.MaxValue = 100R
        Me.CouplingEffT.Value = 98R
        Me.CouplingEffT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CouplingEffT.WatermarkText = "Coupling Efficiency"
        '
        'HumidityT
        '
        Me.HumidityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HumidityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HumidityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HumidityT.DisplayFormat = "#####0.##"
        Me.HumidityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HumidityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.HumidityT, True)
        Me.HumidityT.Location = New System.Drawing.Point(520, 70)
        Me.HumidityT.Name = "HumidityT"
        Me.HumidityT.Size = New System.Drawing.Size(80, 22)
        Me.HumidityT.TabIndex = 913
        Me.HumidityT.MinValue = 0R
        Me.HumidityT.MaxValue = 100R
        Me.HumidityT.Value = 80R
        Me.HumidityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HumidityT.WatermarkText = "Humidity"
        '
        'TempratureT
        '
        Me.TempratureT.DisplayMember = "Text"
        Me.TempratureT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TempratureT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TempratureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempratureT.ForeColor = System.Drawing.Color.Blue
        Me.TempratureT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TempratureT, True)
        Me.TempratureT.ItemHeight = 17
        Me.TempratureT.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21})
        Me.TempratureT.Location = New System.Drawing.Point(110, 10)
        Me.TempratureT.Name = "TempratureT"
        Me.TempratureT.Size = New System.Drawing.Size(80, 23)
        Me.TempratureT.TabIndex = 914
        Me.TempratureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TempratureT.WatermarkText = "Ambient Temp."
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "20"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "25"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "30"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "35"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "40"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "45"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "50"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "55"
        '
        'EncloserT
        '
        Me.EncloserT.DisplayMember = "Text"
        Me.EncloserT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EncloserT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EncloserT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncloserT.ForeColor = System.Drawing.Color.Blue
        Me.EncloserT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.EncloserT, True)
        Me.EncloserT.ItemHeight = 17
        Me.EncloserT.Items.AddRange(New Object() {Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25})
        Me.EncloserT.Location = New System.Drawing.Point(110, 40)
        Me.EncloserT.Name = "EncloserT"
        Me.EncloserT.Size = New System.Drawing.Size(80, 23)
        Me.EncloserT.TabIndex = 915
        Me.EncloserT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EncloserT.WatermarkText = "Enclosure"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "IP21"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "IP23"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "IP44"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "IP54"
        '
        'AltitudeT
        '
        Me.AltitudeT.DisplayMember = "Text"
        Me.AltitudeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AltitudeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AltitudeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeT.ForeColor = System.Drawing.Color.Blue
        Me.AltitudeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.AltitudeT, True)
        Me.AltitudeT.ItemHeight = 17
        Me.AltitudeT.Items.AddRange(New Object() {Me.ComboItem26, Me.ComboItem27, Me.ComboItem28, Me.ComboItem29, Me.ComboItem32, Me.ComboItem33})
        Me.AltitudeT.Location = New System.Drawing.Point(520, 10)
        Me.AltitudeT.Name = "AltitudeT"
        Me.AltitudeT.Size = New System.Drawing.Size(80, 23)
        Me.AltitudeT.TabIndex = 916
        Me.AltitudeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AltitudeT.WatermarkText = "Altitude"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "0"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "500"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "1000"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "1500"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "2000"
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "2500"
        '
        'eDFlyOutLoad
        '
        Me.eDFlyOutLoad.Content = Me.eDFlyPanelLoad
        Me.ResumeLayout(False)
    End Sub

End Class
