Partial Class eDRelaySettingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the relay setting form: O/C and E/F relay inputs on the input page, their PMS,
    'operating time and TMS on the results page, save and retrieve pages.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDRelaySettingCalculationF))
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCFaultLevelT = New DevComponents.Editors.DoubleInput()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCAssumePST = New DevComponents.Editors.DoubleInput()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCCTRationPrimaryT = New DevComponents.Editors.DoubleInput()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCCTRationSecondaryT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCDmtT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCRelayG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFFaultLevelT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFAssumePST = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFCTRationPrimaryT = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFCTRationSecondaryT = New DevComponents.Editors.DoubleInput()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFDmtT = New DevComponents.Editors.DoubleInput()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFRelayG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCPmsTT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCOperatingTimeTT = New DevComponents.Editors.DoubleInput()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OCTmsTT = New DevComponents.Editors.DoubleInput()
        Me.OCRealyOPG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFPmsTT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFOperatingTimeTT = New DevComponents.Editors.DoubleInput()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EFTmsTT = New DevComponents.Editors.DoubleInput()
        Me.EFRelayOPG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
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
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 20)
        Me.Label1.TabIndex = 701
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.Values.Text = "Fault Level"
        '
        'OCFaultLevelT
        '
        Me.OCFaultLevelT.DisplayFormat = "#####0.###"
        Me.OCFaultLevelT.ForeColor = System.Drawing.Color.Blue
        Me.OCFaultLevelT.Location = New System.Drawing.Point(225, 10)
        Me.OCFaultLevelT.Name = "OCFaultLevelT"
        Me.OCFaultLevelT.Size = New System.Drawing.Size(110, 22)
        Me.OCFaultLevelT.TabIndex = 702
        Me.OCFaultLevelT.MinValue = 0.001R
        Me.OCFaultLevelT.MaxValue = 100000R
        Me.OCFaultLevelT.Value = 25R
        Me.OCFaultLevelT.WatermarkText = "O/C Relay Fault Level"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(340, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.TabIndex = 703
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.Values.Text = "kA"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 20)
        Me.Label2.TabIndex = 704
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.Values.Text = "Assumed Plug Setting"
        '
        'OCAssumePST
        '
        Me.OCAssumePST.DisplayFormat = "#####0.###"
        Me.OCAssumePST.ForeColor = System.Drawing.Color.Blue
        Me.OCAssumePST.Location = New System.Drawing.Point(225, 40)
        Me.OCAssumePST.Name = "OCAssumePST"
        Me.OCAssumePST.Size = New System.Drawing.Size(110, 22)
        Me.OCAssumePST.TabIndex = 705
        Me.OCAssumePST.MinValue = 0.001R
        Me.OCAssumePST.MaxValue = 100000R
        Me.OCAssumePST.Value = 100R
        Me.OCAssumePST.WatermarkText = "O/C Relay Assume PS"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(340, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 706
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.Values.Text = "%"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 20)
        Me.Label4.TabIndex = 707
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.Values.Text = "CT Ratio - Primary"
        '
        'OCCTRationPrimaryT
        '
        Me.OCCTRationPrimaryT.DisplayFormat = "#####0.###"
        Me.OCCTRationPrimaryT.ForeColor = System.Drawing.Color.Blue
        Me.OCCTRationPrimaryT.Location = New System.Drawing.Point(225, 70)
        Me.OCCTRationPrimaryT.Name = "OCCTRationPrimaryT"
        Me.OCCTRationPrimaryT.Size = New System.Drawing.Size(110, 22)
        Me.OCCTRationPrimaryT.TabIndex = 708
        Me.OCCTRationPrimaryT.MinValue = 0.001R
        Me.OCCTRationPrimaryT.MaxValue = 100000R
        Me.OCCTRationPrimaryT.Value = 400R
        Me.OCCTRationPrimaryT.WatermarkText = "O/C Relay CT Ratio - Primary"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(340, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 20)
        Me.Label6.TabIndex = 709
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.Values.Text = "A"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(210, 20)
        Me.Label7.TabIndex = 710
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.Values.Text = "CT Ratio - Secondary"
        '
        'OCCTRationSecondaryT
        '
        Me.OCCTRationSecondaryT.DisplayFormat = "#####0.###"
        Me.OCCTRationSecondaryT.ForeColor = System.Drawing.Color.Blue
        Me.OCCTRationSecondaryT.Location = New System.Drawing.Point(225, 100)
        Me.OCCTRationSecondaryT.Name = "OCCTRationSecondaryT"
        Me.OCCTRationSecondaryT.Size = New System.Drawing.Size(110, 22)
        Me.OCCTRationSecondaryT.TabIndex = 711
        Me.OCCTRationSecondaryT.MinValue = 0.001R
        Me.OCCTRationSecondaryT.MaxValue = 100000R
        Me.OCCTRationSecondaryT.Value = 1R
        Me.OCCTRationSecondaryT.WatermarkText = "O/C Relay CT Ratio - Secondary"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(340, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 712
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.Values.Text = "A"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 20)
        Me.Label9.TabIndex = 713
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.Values.Text = "Definite Minimum Time"
        '
        'OCDmtT
        '
        Me.OCDmtT.DisplayFormat = "#####0.###"
        Me.OCDmtT.ForeColor = System.Drawing.Color.Blue
        Me.OCDmtT.Location = New System.Drawing.Point(225, 130)
        Me.OCDmtT.Name = "OCDmtT"
        Me.OCDmtT.Size = New System.Drawing.Size(110, 22)
        Me.OCDmtT.TabIndex = 714
        Me.OCDmtT.MinValue = 0.001R
        Me.OCDmtT.MaxValue = 100000R
        Me.OCDmtT.Value = 0.5R
        Me.OCDmtT.WatermarkText = "O/C Relay DMT"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(340, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.TabIndex = 715
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.Values.Text = "s"
        '
        'OCRelayG
        '
        Me.OCRelayG.HeaderVisibleSecondary = False
        Me.OCRelayG.Location = New System.Drawing.Point(10, 10)
        Me.OCRelayG.Name = "OCRelayG"
        Me.OCRelayG.Size = New System.Drawing.Size(400, 200)
        Me.OCRelayG.Panel.Controls.Add(Me.Label1)
        Me.OCRelayG.Panel.Controls.Add(Me.OCFaultLevelT)
        Me.OCRelayG.Panel.Controls.Add(Me.Label11)
        Me.OCRelayG.Panel.Controls.Add(Me.Label2)
        Me.OCRelayG.Panel.Controls.Add(Me.OCAssumePST)
        Me.OCRelayG.Panel.Controls.Add(Me.Label3)
        Me.OCRelayG.Panel.Controls.Add(Me.Label4)
        Me.OCRelayG.Panel.Controls.Add(Me.OCCTRationPrimaryT)
        Me.OCRelayG.Panel.Controls.Add(Me.Label6)
        Me.OCRelayG.Panel.Controls.Add(Me.Label7)
        Me.OCRelayG.Panel.Controls.Add(Me.OCCTRationSecondaryT)
        Me.OCRelayG.Panel.Controls.Add(Me.Label8)
        Me.OCRelayG.Panel.Controls.Add(Me.Label9)
        Me.OCRelayG.Panel.Controls.Add(Me.OCDmtT)
        Me.OCRelayG.Panel.Controls.Add(Me.Label12)
        Me.OCRelayG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OCRelayG.TabIndex = 716
        Me.OCRelayG.ValuesPrimary.Heading = "O/C Relay"
        Me.OCRelayG.ValuesPrimary.Image = Nothing
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(210, 20)
        Me.Label13.TabIndex = 717
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.Values.Text = "Fault Level"
        '
        'EFFaultLevelT
        '
        Me.EFFaultLevelT.DisplayFormat = "#####0.###"
        Me.EFFaultLevelT.ForeColor = System.Drawing.Color.Blue
        Me.EFFaultLevelT.Location = New System.Drawing.Point(225, 10)
        Me.EFFaultLevelT.Name = "EFFaultLevelT"
        Me.EFFaultLevelT.Size = New System.Drawing.Size(110, 22)
        Me.EFFaultLevelT.TabIndex = 718
        Me.EFFaultLevelT.MinValue = 0.001R
        Me.EFFaultLevelT.MaxValue = 100000R
        Me.EFFaultLevelT.Value = 25R
        Me.EFFaultLevelT.WatermarkText = "E/F Relay Fault Level"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(340, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 20)
        Me.Label14.TabIndex = 719
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.Values.Text = "kA"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(210, 20)
        Me.Label16.TabIndex = 720
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.Values.Text = "Assumed Plug Setting"
        '
        'EFAssumePST
        '
        Me.EFAssumePST.DisplayFormat = "#####0.###"
        Me.EFAssumePST.ForeColor = System.Drawing.Color.Blue
        Me.EFAssumePST.Location = New System.Drawing.Point(225, 40)
        Me.EFAssumePST.Name = "EFAssumePST"
        Me.EFAssumePST.Size = New System.Drawing.Size(110, 22)
        Me.EFAssumePST.TabIndex = 721
        Me.EFAssumePST.MinValue = 0.001R
        Me.EFAssumePST.MaxValue = 100000R
        Me.EFAssumePST.Value = 20R
        Me.EFAssumePST.WatermarkText = "E/F Relay Assume PS"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(340, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.TabIndex = 722
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.Values.Text = "%"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(210, 20)
        Me.Label18.TabIndex = 723
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.Values.Text = "CT Ratio - Primary"
        '
        'EFCTRationPrimaryT
        '
        Me.EFCTRationPrimaryT.DisplayFormat = "#####0.###"
        Me.EFCTRationPrimaryT.ForeColor = System.Drawing.Color.Blue
        Me.EFCTRationPrimaryT.Location = New System.Drawing.Point(225, 70)
        Me.EFCTRationPrimaryT.Name = "EFCTRationPrimaryT"
        Me.EFCTRationPrimaryT.Size = New System.Drawing.Size(110, 22)
        Me.EFCTRationPrimaryT.TabIndex = 724
        Me.EFCTRationPrimaryT.MinValue = 0.001R
        Me.EFCTRationPrimaryT.MaxValue = 100000R
        Me.EFCTRationPrimaryT.Value = 400R
        Me.EFCTRationPrimaryT.WatermarkText = "E/F Relay CT Ratio - Primary"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(340, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.TabIndex = 725
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.Values.Text = "A"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 20)
        Me.Label21.TabIndex = 726
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.Values.Text = "CT Ratio - Secondary"
        '
        'EFCTRationSecondaryT
        '
        Me.EFCTRationSecondaryT.DisplayFormat = "#####0.###"
        Me.EFCTRationSecondaryT.ForeColor = System.Drawing.Color.Blue
        Me.EFCTRationSecondaryT.Location = New System.Drawing.Point(225, 100)
        Me.EFCTRationSecondaryT.Name = "EFCTRationSecondaryT"
        Me.EFCTRationSecondaryT.Size = New System.Drawing.Size(110, 22)
        Me.EFCTRationSecondaryT.TabIndex = 727
        Me.EFCTRationSecondaryT.MinValue = 0.001R
        Me.EFCTRationSecondaryT.MaxValue = 100000R
        Me.EFCTRationSecondaryT.Value = 1R
        Me.EFCTRationSecondaryT.WatermarkText = "E/F Relay CT Ratio - Secondary"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(340, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 20)
        Me.Label22.TabIndex = 728
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.Values.Text = "A"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 130)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(210, 20)
        Me.Label23.TabIndex = 729
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.Values.Text = "Definite Minimum Time"
        '
        'EFDmtT
        '
        Me.EFDmtT.DisplayFormat = "#####0.###"
        Me.EFDmtT.ForeColor = System.Drawing.Color.Blue
        Me.EFDmtT.Location = New System.Drawing.Point(225, 130)
        Me.EFDmtT.Name = "EFDmtT"
        Me.EFDmtT.Size = New System.Drawing.Size(110, 22)
        Me.EFDmtT.TabIndex = 730
        Me.EFDmtT.MinValue = 0.001R
        Me.EFDmtT.MaxValue = 100000R
        Me.EFDmtT.Value = 0.3R
        Me.EFDmtT.WatermarkText = "E/F Relay DMT"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(340, 130)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 20)
        Me.Label24.TabIndex = 731
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.Values.Text = "s"
        '
        'EFRelayG
        '
        Me.EFRelayG.HeaderVisibleSecondary = False
        Me.EFRelayG.Location = New System.Drawing.Point(10, 215)
        Me.EFRelayG.Name = "EFRelayG"
        Me.EFRelayG.Size = New System.Drawing.Size(400, 200)
        Me.EFRelayG.Panel.Controls.Add(Me.Label13)
        Me.EFRelayG.Panel.Controls.Add(Me.EFFaultLevelT)
        Me.EFRelayG.Panel.Controls.Add(Me.Label14)
        Me.EFRelayG.Panel.Controls.Add(Me.Label16)
        Me.EFRelayG.Panel.Controls.Add(Me.EFAssumePST)
        Me.EFRelayG.Panel.Controls.Add(Me.Label17)
        Me.EFRelayG.Panel.Controls.Add(Me.Label18)
        Me.EFRelayG.Panel.Controls.Add(Me.EFCTRationPrimaryT)
        Me.EFRelayG.Panel.Controls.Add(Me.Label19)
        Me.EFRelayG.Panel.Controls.Add(Me.Label21)
        Me.EFRelayG.Panel.Controls.Add(Me.EFCTRationSecondaryT)
        Me.EFRelayG.Panel.Controls.Add(Me.Label22)
        Me.EFRelayG.Panel.Controls.Add(Me.Label23)
        Me.EFRelayG.Panel.Controls.Add(Me.EFDmtT)
        Me.EFRelayG.Panel.Controls.Add(Me.Label24)
        Me.EFRelayG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.EFRelayG.TabIndex = 732
        Me.EFRelayG.ValuesPrimary.Heading = "E/F Relay"
        Me.EFRelayG.ValuesPrimary.Image = Nothing
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 20)
        Me.Label20.TabIndex = 733
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.Values.Text = "Plug Multiplier Setting (PMS)"
        '
        'OCPmsTT
        '
        Me.OCPmsTT.DisplayFormat = "#####0.####"
        Me.OCPmsTT.ForeColor = System.Drawing.Color.Green
        Me.OCPmsTT.Location = New System.Drawing.Point(225, 10)
        Me.OCPmsTT.Name = "OCPmsTT"
        Me.OCPmsTT.Size = New System.Drawing.Size(110, 22)
        Me.OCPmsTT.TabIndex = 734
        Me.OCPmsTT.WatermarkText = "Plug Multiplier Setting (PMS)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 20)
        Me.Label10.TabIndex = 735
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.Values.Text = "Operating Time"
        '
        'OCOperatingTimeTT
        '
        Me.OCOperatingTimeTT.DisplayFormat = "#####0.####"
        Me.OCOperatingTimeTT.ForeColor = System.Drawing.Color.Green
        Me.OCOperatingTimeTT.Location = New System.Drawing.Point(225, 40)
        Me.OCOperatingTimeTT.Name = "OCOperatingTimeTT"
        Me.OCOperatingTimeTT.Size = New System.Drawing.Size(110, 22)
        Me.OCOperatingTimeTT.TabIndex = 736
        Me.OCOperatingTimeTT.WatermarkText = "Operating Time"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(340, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.TabIndex = 737
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.Values.Text = "s"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(210, 20)
        Me.Label28.TabIndex = 738
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.Values.Text = "Time Multiplier Setting (TMS)"
        '
        'OCTmsTT
        '
        Me.OCTmsTT.DisplayFormat = "#####0.####"
        Me.OCTmsTT.ForeColor = System.Drawing.Color.Green
        Me.OCTmsTT.Location = New System.Drawing.Point(225, 70)
        Me.OCTmsTT.Name = "OCTmsTT"
        Me.OCTmsTT.Size = New System.Drawing.Size(110, 22)
        Me.OCTmsTT.TabIndex = 739
        Me.OCTmsTT.WatermarkText = "Time Multiplier Setting (TMS)"
        '
        'OCRealyOPG
        '
        Me.OCRealyOPG.HeaderVisibleSecondary = False
        Me.OCRealyOPG.Location = New System.Drawing.Point(10, 10)
        Me.OCRealyOPG.Name = "OCRealyOPG"
        Me.OCRealyOPG.Size = New System.Drawing.Size(400, 140)
        Me.OCRealyOPG.Panel.Controls.Add(Me.Label20)
        Me.OCRealyOPG.Panel.Controls.Add(Me.OCPmsTT)
        Me.OCRealyOPG.Panel.Controls.Add(Me.Label10)
        Me.OCRealyOPG.Panel.Controls.Add(Me.OCOperatingTimeTT)
        Me.OCRealyOPG.Panel.Controls.Add(Me.Label26)
        Me.OCRealyOPG.Panel.Controls.Add(Me.Label28)
        Me.OCRealyOPG.Panel.Controls.Add(Me.OCTmsTT)
        Me.OCRealyOPG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OCRealyOPG.TabIndex = 740
        Me.OCRealyOPG.ValuesPrimary.Heading = "O/C Relay Setting"
        Me.OCRealyOPG.ValuesPrimary.Image = Nothing
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 20)
        Me.Label5.TabIndex = 741
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.Values.Text = "Plug Multiplier Setting (PMS)"
        '
        'EFPmsTT
        '
        Me.EFPmsTT.DisplayFormat = "#####0.####"
        Me.EFPmsTT.ForeColor = System.Drawing.Color.Green
        Me.EFPmsTT.Location = New System.Drawing.Point(225, 10)
        Me.EFPmsTT.Name = "EFPmsTT"
        Me.EFPmsTT.Size = New System.Drawing.Size(110, 22)
        Me.EFPmsTT.TabIndex = 742
        Me.EFPmsTT.WatermarkText = "Plug Multiplier Setting (PMS)"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 20)
        Me.Label15.TabIndex = 743
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.Values.Text = "Operating Time"
        '
        'EFOperatingTimeTT
        '
        Me.EFOperatingTimeTT.DisplayFormat = "#####0.####"
        Me.EFOperatingTimeTT.ForeColor = System.Drawing.Color.Green
        Me.EFOperatingTimeTT.Location = New System.Drawing.Point(225, 40)
        Me.EFOperatingTimeTT.Name = "EFOperatingTimeTT"
        Me.EFOperatingTimeTT.Size = New System.Drawing.Size(110, 22)
        Me.EFOperatingTimeTT.TabIndex = 744
        Me.EFOperatingTimeTT.WatermarkText = "Operating Time"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(340, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 20)
        Me.Label25.TabIndex = 745
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.Values.Text = "s"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(210, 20)
        Me.Label27.TabIndex = 746
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.Values.Text = "Time Multiplier Setting (TMS)"
        '
        'EFTmsTT
        '
        Me.EFTmsTT.DisplayFormat = "#####0.####"
        Me.EFTmsTT.ForeColor = System.Drawing.Color.Green
        Me.EFTmsTT.Location = New System.Drawing.Point(225, 70)
        Me.EFTmsTT.Name = "EFTmsTT"
        Me.EFTmsTT.Size = New System.Drawing.Size(110, 22)
        Me.EFTmsTT.TabIndex = 747
        Me.EFTmsTT.WatermarkText = "Time Multiplier Setting (TMS)"
        '
        'EFRelayOPG
        '
        Me.EFRelayOPG.HeaderVisibleSecondary = False
        Me.EFRelayOPG.Location = New System.Drawing.Point(10, 150)
        Me.EFRelayOPG.Name = "EFRelayOPG"
        Me.EFRelayOPG.Size = New System.Drawing.Size(400, 140)
        Me.EFRelayOPG.Panel.Controls.Add(Me.Label5)
        Me.EFRelayOPG.Panel.Controls.Add(Me.EFPmsTT)
        Me.EFRelayOPG.Panel.Controls.Add(Me.Label15)
        Me.EFRelayOPG.Panel.Controls.Add(Me.EFOperatingTimeTT)
        Me.EFRelayOPG.Panel.Controls.Add(Me.Label25)
        Me.EFRelayOPG.Panel.Controls.Add(Me.Label27)
        Me.EFRelayOPG.Panel.Controls.Add(Me.EFTmsTT)
        Me.EFRelayOPG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.EFRelayOPG.TabIndex = 748
        Me.EFRelayOPG.ValuesPrimary.Heading = "E/F Relay Setting"
        Me.EFRelayOPG.ValuesPrimary.Image = Nothing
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
        'InputTabT
        '
        Me.InputTabT.Controls.Add(Me.OCRelayG)
        Me.InputTabT.Controls.Add(Me.EFRelayG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(710, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "6C1E0D2F4B8A4E61A1F7D51C2B9E3A01"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.Controls.Add(Me.OCRealyOPG)
        Me.ResultsTabT.Controls.Add(Me.EFRelayOPG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(710, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.ToolTipBody = "Calculated Relay Settings"
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "0E5B7C3A9D2F4A18B6C4E2D1F8A7B302"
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
        Me.SavedTabT.UniqueName = "9A3F1B7E2C5D4E60A8B1C3D5E7F90403"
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
        Me.RetrieveTabT.UniqueName = "4D2E6F8A1B3C4D5E9F0A1B2C3D4E5F04"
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
        Me.eDTabControl.TabIndex = 781
        '
        'ResultB
        '
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "7B8C9D0E1F2A4B3C8D7E6F5A4B3C2D05"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Show Tooltips"
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "2A3B4C5D6E7F4A8B9C0D1E2F3A4B5C06"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Support"
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "3B4C5D6E7F8A4B9C0D1E2F3A4B5C6D07"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Scratch Work"
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "4C5D6E7F8A9B4C0D1E2F3A4B5C6D7E08"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Scratch Work"
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "5D6E7F8A9B0C4D1E2F3A4B5C6D7E8F09"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        '
        'eDRelaySettingCalculationF
        '
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSuperToolTipB, Me.eDSupportB, Me.eDSaveProject, Me.eDOpenProject})
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.eDTabControl)
        Me.Name = "eDRelaySettingCalculationF"
        Me.Text = "Relay Setting Calculation"
    End Sub
End Class
