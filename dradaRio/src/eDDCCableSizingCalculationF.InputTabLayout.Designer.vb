Partial Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDCCableSizingCalculationF))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(508, 363)
        Me.SavedDataGridT.TabIndex = 2
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'UnitT
        '
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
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
        Me.UnitT.Items.AddRange(New Object() {Me.kWT, Me.WT, Me.AmpT})
        Me.UnitT.Location = New System.Drawing.Point(440, 10)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(60, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.UnitT.TabIndex = 452
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Operating Load Unit"
        '
        'kWT
        '
        Me.kWT.Text = "KW"
        '
        'WT
        '
        Me.WT.Text = "WATT"
        '
        'AmpT
        '
        Me.AmpT.Text = "AMP"
        '
        'CoreT
        '
        Me.CoreT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CoreT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoreT.DisplayMember = "Text"
        Me.CoreT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CoreT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.ForeColor = System.Drawing.Color.Blue
        Me.CoreT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreT, True)
        Me.CoreT.ItemHeight = 16
        Me.CoreT.Items.AddRange(New Object() {Me.T1C, Me.T2C, Me.T3C})
        Me.CoreT.Location = New System.Drawing.Point(360, 10)
        Me.CoreT.Name = "CoreT"
        Me.CoreT.Size = New System.Drawing.Size(80, 22)
        Me.CoreT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CoreT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("CoreT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.CoreT.TabIndex = 371
        Me.CoreT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.WatermarkText = "1C"
        '
        'T1C
        '
        Me.T1C.Text = "1C"
        '
        'T2C
        '
        Me.T2C.Text = "2C"
        '
        'T3C
        '
        Me.T3C.Text = "3C"
        '
        'InsulationTypeT
        '
        Me.InsulationTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.DisplayMember = "Text"
        Me.InsulationTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeT, True)
        Me.InsulationTypeT.ItemHeight = 16
        Me.InsulationTypeT.Location = New System.Drawing.Point(130, 10)
        Me.InsulationTypeT.Name = "InsulationTypeT"
        Me.InsulationTypeT.Size = New System.Drawing.Size(80, 22)
        Me.InsulationTypeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulationTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("InsulationTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.InsulationTypeT.TabIndex = 373
        Me.InsulationTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.WatermarkText = "Ground"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageDrag = True
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.CompareTabT, Me.T1TabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(579, 411)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.CableConfigurationsG)
        Me.InputTabT.Controls.Add(Me.ShortCircuitRatingG)
        Me.InputTabT.Controls.Add(Me.DeratingFactorG)
        Me.InputTabT.Controls.Add(Me.CurrentCarringCapacityG)
        Me.InputTabT.Controls.Add(Me.NominalVoltageDropG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(529, 409)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Inputs"
        Me.InputTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'CableConfigurationsG
        '
        Me.CableConfigurationsG.AllowButtonSpecToolTips = True
        Me.CableConfigurationsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDLibraryDataB, Me.eDCustomDataB, Me.eDCableDataB})
        Me.CableConfigurationsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.CableConfigurationsG.HeaderVisibleSecondary = False
        Me.CableConfigurationsG.Location = New System.Drawing.Point(10, 330)
        Me.CableConfigurationsG.Name = "CableConfigurationsG"
        '
        'CableConfigurationsG.Panel
        '
        Me.CableConfigurationsG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.CableConfigurationsG.Panel.Controls.Add(Me.InsulationTypeT)
        Me.CableConfigurationsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CableConfigurationsG.Panel.Controls.Add(Me.CoreT)
        Me.CableConfigurationsG.Size = New System.Drawing.Size(510, 70)
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationsG.TabIndex = 540
        Me.CableConfigurationsG.Tag = ""
        Me.CableConfigurationsG.ValuesPrimary.Heading = "Cable Configuration (Library Data)"
        Me.CableConfigurationsG.ValuesPrimary.Image = Nothing
        Me.CableConfigurationsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDLibraryDataB
        '
        Me.eDLibraryDataB.Image = CType(resources.GetObject("eDLibraryDataB.Image"), System.Drawing.Image)
        Me.eDLibraryDataB.Text = "Library Data"
        Me.eDLibraryDataB.ToolTipBody = "Press Here To Check Data"
        Me.eDLibraryDataB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDLibraryDataB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDLibraryDataB.ToolTipTitle = "dradaRio"
        Me.eDLibraryDataB.UniqueName = "D00F7F1868C94D5110B3E797D1637C4C"
        '
        'eDCustomDataB
        '
        Me.eDCustomDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDCustomDataB.Image = CType(resources.GetObject("eDCustomDataB.Image"), System.Drawing.Image)
        Me.eDCustomDataB.Text = "Custom Data"
        Me.eDCustomDataB.ToolTipBody = "Press Here To Enter Custom Data"
        Me.eDCustomDataB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDCustomDataB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDCustomDataB.ToolTipTitle = "dradaRio"
        Me.eDCustomDataB.UniqueName = "51CF4D0C368A42FA85B3142C5D345128"
        '
        'eDCableDataB
        '
        Me.eDCableDataB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDCableDataB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Inherit
        Me.eDCableDataB.Image = CType(resources.GetObject("eDCableDataB.Image"), System.Drawing.Image)
        Me.eDCableDataB.ToolTipBody = "Click Here To Select Data (Toggle)"
        Me.eDCableDataB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDCableDataB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDCableDataB.ToolTipTitle = "dradaRio"
        Me.eDCableDataB.UniqueName = "FCD517C41D244FEDE69057209EB69747"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(250, 10)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 374
        Me.KryptonLabel7.Values.Text = "Core"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(95, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 372
        Me.KryptonLabel6.Values.Text = "Insulation Type"
        '
        'ShortCircuitRatingG
        '
        Me.ShortCircuitRatingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.ShortCircuitRatingG.HeaderVisibleSecondary = False
        Me.ShortCircuitRatingG.Location = New System.Drawing.Point(10, 250)
        Me.ShortCircuitRatingG.Name = "ShortCircuitRatingG"
        '
        'ShortCircuitRatingG.Panel
        '
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.TripTimeT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.SCCurrentT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label17)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label8)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label76)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label9)
        Me.ShortCircuitRatingG.Size = New System.Drawing.Size(510, 70)
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitRatingG.TabIndex = 4
        Me.ShortCircuitRatingG.Tag = ""
        Me.ShortCircuitRatingG.ValuesPrimary.Heading = "Short Circuit Rating"
        Me.ShortCircuitRatingG.ValuesPrimary.Image = Nothing
        Me.ShortCircuitRatingG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(440, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 160
        Me.Label17.Values.Text = "Sec"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(250, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 156
        Me.Label8.Values.Text = "Trip Time"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(210, 10)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 18)
        Me.Label76.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label76.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.TabIndex = 161
        Me.Label76.Values.Text = "kA"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 158
        Me.Label9.Values.Text = "S. C. Current"
        '
        'DeratingFactorG
        '
        Me.DeratingFactorG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.DeratingFactorG.HeaderVisibleSecondary = False
        Me.DeratingFactorG.Location = New System.Drawing.Point(10, 170)
        Me.DeratingFactorG.Name = "DeratingFactorG"
        '
        'DeratingFactorG.Panel
        '
        Me.DeratingFactorG.Panel.Controls.Add(Me.FinalCableTempT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.Label56)
        Me.DeratingFactorG.Panel.Controls.Add(Me.Label24)
        Me.DeratingFactorG.Panel.Controls.Add(Me.InstalationMethodT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.Label27)
        Me.DeratingFactorG.Panel.Controls.Add(Me.XTempT)
        Me.DeratingFactorG.Size = New System.Drawing.Size(510, 70)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.TabIndex = 3
        Me.DeratingFactorG.Tag = ""
        Me.DeratingFactorG.ValuesPrimary.Heading = "Derating Factor Calculation"
        Me.DeratingFactorG.ValuesPrimary.Image = Nothing
        Me.DeratingFactorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(440, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 230
        Me.Label56.Values.Text = "°C"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 33)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 370
        Me.Label24.Values.Text = "Installation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Method"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(250, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(105, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 227
        Me.Label27.Values.Text = "Final Cable Temp"
        '
        'CurrentCarringCapacityG
        '
        Me.CurrentCarringCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.CurrentCarringCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarringCapacityG.Location = New System.Drawing.Point(10, 10)
        Me.CurrentCarringCapacityG.Name = "CurrentCarringCapacityG"
        '
        'CurrentCarringCapacityG.Panel
        '
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.UnitT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label16)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label2)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingLoadT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label75)
        Me.CurrentCarringCapacityG.Size = New System.Drawing.Size(510, 70)
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarringCapacityG.TabIndex = 1
        Me.CurrentCarringCapacityG.Tag = ""
        Me.CurrentCarringCapacityG.ValuesPrimary.Heading = "Current Carrying Capacity"
        Me.CurrentCarringCapacityG.ValuesPrimary.Image = Nothing
        Me.CurrentCarringCapacityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(119, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 371
        Me.Label16.Values.Text = "Nominal DC Voltage"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(250, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 372
        Me.Label2.Values.Text = "Operating  Load"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(210, 10)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 18)
        Me.Label75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.TabIndex = 451
        Me.Label75.Values.Text = "Volt"
        '
        'NominalVoltageDropG
        '
        Me.NominalVoltageDropG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.NominalVoltageDropG.HeaderVisibleSecondary = False
        Me.NominalVoltageDropG.Location = New System.Drawing.Point(10, 90)
        Me.NominalVoltageDropG.Name = "NominalVoltageDropG"
        '
        'NominalVoltageDropG.Panel
        '
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.NominalVoltageDropLimitT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label77)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.CableLengthT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label78)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label21)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label18)
        Me.NominalVoltageDropG.Size = New System.Drawing.Size(510, 70)
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropG.TabIndex = 2
        Me.NominalVoltageDropG.Tag = ""
        Me.NominalVoltageDropG.ValuesPrimary.Heading = "Nominal Voltage Drop"
        Me.NominalVoltageDropG.ValuesPrimary.Image = Nothing
        Me.NominalVoltageDropG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Maroon
        Me.Label77.Location = New System.Drawing.Point(10, 10)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(100, 33)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.TabIndex = 157
        Me.Label77.Values.Text = "Nominal Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(210, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(23, 18)
        Me.Label78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.TabIndex = 159
        Me.Label78.Values.Text = "%"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(440, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 375
        Me.Label21.Values.Text = "Mtr"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(250, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 374
        Me.Label18.Values.Text = "Cable Length"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.CableParametersG)
        Me.ResultsTabT.Controls.Add(Me.SelectCableHG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(529, 409)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'CableParametersG
        '
        Me.CableParametersG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.CableParametersG.HeaderVisibleSecondary = False
        Me.CableParametersG.Location = New System.Drawing.Point(10, 250)
        Me.CableParametersG.Name = "CableParametersG"
        '
        'CableParametersG.Panel
        '
        Me.CableParametersG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CableParametersG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CableParametersG.Panel.Controls.Add(Me.Label10)
        Me.CableParametersG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.CableParametersG.Panel.Controls.Add(Me.Label49)
        Me.CableParametersG.Panel.Controls.Add(Me.Label4)
        Me.CableParametersG.Panel.Controls.Add(Me.Label48)
        Me.CableParametersG.Panel.Controls.Add(Me.Label51)
        Me.CableParametersG.Panel.Controls.Add(Me.Label12)
        Me.CableParametersG.Panel.Controls.Add(Me.SCCurrentTT)
        Me.CableParametersG.Panel.Controls.Add(Me.Label41)
        Me.CableParametersG.Panel.Controls.Add(Me.Label13)
        Me.CableParametersG.Panel.Controls.Add(Me.PowerLossTT)
        Me.CableParametersG.Panel.Controls.Add(Me.Label3)
        Me.CableParametersG.Panel.Controls.Add(Me.Label38)
        Me.CableParametersG.Panel.Controls.Add(Me.CableSizeTT)
        Me.CableParametersG.Panel.Controls.Add(Me.VoltageDropPTT)
        Me.CableParametersG.Panel.Controls.Add(Me.VoltageDropTT)
        Me.CableParametersG.Panel.Controls.Add(Me.DCCurrentTT)
        Me.CableParametersG.Panel.Controls.Add(Me.PowerLossPTT)
        Me.CableParametersG.Panel.Controls.Add(Me.Label20)
        Me.CableParametersG.Panel.Controls.Add(Me.Label1)
        Me.CableParametersG.Panel.Controls.Add(Me.Label7)
        Me.CableParametersG.Panel.Controls.Add(Me.Label14)
        Me.CableParametersG.Panel.Controls.Add(Me.ResistanceAtFinalTT)
        Me.CableParametersG.Panel.Controls.Add(Me.NoOfCableTT)
        Me.CableParametersG.Size = New System.Drawing.Size(508, 150)
        Me.CableParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopRight) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopLeft), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CableParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CableParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CableParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableParametersG.TabIndex = 644
        Me.CableParametersG.Tag = ""
        Me.CableParametersG.ValuesPrimary.Heading = "Calculated Parameters"
        Me.CableParametersG.ValuesPrimary.Image = Nothing
        Me.CableParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(460, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(42, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 481
        Me.KryptonLabel5.Values.Text = "Ω/Mtr"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(270, 70)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(82, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 479
    End Sub

End Class
