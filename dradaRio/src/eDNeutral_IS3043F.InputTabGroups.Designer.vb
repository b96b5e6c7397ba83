Partial Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDNeutral_IS3043F))
        Me.SavedDataGridT.TabIndex = 2
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECSizeTT
        '
        Me.PECSizeTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.DisplayMember = "Text"
        Me.PECSizeTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECSizeTT.DropDownHeight = 150
        Me.PECSizeTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECSizeTT.Enabled = False
        Me.PECSizeTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.ForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECSizeTT, True)
        Me.PECSizeTT.IntegralHeight = False
        Me.PECSizeTT.ItemHeight = 17
        Me.PECSizeTT.Location = New System.Drawing.Point(160, 40)
        Me.PECSizeTT.Name = "PECSizeTT"
        Me.PECSizeTT.Size = New System.Drawing.Size(140, 23)
        Me.PECSizeTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PECSizeTT.TabIndex = 653
        Me.PECSizeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECSizeTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.WatermarkText = "Select PEC Size"
        '
        'UnbalancedAllowedT
        '
        '
        '
        '
        Me.UnbalancedAllowedT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UnbalancedAllowedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.UnbalancedAllowedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.UnbalancedAllowedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnbalancedAllowedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnbalancedAllowedT.DisplayFormat = "####0.####"
        Me.UnbalancedAllowedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnbalancedAllowedT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnbalancedAllowedT, True)
        Me.UnbalancedAllowedT.Increment = 1.0R
        Me.UnbalancedAllowedT.Location = New System.Drawing.Point(410, 40)
        Me.UnbalancedAllowedT.MaxValue = 1000.0R
        Me.UnbalancedAllowedT.MinValue = 0.01R
        Me.UnbalancedAllowedT.Name = "UnbalancedAllowedT"
        Me.UnbalancedAllowedT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnbalancedAllowedT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("UnbalancedAllowedT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.UnbalancedAllowedT.TabIndex = 425
        Me.UnbalancedAllowedT.Value = 50.0R
        '
        'NeutralCurrentT
        '
        '
        '
        '
        Me.NeutralCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NeutralCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NeutralCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralCurrentT.DisplayFormat = "####0.####"
        Me.NeutralCurrentT.Enabled = False
        Me.NeutralCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NeutralCurrentT, True)
        Me.NeutralCurrentT.Increment = 1.0R
        Me.NeutralCurrentT.Location = New System.Drawing.Point(410, 100)
        Me.NeutralCurrentT.MaxValue = 1000.0R
        Me.NeutralCurrentT.MinValue = 0.01R
        Me.NeutralCurrentT.Name = "NeutralCurrentT"
        Me.NeutralCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NeutralCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("S.C. Curent", "dradaRio", "Message", Nothing, CType(resources.GetObject("NeutralCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.NeutralCurrentT.TabIndex = 422
        Me.NeutralCurrentT.Value = 0.01R
        '
        'NeutralLoadOnT
        '
        Me.NeutralLoadOnT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.NeutralLoadOnT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralLoadOnT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralLoadOnT.DisplayMember = "Text"
        Me.NeutralLoadOnT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NeutralLoadOnT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NeutralLoadOnT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.NeutralLoadOnT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralLoadOnT.ForeColor = System.Drawing.Color.Blue
        Me.NeutralLoadOnT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.NeutralLoadOnT, True)
        Me.NeutralLoadOnT.ItemHeight = 17
        Me.NeutralLoadOnT.Items.AddRange(New Object() {Me.ComboItem15, Me.ComboItem16})
        Me.NeutralLoadOnT.Location = New System.Drawing.Point(410, 10)
        Me.NeutralLoadOnT.Name = "NeutralLoadOnT"
        Me.NeutralLoadOnT.Size = New System.Drawing.Size(80, 23)
        Me.NeutralLoadOnT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NeutralLoadOnT, New DevComponents.DotNetBar.SuperTooltipInfo("S. C. Level Unit", "dradaRio", "Select From Options: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MVA", Nothing, CType(resources.GetObject("NeutralLoadOnT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.NeutralLoadOnT.TabIndex = 420
        '
        '
        '
        Me.NeutralLoadOnT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralLoadOnT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralLoadOnT.WatermarkText = "Neutral Load On"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "Primary Voltage"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "Secondary Voltage "
        '
        'SCCurrentT
        '
        '
        '
        '
        Me.SCCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentT.DisplayFormat = "####0.####"
        Me.SCCurrentT.Enabled = False
        Me.SCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentT, True)
        Me.SCCurrentT.Increment = 1.0R
        Me.SCCurrentT.Location = New System.Drawing.Point(150, 100)
        Me.SCCurrentT.MaxValue = 999999.0R
        Me.SCCurrentT.MinValue = 0.01R
        Me.SCCurrentT.Name = "SCCurrentT"
        Me.SCCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("S.C. Curent", "dradaRio", "Message", Nothing, CType(resources.GetObject("SCCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCCurrentT.TabIndex = 413
        Me.SCCurrentT.Value = 0.01R
        '
        'PrimaryvoltageT
        '
        '
        '
        '
        Me.PrimaryvoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PrimaryvoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PrimaryvoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PrimaryvoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PrimaryvoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PrimaryvoltageT.DisplayFormat = "####0.####"
        Me.PrimaryvoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryvoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PrimaryvoltageT, True)
        Me.PrimaryvoltageT.Increment = 1.0R
        Me.PrimaryvoltageT.Location = New System.Drawing.Point(150, 70)
        Me.PrimaryvoltageT.MaxValue = 1000.0R
        Me.PrimaryvoltageT.MinValue = 0.01R
        Me.PrimaryvoltageT.Name = "PrimaryvoltageT"
        Me.PrimaryvoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PrimaryvoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Primary Voltage", "dradaRio", "Message", Nothing, CType(resources.GetObject("PrimaryvoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PrimaryvoltageT.TabIndex = 412
        Me.PrimaryvoltageT.Value = 11.0R
        '
        'SecondaryvoltageT
        '
        '
        '
        '
        Me.SecondaryvoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SecondaryvoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SecondaryvoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SecondaryvoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SecondaryvoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SecondaryvoltageT.DisplayFormat = "####0.####"
        Me.SecondaryvoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryvoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SecondaryvoltageT, True)
        Me.SecondaryvoltageT.Increment = 1.0R
        Me.SecondaryvoltageT.Location = New System.Drawing.Point(410, 70)
        Me.SecondaryvoltageT.MaxValue = 1000.0R
        Me.SecondaryvoltageT.MinValue = 0.01R
        Me.SecondaryvoltageT.Name = "SecondaryvoltageT"
        Me.SecondaryvoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SecondaryvoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("SecondaryvoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SecondaryvoltageT.TabIndex = 409
        Me.SecondaryvoltageT.Value = 0.433R
        '
        'TrkVARatingT
        '
        '
        '
        '
        Me.TrkVARatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TrkVARatingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TrkVARatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TrkVARatingT.DisplayFormat = "####0.####"
        Me.TrkVARatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrkVARatingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TrkVARatingT, True)
        Me.TrkVARatingT.Increment = 1.0R
        Me.TrkVARatingT.Location = New System.Drawing.Point(150, 10)
        Me.TrkVARatingT.MaxValue = 1000000.0R
        Me.TrkVARatingT.MinValue = 0.01R
        Me.TrkVARatingT.Name = "TrkVARatingT"
        Me.TrkVARatingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TrkVARatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Transformer Rating", "dradaRio", "Message", Nothing, CType(resources.GetObject("TrkVARatingT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.TrkVARatingT.TabIndex = 408
        Me.TrkVARatingT.Value = 1000.0R
        '
        'PercentageimpedanceT
        '
        '
        '
        '
        Me.PercentageimpedanceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PercentageimpedanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PercentageimpedanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PercentageimpedanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PercentageimpedanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PercentageimpedanceT.DisplayFormat = "####0.####"
        Me.PercentageimpedanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentageimpedanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PercentageimpedanceT, True)
        Me.PercentageimpedanceT.Increment = 1.0R
        Me.PercentageimpedanceT.Location = New System.Drawing.Point(150, 40)
        Me.PercentageimpedanceT.MaxValue = 1000.0R
        Me.PercentageimpedanceT.MinValue = 0.01R
        Me.PercentageimpedanceT.Name = "PercentageimpedanceT"
        Me.PercentageimpedanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PercentageimpedanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Percentage Impedance", "dradaRio", "Message", Nothing, CType(resources.GetObject("PercentageimpedanceT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PercentageimpedanceT.TabIndex = 9
        Me.PercentageimpedanceT.Value = 4.0R
        '
        'ShortCircuitCurrentT
        '
        '
        '
        '
        Me.ShortCircuitCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ShortCircuitCurrentT.ButtonCustom.Image = CType(resources.GetObject("ShortCircuitCurrentT.ButtonCustom.Image"), System.Drawing.Image)
        Me.ShortCircuitCurrentT.ButtonCustom.Visible = True
        '
        '
        '
        Me.ShortCircuitCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShortCircuitCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.ShortCircuitCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitCurrentT.DisplayFormat = "###0.##"
        Me.ShortCircuitCurrentT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ShortCircuitCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitCurrentT, True)
        Me.ShortCircuitCurrentT.Increment = 0.001R
        Me.ShortCircuitCurrentT.Location = New System.Drawing.Point(190, 160)
        Me.ShortCircuitCurrentT.MaxValue = 999.0R
        Me.ShortCircuitCurrentT.MinValue = 0.001R
        Me.ShortCircuitCurrentT.Name = "ShortCircuitCurrentT"
        Me.ShortCircuitCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Range: 0.001 To 999 kA", Nothing, CType(resources.GetObject("ShortCircuitCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ShortCircuitCurrentT.TabIndex = 7
        Me.ShortCircuitCurrentT.Value = 10.0R
        '
        '
        '
        Me.ShortCircuitCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCircuitCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.WatermarkText = "Short Circuit Current"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        '
        'eDTabControl.Bar
        '
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = CType(3, ComponentFactory.Krypton.Navigator.BarItemSizing)
        '
        'eDTabControl.Button
        '
        Me.eDTabControl.Button.ButtonDisplayLogic = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplayLogic)
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = CType(0, ComponentFactory.Krypton.Navigator.CloseButtonAction)
        Me.eDTabControl.Button.CloseButtonDisplay = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplay)
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.eD1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(699, 432)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = CType(2, ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation)
        Me.ResultB.Style = CType(1, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.CorrosionConditionG)
        Me.InputTabT.Controls.Add(Me.PhaseConductorConditionG)
        Me.InputTabT.Controls.Add(Me.ProtectiveEarthingConductorSelectionG)
        Me.InputTabT.Controls.Add(Me.CalculatedParameterG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(649, 430)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'CorrosionConditionG
        '
        Me.CorrosionConditionG.AllowButtonSpecToolTips = True
        Me.CorrosionConditionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDCorrosionProtectionB})
        Me.CorrosionConditionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.CorrosionConditionG.HeaderVisibleSecondary = False
        Me.CorrosionConditionG.Location = New System.Drawing.Point(10, 350)
        Me.CorrosionConditionG.Name = "CorrosionConditionG"
        '
        'CorrosionConditionG.Panel
        '
        Me.CorrosionConditionG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CorrosionConditionG.Panel.Controls.Add(Me.CorrosionAllowanceT)
        Me.CorrosionConditionG.Panel.Controls.Add(Me.Label36)
        Me.CorrosionConditionG.Size = New System.Drawing.Size(310, 70)
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionConditionG.TabIndex = 646
        Me.CorrosionConditionG.Tag = ""
        Me.CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion"
        Me.CorrosionConditionG.ValuesPrimary.Image = Nothing
        Me.CorrosionConditionG.ValuesSecondary.Heading = ""
        '
        'eDCorrosionProtectionB
        '
        Me.eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDCorrosionProtectionB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDCorrosionProtectionB.Image = CType(resources.GetObject("eDCorrosionProtectionB.Image"), System.Drawing.Image)
        Me.eDCorrosionProtectionB.ToolTipBody = "Click If PEC Is Protected Against Corrosion"
        Me.eDCorrosionProtectionB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDCorrosionProtectionB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDCorrosionProtectionB.ToolTipTitle = "dradaRio"
        Me.eDCorrosionProtectionB.UniqueName = "D631DD200FBF403977AAFA6CDBF84886"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(121, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 643
        Me.KryptonLabel1.Values.Text = "Corrosion Allowance"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(270, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 421
        Me.Label36.Values.Text = "%"
        '
        'PhaseConductorConditionG
        '
        Me.PhaseConductorConditionG.AllowButtonSpecToolTips = True
        Me.PhaseConductorConditionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDPhaseConductorB})
        Me.PhaseConductorConditionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.PhaseConductorConditionG.HeaderVisibleSecondary = False
        Me.PhaseConductorConditionG.Location = New System.Drawing.Point(330, 10)
        Me.PhaseConductorConditionG.Name = "PhaseConductorConditionG"
        '
        'PhaseConductorConditionG.Panel
        '
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.Label37)
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.PhaseConductorCossSectionT)
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.Label38)
        Me.PhaseConductorConditionG.Size = New System.Drawing.Size(310, 80)
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorConditionG.TabIndex = 645
        Me.PhaseConductorConditionG.Tag = ""
        Me.PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material ≠ Phase Material"
        Me.PhaseConductorConditionG.ValuesPrimary.Image = Nothing
        Me.PhaseConductorConditionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDPhaseConductorB
        '
        Me.eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDPhaseConductorB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDPhaseConductorB.Image = CType(resources.GetObject("eDPhaseConductorB.Image"), System.Drawing.Image)
        Me.eDPhaseConductorB.ToolTipBody = "Click If PEC Material Is Same As Phase Conductor Material "
        Me.eDPhaseConductorB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDPhaseConductorB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDPhaseConductorB.ToolTipTitle = "dradaRio"
        Me.eDPhaseConductorB.UniqueName = "D631DD200FBF403977AAFA6CDBF84886"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 33)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 426
        Me.Label37.Values.Text = "Phase Conductor Cross " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Section Area"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(240, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 412
        Me.Label38.Values.Text = "mm²"
        '
        'ProtectiveEarthingConductorSelectionG
        '
        Me.ProtectiveEarthingConductorSelectionG.AllowButtonSpecToolTips = True
        Me.ProtectiveEarthingConductorSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAutoB})
        Me.ProtectiveEarthingConductorSelectionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ProtectiveEarthingConductorSelectionG.HeaderVisibleSecondary = False
        Me.ProtectiveEarthingConductorSelectionG.Location = New System.Drawing.Point(330, 240)
        Me.ProtectiveEarthingConductorSelectionG.Name = "ProtectiveEarthingConductorSelectionG"
        '
        'ProtectiveEarthingConductorSelectionG.Panel
        '
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECMinimumAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECSizeTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label2)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECQtyTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Size = New System.Drawing.Size(310, 180)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.TabIndex = 644
        Me.ProtectiveEarthingConductorSelectionG.Tag = ""
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Image = Nothing
        Me.ProtectiveEarthingConductorSelectionG.ValuesSecondary.Heading = ""
        '
        'eDAutoB
        '
        Me.eDAutoB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDAutoB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDAutoB.Image = CType(resources.GetObject("eDAutoB.Image"), System.Drawing.Image)
        Me.eDAutoB.ToolTipBody = "Auto/Manual Selection"
        Me.eDAutoB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDAutoB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDAutoB.ToolTipTitle = "dradaRio"
        Me.eDAutoB.UniqueName = "3B0121E8523547C180A22718898D6291"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 413
        Me.KryptonLabel25.Values.Text = "Select PEC Size"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(9, 4)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(136, 33)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 386
        Me.KryptonLabel3.Values.Text = "Min. Cross Secton Area" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required"
        '
        'PECMinimumAreaTT
        '
        '
        '
        '
        Me.PECMinimumAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECMinimumAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECMinimumAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECMinimumAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECMinimumAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECMinimumAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECMinimumAreaTT.DisplayFormat = "#######0.##"
        Me.PECMinimumAreaTT.Enabled = False
        Me.PECMinimumAreaTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECMinimumAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMinimumAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.PECMinimumAreaTT.Increment = 0.001R
        Me.PECMinimumAreaTT.Location = New System.Drawing.Point(159, 4)
        Me.PECMinimumAreaTT.MaxValue = 99999999.0R
        Me.PECMinimumAreaTT.MinValue = 0R
        Me.PECMinimumAreaTT.Name = "PECMinimumAreaTT"
        Me.PECMinimumAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PECMinimumAreaTT.TabIndex = 384
        Me.PECMinimumAreaTT.Value = 16.0R
        '
        '
        '
        Me.PECMinimumAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECMinimumAreaTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMinimumAreaTT.WatermarkText = "Cross Section Area Required"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel2.Location = New System.Drawing.Point(239, 4)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 385
        Me.KryptonLabel2.Values.Text = "mm²"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(10, 80)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(129, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 415
        Me.KryptonLabel26.Values.Text = "No. Of PEC In Parallel"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 120)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(137, 18)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 414
        Me.KryptonLabel27.Values.Text = "PEC Cross Section Area"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(240, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 382
        Me.Label2.Values.Text = "mm²"
        '
        'PECQtyTT
        '
        '
        '
        '
        Me.PECQtyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECQtyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECQtyTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECQtyTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECQtyTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECQtyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.DisplayFormat = "#######0.##"
        Me.PECQtyTT.Enabled = False
        Me.PECQtyTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECQtyTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.ForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.Increment = 1.0R
        Me.PECQtyTT.Location = New System.Drawing.Point(160, 80)
        Me.PECQtyTT.MaxValue = 99.0R
        Me.PECQtyTT.MinValue = 0R
        Me.PECQtyTT.Name = "PECQtyTT"
        Me.PECQtyTT.Size = New System.Drawing.Size(80, 22)
        Me.PECQtyTT.TabIndex = 17
        '
        '
        '
        Me.PECQtyTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECQtyTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.WatermarkText = "No. Of PEC In Parallel"
        '
        'PECAreaTT
        '
        '
        '
        '
        Me.PECAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.DisplayFormat = "#######0.##"
        Me.PECAreaTT.Enabled = False

    End Sub

End Class
