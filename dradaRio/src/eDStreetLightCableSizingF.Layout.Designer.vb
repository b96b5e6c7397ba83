Partial Class eDStreetLightCableSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the street-light form: supply, fitting, span and road-length inputs with the selected
    'cable on the input page, the totals and the pole-by-pole grid on the results page, save and
    'retrieve pages, and the cable library grid that the form moves into its pop-up.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDStreetLightCableSizingF))
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VoltageT = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PowerFactorT = New DevComponents.Editors.DoubleInput()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ArrangementT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FittingTypeT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FixtureWattT = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ChockLossT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SpanT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PreLoadT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VoltageDropRoadLengthRB = New System.Windows.Forms.RadioButton()
        Me.VoltDropForRoadLengthTT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RoadLengthForVoltDropRB = New System.Windows.Forms.RadioButton()
        Me.RoadLengthForVoltageDropTT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableResistanceT = New DevComponents.Editors.DoubleInput()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableReactanceT = New DevComponents.Editors.DoubleInput()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableImpedanceT = New DevComponents.Editors.DoubleInput()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSelectCableB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CableSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.CableDataGridT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.CableDataG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalPoleTT = New DevComponents.Editors.DoubleInput()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FittingWattsTT = New DevComponents.Editors.DoubleInput()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FittingAmpTT = New DevComponents.Editors.DoubleInput()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalLoadTT = New DevComponents.Editors.DoubleInput()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalAmpTT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PoleDataGridTT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PoleNoGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistanceGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.kWGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.AmpGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.VoltageVGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.VoltagePerGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DropVGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DropPerGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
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
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        Me.CableSelectionG.Panel.SuspendLayout()
        Me.CableSelectionG.SuspendLayout()
        Me.CableDataG.Panel.SuspendLayout()
        Me.CableDataG.SuspendLayout()
        Me.ResultG.Panel.SuspendLayout()
        Me.ResultG.SuspendLayout()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        Me.InputTabT.SuspendLayout()
        Me.ResultsTabT.SuspendLayout()
        Me.SavedTabT.SuspendLayout()
        Me.RetrieveTabT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 701
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.Values.Text = "Nominal Voltage"
        '
        'VoltageT
        '
        Me.VoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageT.DisplayFormat = "#####0.###"
        Me.VoltageT.ForeColor = System.Drawing.Color.Blue
        Me.VoltageT.Increment = 1.0R
        Me.VoltageT.Location = New System.Drawing.Point(170, 10)
        Me.VoltageT.Name = "VoltageT"
        Me.VoltageT.Size = New System.Drawing.Size(110, 22)
        Me.VoltageT.MaxValue = 1000R
        Me.VoltageT.MinValue = 1R
        Me.VoltageT.TabIndex = 702
        Me.VoltageT.Value = 230R
        Me.VoltageT.WatermarkText = "Nominal Voltage"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(285, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 703
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.Values.Text = "Volt"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(350, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.TabIndex = 704
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.Values.Text = "Power Factor"
        '
        'PowerFactorT
        '
        Me.PowerFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PowerFactorT.DisplayFormat = "#####0.###"
        Me.PowerFactorT.ForeColor = System.Drawing.Color.Blue
        Me.PowerFactorT.Increment = 1.0R
        Me.PowerFactorT.Location = New System.Drawing.Point(500, 10)
        Me.PowerFactorT.Name = "PowerFactorT"
        Me.PowerFactorT.Size = New System.Drawing.Size(110, 22)
        Me.PowerFactorT.MaxValue = 1R
        Me.PowerFactorT.MinValue = 0.1R
        Me.PowerFactorT.TabIndex = 705
        Me.PowerFactorT.Value = 0.9R
        Me.PowerFactorT.WatermarkText = "Power Factor"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.TabIndex = 706
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.Values.Text = "Arrangement"
        '
        'ArrangementT
        '
        Me.ArrangementT.DisplayMember = "Text"
        Me.ArrangementT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArrangementT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArrangementT.ForeColor = System.Drawing.Color.Blue
        Me.ArrangementT.FormattingEnabled = True
        Me.ArrangementT.ItemHeight = 17
        Me.ArrangementT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.ArrangementT.Location = New System.Drawing.Point(170, 40)
        Me.ArrangementT.Name = "ArrangementT"
        Me.ArrangementT.Size = New System.Drawing.Size(160, 23)
        Me.ArrangementT.TabIndex = 707
        Me.ArrangementT.WatermarkText = "Arrangement"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Single sided"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Opposite"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Staggered"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Central Verge"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Central Staggered"
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(500, 40)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(170, 70)
        Me.PB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 708
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.Values.Text = "Fitting Type"
        '
        'FittingTypeT
        '
        Me.FittingTypeT.Border.Class = "TextBoxBorder"
        Me.FittingTypeT.ForeColor = System.Drawing.Color.Blue
        Me.FittingTypeT.Location = New System.Drawing.Point(170, 70)
        Me.FittingTypeT.Name = "FittingTypeT"
        Me.FittingTypeT.Size = New System.Drawing.Size(160, 23)
        Me.FittingTypeT.TabIndex = 709
        Me.FittingTypeT.WatermarkText = "Fitting Type"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 710
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.Values.Text = "Fixture Watt"
        '
        'FixtureWattT
        '
        Me.FixtureWattT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FixtureWattT.DisplayFormat = "#####0.###"
        Me.FixtureWattT.ForeColor = System.Drawing.Color.Blue
        Me.FixtureWattT.Increment = 1.0R
        Me.FixtureWattT.Location = New System.Drawing.Point(170, 100)
        Me.FixtureWattT.Name = "FixtureWattT"
        Me.FixtureWattT.Size = New System.Drawing.Size(110, 22)
        Me.FixtureWattT.MaxValue = 100000R
        Me.FixtureWattT.MinValue = 1R
        Me.FixtureWattT.TabIndex = 711
        Me.FixtureWattT.Value = 150R
        Me.FixtureWattT.WatermarkText = "Fixture Watt"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(285, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 20)
        Me.Label7.TabIndex = 712
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.Values.Text = "W"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(350, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 713
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.Values.Text = "Choke Loss"
        '
        'ChockLossT
        '
        Me.ChockLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ChockLossT.DisplayFormat = "#####0.###"
        Me.ChockLossT.ForeColor = System.Drawing.Color.Blue
        Me.ChockLossT.Increment = 1.0R
        Me.ChockLossT.Location = New System.Drawing.Point(500, 120)
        Me.ChockLossT.Name = "ChockLossT"
        Me.ChockLossT.Size = New System.Drawing.Size(110, 22)
        Me.ChockLossT.MaxValue = 10000R
        Me.ChockLossT.MinValue = 0R
        Me.ChockLossT.TabIndex = 714
        Me.ChockLossT.Value = 15R
        Me.ChockLossT.WatermarkText = "Choke Loss"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(615, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 20)
        Me.Label10.TabIndex = 715
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.Values.Text = "W"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.TabIndex = 716
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.Values.Text = "Span"
        '
        'SpanT
        '
        Me.SpanT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SpanT.DisplayFormat = "#####0.###"
        Me.SpanT.ForeColor = System.Drawing.Color.Blue
        Me.SpanT.Increment = 1.0R
        Me.SpanT.Location = New System.Drawing.Point(170, 130)
        Me.SpanT.Name = "SpanT"
        Me.SpanT.Size = New System.Drawing.Size(110, 22)
        Me.SpanT.MaxValue = 10000R
        Me.SpanT.MinValue = 1R
        Me.SpanT.TabIndex = 717
        Me.SpanT.Value = 30R
        Me.SpanT.WatermarkText = "Span"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(285, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.TabIndex = 718
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.Values.Text = "Mtr"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 20)
        Me.Label13.TabIndex = 719
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.Values.Text = "Pre Load"
        '
        'PreLoadT
        '
        Me.PreLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PreLoadT.DisplayFormat = "#####0.###"
        Me.PreLoadT.ForeColor = System.Drawing.Color.Blue
        Me.PreLoadT.Increment = 1.0R
        Me.PreLoadT.Location = New System.Drawing.Point(500, 150)
        Me.PreLoadT.Name = "PreLoadT"
        Me.PreLoadT.Size = New System.Drawing.Size(110, 22)
        Me.PreLoadT.MaxValue = 100000R
        Me.PreLoadT.MinValue = 0R
        Me.PreLoadT.TabIndex = 720
        Me.PreLoadT.Value = 0R
        Me.PreLoadT.WatermarkText = "Pre Load"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(615, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 20)
        Me.Label14.TabIndex = 721
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.Values.Text = "kW"
        '
        'VoltageDropRoadLengthRB
        '
        Me.VoltageDropRoadLengthRB.Checked = True
        Me.VoltageDropRoadLengthRB.Location = New System.Drawing.Point(10, 180)
        Me.VoltageDropRoadLengthRB.Name = "VoltageDropRoadLengthRB"
        Me.VoltageDropRoadLengthRB.Size = New System.Drawing.Size(300, 22)
        Me.VoltageDropRoadLengthRB.TabIndex = 722
        Me.VoltageDropRoadLengthRB.Text = "Voltage Drop For Road Length"
        '
        'VoltDropForRoadLengthTT
        '
        Me.VoltDropForRoadLengthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltDropForRoadLengthTT.DisplayFormat = "#####0.###"
        Me.VoltDropForRoadLengthTT.ForeColor = System.Drawing.Color.Blue
        Me.VoltDropForRoadLengthTT.Increment = 1.0R
        Me.VoltDropForRoadLengthTT.Location = New System.Drawing.Point(360, 180)
        Me.VoltDropForRoadLengthTT.Name = "VoltDropForRoadLengthTT"
        Me.VoltDropForRoadLengthTT.Size = New System.Drawing.Size(110, 22)
        Me.VoltDropForRoadLengthTT.MaxValue = 1000R
        Me.VoltDropForRoadLengthTT.MinValue = 0.001R
        Me.VoltDropForRoadLengthTT.TabIndex = 723
        Me.VoltDropForRoadLengthTT.Value = 1R
        Me.VoltDropForRoadLengthTT.WatermarkText = "Road Length"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(475, 180)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 20)
        Me.Label15.TabIndex = 724
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.Values.Text = "km"
        '
        'RoadLengthForVoltDropRB
        '
        Me.RoadLengthForVoltDropRB.Location = New System.Drawing.Point(10, 210)
        Me.RoadLengthForVoltDropRB.Name = "RoadLengthForVoltDropRB"
        Me.RoadLengthForVoltDropRB.Size = New System.Drawing.Size(300, 22)
        Me.RoadLengthForVoltDropRB.TabIndex = 725
        Me.RoadLengthForVoltDropRB.Text = "Road Length For Voltage Drop"
        '
        'RoadLengthForVoltageDropTT
        '
        Me.RoadLengthForVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoadLengthForVoltageDropTT.DisplayFormat = "#####0.###"
        Me.RoadLengthForVoltageDropTT.ForeColor = System.Drawing.Color.Blue
        Me.RoadLengthForVoltageDropTT.Increment = 1.0R
        Me.RoadLengthForVoltageDropTT.Location = New System.Drawing.Point(360, 210)
        Me.RoadLengthForVoltageDropTT.Name = "RoadLengthForVoltageDropTT"
        Me.RoadLengthForVoltageDropTT.Size = New System.Drawing.Size(110, 22)
        Me.RoadLengthForVoltageDropTT.MaxValue = 100R
        Me.RoadLengthForVoltageDropTT.MinValue = 0.01R
        Me.RoadLengthForVoltageDropTT.TabIndex = 726
        Me.RoadLengthForVoltageDropTT.Value = 5R
        Me.RoadLengthForVoltageDropTT.WatermarkText = "Permitted Voltage Drop"
        Me.RoadLengthForVoltageDropTT.Enabled = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(475, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 20)
        Me.Label16.TabIndex = 727
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.Values.Text = "%"
        '
        'InputsG
        '
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Size = New System.Drawing.Size(690, 270)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.VoltageT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.PowerFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.ArrangementT)
        Me.InputsG.Panel.Controls.Add(Me.PB1)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.FittingTypeT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.FixtureWattT)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.ChockLossT)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.SpanT)
        Me.InputsG.Panel.Controls.Add(Me.Label12)
        Me.InputsG.Panel.Controls.Add(Me.Label13)
        Me.InputsG.Panel.Controls.Add(Me.PreLoadT)
        Me.InputsG.Panel.Controls.Add(Me.Label14)
        Me.InputsG.Panel.Controls.Add(Me.VoltageDropRoadLengthRB)
        Me.InputsG.Panel.Controls.Add(Me.VoltDropForRoadLengthTT)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.RoadLengthForVoltDropRB)
        Me.InputsG.Panel.Controls.Add(Me.RoadLengthForVoltageDropTT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.TabIndex = 728
        Me.InputsG.ValuesPrimary.Heading = "Street Light Details"
        Me.InputsG.ValuesPrimary.Image = Nothing
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 20)
        Me.Label24.TabIndex = 729
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.Values.Text = "Resistance"
        '
        'CableResistanceT
        '
        Me.CableResistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableResistanceT.DisplayFormat = "#####0.####"
        Me.CableResistanceT.ForeColor = System.Drawing.Color.Blue
        Me.CableResistanceT.Increment = 1.0R
        Me.CableResistanceT.Location = New System.Drawing.Point(170, 10)
        Me.CableResistanceT.Name = "CableResistanceT"
        Me.CableResistanceT.Size = New System.Drawing.Size(110, 22)
        Me.CableResistanceT.MaxValue = 1000R
        Me.CableResistanceT.MinValue = 0.0001R
        Me.CableResistanceT.ReadOnly = True
        Me.CableResistanceT.TabIndex = 730
        Me.CableResistanceT.WatermarkText = "Resistance"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(285, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 20)
        Me.Label25.TabIndex = 731
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.Values.Text = "Ohm/km"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(350, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 20)
        Me.Label26.TabIndex = 732
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.Values.Text = "Reactance"
        '
        'CableReactanceT
        '
        Me.CableReactanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableReactanceT.DisplayFormat = "#####0.####"
        Me.CableReactanceT.ForeColor = System.Drawing.Color.Blue
        Me.CableReactanceT.Increment = 1.0R
        Me.CableReactanceT.Location = New System.Drawing.Point(500, 10)
        Me.CableReactanceT.Name = "CableReactanceT"
        Me.CableReactanceT.Size = New System.Drawing.Size(110, 22)
        Me.CableReactanceT.MaxValue = 1000R
        Me.CableReactanceT.MinValue = 0R
        Me.CableReactanceT.ReadOnly = True
        Me.CableReactanceT.TabIndex = 733
        Me.CableReactanceT.WatermarkText = "Reactance"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(615, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 20)
        Me.Label27.TabIndex = 734
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.Values.Text = "Ohm/km"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 20)
        Me.Label28.TabIndex = 735
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.Values.Text = "Impedance"
        '
        'CableImpedanceT
        '
        Me.CableImpedanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableImpedanceT.DisplayFormat = "#####0.####"
        Me.CableImpedanceT.ForeColor = System.Drawing.Color.Blue
        Me.CableImpedanceT.Increment = 1.0R
        Me.CableImpedanceT.Location = New System.Drawing.Point(170, 40)
        Me.CableImpedanceT.Name = "CableImpedanceT"
        Me.CableImpedanceT.Size = New System.Drawing.Size(110, 22)
        Me.CableImpedanceT.MaxValue = 1000R
        Me.CableImpedanceT.MinValue = 0R
        Me.CableImpedanceT.ReadOnly = True
        Me.CableImpedanceT.TabIndex = 736
        Me.CableImpedanceT.WatermarkText = "Impedance"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(285, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 20)
        Me.Label29.TabIndex = 737
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label29.Values.Text = "Ohm/km"
        '
        'eDSelectCableB
        '
        Me.eDSelectCableB.Text = "Select Cable"
        Me.eDSelectCableB.ToolTipBody = "Select Cable From Library"
        Me.eDSelectCableB.ToolTipTitle = "dradaRio"
        Me.eDSelectCableB.UniqueName = "8DECC05DBE66AF8747C550B8AA03C03A"
        '
        'CableSelectionG
        '
        Me.CableSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectCableB})
        Me.CableSelectionG.HeaderVisibleSecondary = False
        Me.CableSelectionG.Location = New System.Drawing.Point(10, 290)
        Me.CableSelectionG.Name = "CableSelectionG"
        Me.CableSelectionG.Size = New System.Drawing.Size(690, 100)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label24)
        Me.CableSelectionG.Panel.Controls.Add(Me.CableResistanceT)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label25)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label26)
        Me.CableSelectionG.Panel.Controls.Add(Me.CableReactanceT)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label27)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label28)
        Me.CableSelectionG.Panel.Controls.Add(Me.CableImpedanceT)
        Me.CableSelectionG.Panel.Controls.Add(Me.Label29)
        Me.CableSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableSelectionG.TabIndex = 738
        Me.CableSelectionG.ValuesPrimary.Heading = "Cable"
        Me.CableSelectionG.ValuesPrimary.Description = "[Cable Not Selected]"
        Me.CableSelectionG.ValuesPrimary.Image = Nothing
        '
        'CableDataGridT
        '
        Me.CableDataGridT.AllowUserToAddRows = False
        Me.CableDataGridT.AllowUserToDeleteRows = False
        Me.CableDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CableDataGridT.MultiSelect = False
        Me.CableDataGridT.Name = "CableDataGridT"
        Me.CableDataGridT.ReadOnly = True
        Me.CableDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CableDataGridT.TabIndex = 739
        '
        'CableDataG
        '
        Me.CableDataG.HeaderVisibleSecondary = False
        Me.CableDataG.Location = New System.Drawing.Point(10, 400)
        Me.CableDataG.Name = "CableDataG"
        Me.CableDataG.Size = New System.Drawing.Size(690, 150)
        Me.CableDataG.Panel.Controls.Add(Me.CableDataGridT)
        Me.CableDataG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableDataG.TabIndex = 740
        Me.CableDataG.ValuesPrimary.Heading = "Select Cable"
        Me.CableDataG.ValuesPrimary.Image = Nothing
        Me.CableDataG.Visible = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 20)
        Me.Label30.TabIndex = 741
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.Values.Text = "Total Poles"
        '
        'TotalPoleTT
        '
        Me.TotalPoleTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalPoleTT.DisplayFormat = "#####0"
        Me.TotalPoleTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalPoleTT.Increment = 1.0R
        Me.TotalPoleTT.Location = New System.Drawing.Point(170, 10)
        Me.TotalPoleTT.Name = "TotalPoleTT"
        Me.TotalPoleTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalPoleTT.MaxValue = 1000000R
        Me.TotalPoleTT.MinValue = 0R
        Me.TotalPoleTT.ReadOnly = True
        Me.TotalPoleTT.TabIndex = 742
        Me.TotalPoleTT.WatermarkText = "Total Poles"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(350, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(150, 20)
        Me.Label31.TabIndex = 743
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label31.Values.Text = "Fitting Watts"
        '
        'FittingWattsTT
        '
        Me.FittingWattsTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FittingWattsTT.DisplayFormat = "#####0.###"
        Me.FittingWattsTT.ForeColor = System.Drawing.Color.Blue
        Me.FittingWattsTT.Increment = 1.0R
        Me.FittingWattsTT.Location = New System.Drawing.Point(500, 10)
        Me.FittingWattsTT.Name = "FittingWattsTT"
        Me.FittingWattsTT.Size = New System.Drawing.Size(110, 22)
        Me.FittingWattsTT.MaxValue = 1000000R
        Me.FittingWattsTT.MinValue = 0R
        Me.FittingWattsTT.ReadOnly = True
        Me.FittingWattsTT.TabIndex = 744
        Me.FittingWattsTT.WatermarkText = "Fitting Watts"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(615, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 20)
        Me.Label32.TabIndex = 745
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label32.Values.Text = "W"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 20)
        Me.Label33.TabIndex = 746
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.Values.Text = "Fitting Current"
        '
        'FittingAmpTT
        '
        Me.FittingAmpTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FittingAmpTT.DisplayFormat = "#####0.###"
        Me.FittingAmpTT.ForeColor = System.Drawing.Color.Blue
        Me.FittingAmpTT.Increment = 1.0R
        Me.FittingAmpTT.Location = New System.Drawing.Point(170, 40)
        Me.FittingAmpTT.Name = "FittingAmpTT"
        Me.FittingAmpTT.Size = New System.Drawing.Size(110, 22)
        Me.FittingAmpTT.MaxValue = 1000000R
        Me.FittingAmpTT.MinValue = 0R
        Me.FittingAmpTT.ReadOnly = True
        Me.FittingAmpTT.TabIndex = 747
        Me.FittingAmpTT.WatermarkText = "Fitting Current"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(285, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 20)
        Me.Label34.TabIndex = 748
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.Values.Text = "Amp"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(350, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 20)
        Me.Label35.TabIndex = 749
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label35.Values.Text = "Total Load"
        '
        'TotalLoadTT
        '
        Me.TotalLoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalLoadTT.DisplayFormat = "#####0.###"
        Me.TotalLoadTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalLoadTT.Increment = 1.0R
        Me.TotalLoadTT.Location = New System.Drawing.Point(500, 40)
        Me.TotalLoadTT.Name = "TotalLoadTT"
        Me.TotalLoadTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalLoadTT.MaxValue = 1000000R
        Me.TotalLoadTT.MinValue = 0R
        Me.TotalLoadTT.ReadOnly = True
        Me.TotalLoadTT.TabIndex = 750
        Me.TotalLoadTT.WatermarkText = "Total Load"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(615, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 20)
        Me.Label36.TabIndex = 751
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.Values.Text = "kW"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(150, 20)
        Me.Label37.TabIndex = 752
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.Values.Text = "Total Current"
        '
        'TotalAmpTT
        '
        Me.TotalAmpTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalAmpTT.DisplayFormat = "#####0.###"
        Me.TotalAmpTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalAmpTT.Increment = 1.0R
        Me.TotalAmpTT.Location = New System.Drawing.Point(170, 70)
        Me.TotalAmpTT.Name = "TotalAmpTT"
        Me.TotalAmpTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalAmpTT.MaxValue = 1000000R
        Me.TotalAmpTT.MinValue = 0R
        Me.TotalAmpTT.ReadOnly = True
        Me.TotalAmpTT.TabIndex = 753
        Me.TotalAmpTT.WatermarkText = "Total Current"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(285, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 754
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.Values.Text = "Amp"
        '
        'ResultG
        '
        Me.ResultG.HeaderVisibleSecondary = False
        Me.ResultG.Location = New System.Drawing.Point(10, 10)
        Me.ResultG.Name = "ResultG"
        Me.ResultG.Size = New System.Drawing.Size(690, 130)
        Me.ResultG.Panel.Controls.Add(Me.Label30)
        Me.ResultG.Panel.Controls.Add(Me.TotalPoleTT)
        Me.ResultG.Panel.Controls.Add(Me.Label31)
        Me.ResultG.Panel.Controls.Add(Me.FittingWattsTT)
        Me.ResultG.Panel.Controls.Add(Me.Label32)
        Me.ResultG.Panel.Controls.Add(Me.Label33)
        Me.ResultG.Panel.Controls.Add(Me.FittingAmpTT)
        Me.ResultG.Panel.Controls.Add(Me.Label34)
        Me.ResultG.Panel.Controls.Add(Me.Label35)
        Me.ResultG.Panel.Controls.Add(Me.TotalLoadTT)
        Me.ResultG.Panel.Controls.Add(Me.Label36)
        Me.ResultG.Panel.Controls.Add(Me.Label37)
        Me.ResultG.Panel.Controls.Add(Me.TotalAmpTT)
        Me.ResultG.Panel.Controls.Add(Me.Label8)
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultG.TabIndex = 755
        Me.ResultG.ValuesPrimary.Heading = "Results"
        Me.ResultG.ValuesPrimary.Image = Nothing
        '
        'PoleDataGridTT
        '
        Me.PoleDataGridTT.AllowUserToAddRows = False
        Me.PoleDataGridTT.AllowUserToDeleteRows = False
        Me.PoleDataGridTT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PoleDataGridTT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PoleNoGT, Me.DistanceGT, Me.kWGT, Me.AmpGT, Me.VoltageVGT, Me.VoltagePerGT, Me.DropVGT, Me.DropPerGT})
        Me.PoleDataGridTT.Location = New System.Drawing.Point(10, 150)
        Me.PoleDataGridTT.Name = "PoleDataGridTT"
        Me.PoleDataGridTT.Size = New System.Drawing.Size(690, 400)
        Me.PoleDataGridTT.ReadOnly = True
        Me.PoleDataGridTT.TabIndex = 756
        '
        'PoleNoGT
        '
        Me.PoleNoGT.HeaderText = "Pole No"
        Me.PoleNoGT.Name = "PoleNoGT"
        Me.PoleNoGT.ReadOnly = True
        '
        'DistanceGT
        '
        Me.DistanceGT.HeaderText = "Distance (Mtr)"
        Me.DistanceGT.Name = "DistanceGT"
        Me.DistanceGT.ReadOnly = True
        Me.DistanceGT.DisplayFormat = "0.##"
        '
        'kWGT
        '
        Me.kWGT.HeaderText = "Load (kW)"
        Me.kWGT.Name = "kWGT"
        Me.kWGT.ReadOnly = True
        Me.kWGT.DisplayFormat = "0.###"
        '
        'AmpGT
        '
        Me.AmpGT.HeaderText = "Current (Amp)"
        Me.AmpGT.Name = "AmpGT"
        Me.AmpGT.ReadOnly = True
        Me.AmpGT.DisplayFormat = "0.###"
        '
        'VoltageVGT
        '
        Me.VoltageVGT.HeaderText = "Voltage (V)"
        Me.VoltageVGT.Name = "VoltageVGT"
        Me.VoltageVGT.ReadOnly = True
        Me.VoltageVGT.DisplayFormat = "0.##"
        '
        'VoltagePerGT
        '
        Me.VoltagePerGT.HeaderText = "Voltage (%)"
        Me.VoltagePerGT.Name = "VoltagePerGT"
        Me.VoltagePerGT.ReadOnly = True
        Me.VoltagePerGT.DisplayFormat = "0.##"
        '
        'DropVGT
        '
        Me.DropVGT.HeaderText = "Drop (V)"
        Me.DropVGT.Name = "DropVGT"
        Me.DropVGT.ReadOnly = True
        Me.DropVGT.DisplayFormat = "0.###"
        '
        'DropPerGT
        '
        Me.DropPerGT.HeaderText = "Drop (%)"
        Me.DropPerGT.Name = "DropPerGT"
        Me.DropPerGT.ReadOnly = True
        Me.DropPerGT.DisplayFormat = "0.###"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.Location = New System.Drawing.Point(110, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.Size = New System.Drawing.Size(570, 23)
        Me.ProjectNameT.TabIndex = 757
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(95, 20)
        Me.eDKLProjectName.TabIndex = 758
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
        Me.DesignByT.TabIndex = 759
        Me.DesignByT.WatermarkText = "Designed By"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedBy.TabIndex = 760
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
        Me.DesignIDT.TabIndex = 761
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedID.TabIndex = 762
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
        Me.EquipmentIDT.TabIndex = 763
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLEquipmentID.TabIndex = 764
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
        Me.RevisionNoT.TabIndex = 765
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
        Me.eDKLRevisionNo.TabIndex = 766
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
        Me.RevisionDateT.TabIndex = 767
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRevisionDate.TabIndex = 768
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
        Me.RemarksT.TabIndex = 769
        Me.RemarksT.WatermarkText = "Remarks"
        Me.RemarksT.Multiline = True
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRemarks.TabIndex = 770
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'SaveB
        '
        Me.SaveB.Text = "Save"
        Me.SaveB.ToolTipBody = "Save Calculation"
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "2A416EC531275697D2331A4182A4903A"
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
        Me.ProjectDetailsG.TabIndex = 771
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'OpenB
        '
        Me.OpenB.Text = "Open"
        Me.OpenB.ToolTipBody = "Open Calculation"
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "647852E31A7E009831A14EB7EDA2B1E9"
        '
        'ReportB
        '
        Me.ReportB.Text = "Report"
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "2E568DC40646A0781D8663308B8DD302"
        '
        'DeleteB
        '
        Me.DeleteB.Text = "Delete"
        Me.DeleteB.ToolTipBody = "Delete Calculation"
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "0F7437E96F418F78CCF3E9317590F1D9"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Text = "Copy"
        Me.CreateCopyB.ToolTipBody = "Create Copy Of Calculation"
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "D936AC63C02A6FEF14A754AF3CA03739"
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
        Me.SavedDataGridT.TabIndex = 772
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
        Me.StoredCalculationG.TabIndex = 773
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        '
        'InputTabT
        '
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.CableSelectionG)
        Me.InputTabT.Controls.Add(Me.CableDataG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(710, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "B4DBDE7269D1F8061E25ED7BCF582EDF"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.Controls.Add(Me.ResultG)
        Me.ResultsTabT.Controls.Add(Me.PoleDataGridTT)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(710, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "531F5D1FBB5291312B3D51BD1AFDB7FC"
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
        Me.SavedTabT.UniqueName = "1085043AD916E9FA8D4A070A04532BE9"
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
        Me.RetrieveTabT.UniqueName = "5069675E2D53F4848D0442EF0A2E72AA"
        '
        'eDTabControl
        '
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(900, 640)
        Me.eDTabControl.TabIndex = 774
        '
        'ResultB
        '
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "634D404FD0580C12B1FB0ACD90D0DFBD"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Show Tooltips"
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "ECC7B7EDDA0DAD550E906CC5D6FDC5CF"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Support"
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "595E8F71FBD431A85F7C80BF42E1651F"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Scratch Work"
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "7EF4B4454AA0E0B8AAB5E2E1B86A3939"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Scratch Work"
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "50DC184B0ECC3C508C6B32A67EF8F8ED"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "Single sided.png")
        Me.eDImageList.Images.SetKeyName(1, "Opposite.png")
        Me.eDImageList.Images.SetKeyName(2, "Staggered.png")
        Me.eDImageList.Images.SetKeyName(3, "Central Verge.png")
        Me.eDImageList.Images.SetKeyName(4, "Central Staggered.png")
        '
        'eDStreetLightCableSizingF
        '
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSuperToolTipB, Me.eDSupportB, Me.eDSaveProject, Me.eDOpenProject})
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.eDTabControl)
        Me.Name = "eDStreetLightCableSizingF"
        Me.Text = "Cable Selection - Street Light"
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        Me.CableSelectionG.Panel.ResumeLayout(False)
        Me.CableSelectionG.ResumeLayout(False)
        Me.CableDataG.Panel.ResumeLayout(False)
        Me.CableDataG.ResumeLayout(False)
        Me.ResultG.Panel.ResumeLayout(False)
        Me.ResultG.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        Me.InputTabT.ResumeLayout(False)
        Me.ResultsTabT.ResumeLayout(False)
        Me.SavedTabT.ResumeLayout(False)
        Me.RetrieveTabT.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
