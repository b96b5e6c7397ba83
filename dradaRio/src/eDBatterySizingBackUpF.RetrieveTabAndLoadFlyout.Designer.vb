Partial Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: project labels, the retrieve page, the load fly-out panel,
    'form settings and the end of the initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingBackUpF))
        Me.eDKLRevisionNo.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 55
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(84, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 701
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
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.Size = New System.Drawing.Size(660, 22)
        Me.DesignByT.TabIndex = 702
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(84, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 703
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(84, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 704
        Me.eDKLEquipmentID.Values.Text = "Battery ID"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 705
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(84, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 706
        Me.eDKLRemarks.Values.Text = "Remarks"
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
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(789, 519)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "3B42102D2BA01C7FE407DEB1760E387E"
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
        Me.StoredCalculationG.Size = New System.Drawing.Size(770, 500)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 707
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
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.eDFlyPanel)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(789, 519)
        Me.KryptonPage1.Text = ""
        Me.KryptonPage1.TextTitle = ""
        Me.KryptonPage1.ToolTipBody = "Load Details"
        Me.KryptonPage1.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.KryptonPage1.ToolTipTitle = "dradaRio"
        Me.KryptonPage1.UniqueName = "862575545EB32326BB6DF3DF169F67DF"
        Me.KryptonPage1.Visible = False
        '
        'eDFlyPanel
        '
        Me.eDFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyPanel.IsSplitterFixed = True
        Me.eDFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDFlyPanel.Name = "eDFlyPanel"
        Me.eDFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyPanel.Panel1
        '
        Me.eDFlyPanel.Panel1.Controls.Add(Me.eDNewLoadFlyOutCloseB)
        Me.eDFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyPanel.Panel2
        '
        Me.eDFlyPanel.Panel2.Controls.Add(Me.PECNGroungG)
        Me.eDFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyPanel.Size = New System.Drawing.Size(270, 310)
        Me.eDFlyPanel.SplitterDistance = 25
        Me.eDFlyPanel.SplitterWidth = 0
        Me.eDFlyPanel.TabIndex = 708
        '
        'eDNewLoadFlyOutCloseB
        '
        Me.eDNewLoadFlyOutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDNewLoadFlyOutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDNewLoadFlyOutCloseB.Location = New System.Drawing.Point(245, 0)
        Me.eDNewLoadFlyOutCloseB.Name = "eDNewLoadFlyOutCloseB"
        Me.eDNewLoadFlyOutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDNewLoadFlyOutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDNewLoadFlyOutCloseB.TabIndex = 709
        Me.eDNewLoadFlyOutCloseB.Values.Text = "X"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 710
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'PECNGroungG
        '
        Me.PECNGroungG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddLoadB, Me.InsertLoadB, Me.ChangeLoadB, Me.CalculateLoadB})
        Me.PECNGroungG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PECNGroungG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.PECNGroungG.HeaderVisibleSecondary = False
        Me.PECNGroungG.Location = New System.Drawing.Point(0, 0)
        Me.PECNGroungG.Name = "PECNGroungG"
        '
        'PECNGroungG.Panel
        '
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceNameT)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceLoadT)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceUnitT)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceVoltageT)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label2)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.PECNGroungG.Panel.Controls.Add(Me.DevicePhaseT)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.PECNGroungG.Panel.Controls.Add(Me.DevicePFT)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceLoadWattT)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label51)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceQtyT)
        Me.PECNGroungG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.PECNGroungG.Panel.Controls.Add(Me.DeviceTotalLoadWattT)
        Me.PECNGroungG.Panel.Controls.Add(Me.Label52)
        Me.PECNGroungG.Size = New System.Drawing.Size(270, 285)
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNGroungG.TabIndex = 711
        Me.PECNGroungG.ValuesPrimary.Heading = "Load Details"
        Me.PECNGroungG.ValuesPrimary.Image = Nothing
        '
        'AddLoadB
        '
        Me.AddLoadB.ToolTipBody = "Add Load"
        Me.AddLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddLoadB.ToolTipTitle = "dradaRio"
        Me.AddLoadB.UniqueName = "D67E253C7D04C84EEFD5B012DB02023E"
        Me.AddLoadB.Text = "Add"
        '
        'InsertLoadB
        '
        Me.InsertLoadB.ToolTipBody = "Insert Load"
        Me.InsertLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertLoadB.ToolTipTitle = "dradaRio"
        Me.InsertLoadB.UniqueName = "2050598700BAFFCCE6DB8520FD5CAA6B"
        Me.InsertLoadB.Text = "Insert"
        '
        'ChangeLoadB
        '
        Me.ChangeLoadB.ToolTipBody = "Change Load"
        Me.ChangeLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeLoadB.ToolTipTitle = "dradaRio"
        Me.ChangeLoadB.UniqueName = "29C4F8C9D80F201BE67A37117EFF6D9B"
        Me.ChangeLoadB.Text = "Change"
        '
        'CalculateLoadB
        '
        Me.CalculateLoadB.ToolTipBody = "Calculate Load"
        Me.CalculateLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CalculateLoadB.ToolTipTitle = "dradaRio"
        Me.CalculateLoadB.UniqueName = "FDD46B88355082ED6420A5184F5C0B65"
        Me.CalculateLoadB.Text = "Calculate"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 712
        Me.KryptonLabel2.Values.Text = "Device"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 713
        Me.KryptonLabel3.Values.Text = "Load"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 714
        Me.KryptonLabel4.Values.Text = "Voltage"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 715
        Me.KryptonLabel5.Values.Text = "Phase"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 716
        Me.KryptonLabel6.Values.Text = "PF"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 717
        Me.KryptonLabel7.Values.Text = "Load"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 718
        Me.KryptonLabel8.Values.Text = "Quantity"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 719
        Me.KryptonLabel9.Values.Text = "Total Load"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(175, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 720
        Me.Label2.Values.Text = "V"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(175, 160)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 20)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 721
        Me.Label51.Values.Text = "W"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(175, 220)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 20)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.TabIndex = 722
        Me.Label52.Values.Text = "W"
        '
        'eDFlyout
        '
        Me.eDFlyout.Content = Me.eDFlyPanel
        Me.eDFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDFlyout.DropShadow = False
        Me.eDFlyout.TargetControl = Me.InputsG
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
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
        'eDBatterySizingBackUpF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(839, 521)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDBatterySizingBackUpF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Battery Sizing (Back Up)"
        CType(Me.AHRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryDepthofDischargeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryAgeingFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryCapacityRatingFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InverterDCVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbPerOperTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InverterefficiencyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupTimeRequiredT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingPowerFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDContextMenu.ResumeLayout(False)
        CType(Me.BatteryAHTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryParallelTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatterySeriesTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaximumDemandTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCorrectionFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackUpVAHTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentDrainTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinInverterCapacityVATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinInverterCapacityWTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBatteriesTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceQtyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevicePFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceLoadWattT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviceTotalLoadWattT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.BatteryConfigurationHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryConfigurationHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatteryConfigurationHG.Panel.ResumeLayout(False)
        Me.BatteryConfigurationHG.ResumeLayout(False)
        CType(Me.SystemReqHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemReqHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemReqHG.Panel.ResumeLayout(False)
        Me.SystemReqHG.ResumeLayout(False)
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.eDP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDP.Panel.ResumeLayout(False)
        Me.eDP.ResumeLayout(False)
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryAHReqHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryAHReqHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatteryAHReqHG.Panel.ResumeLayout(False)
        Me.BatteryAHReqHG.ResumeLayout(False)
        CType(Me.MaxDemandHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxDemandHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaxDemandHG.Panel.ResumeLayout(False)
        Me.MaxDemandHG.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.eDFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanel.Panel2.ResumeLayout(False)
        Me.eDFlyPanel.ResumeLayout(False)
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PECNGroungG.Panel.ResumeLayout(False)
        Me.PECNGroungG.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
