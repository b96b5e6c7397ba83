Partial Class eDDGBackPresureCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the DG exhaust back-pressure form: input, save and retrieve pages, written from the
    'fields declared in eDDGBackPresureCalculationF.Designer.vb and the code that reads them.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGBackPresureCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ExhuastGasFlowT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ExhuastGasTempT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipediameterT = New DevComponents.Editors.DoubleInput()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PipeLengthT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.No45oBandT = New DevComponents.Editors.DoubleInput()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.No90obandT = New DevComponents.Editors.DoubleInput()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ExhuastSizeT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalPipeBackPresureTT = New DevComponents.Editors.DoubleInput()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SilencerBackpressTT = New DevComponents.Editors.DoubleInput()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalExhuastBackpresTT = New DevComponents.Editors.DoubleInput()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SavedTabT.SuspendLayout()
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RetrieveTabT.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.ExhuastGasFlowT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExhuastGasTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipediameterT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PipeLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No45oBandT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No90obandT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExhuastSizeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutputG.Panel.SuspendLayout()
        Me.OutputG.SuspendLayout()
        CType(Me.TotalPipeBackPresureTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilencerBackpressTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalExhuastBackpresTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabHighProfile
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(599, 512)
        Me.eDTabControl.TabIndex = 601
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "E6BA40081BB831D18FAC69A09EF67583"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.OutputG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(549, 510)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "19473C98C0B3DAAF0CBBC2AB252B5B54"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(549, 510)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "CA47A86287921BD2E26E01BC023791C4"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(549, 510)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "3B42102D2BA01C7FE407DEB1760E387E"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.ExhuastGasFlowT)
        Me.InputsG.Panel.Controls.Add(Me.Label17)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.ExhuastGasTempT)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.PipediameterT)
        Me.InputsG.Panel.Controls.Add(Me.Label13)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.PipeLengthT)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.No45oBandT)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.No90obandT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.ExhuastSizeT)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Size = New System.Drawing.Size(530, 260)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 602
        Me.InputsG.ValuesPrimary.Heading = "Input Parameters"
        Me.InputsG.ValuesPrimary.Image = Nothing
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 603
        Me.Label11.Values.Text = "Exhaust Gas Flow"
        '
        'ExhuastGasFlowT
        '
        '
        '
        '
        Me.ExhuastGasFlowT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExhuastGasFlowT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExhuastGasFlowT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ExhuastGasFlowT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ExhuastGasFlowT.DisplayFormat = "#####0.##"
        Me.ExhuastGasFlowT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.ExhuastGasFlowT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhuastGasFlowT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ExhuastGasFlowT, True)
        Me.ExhuastGasFlowT.Increment = 1.0R
        Me.ExhuastGasFlowT.Location = New System.Drawing.Point(250, 10)
        Me.ExhuastGasFlowT.MaxValue = 100000R
        Me.ExhuastGasFlowT.MinValue = 1R
        Me.ExhuastGasFlowT.Name = "ExhuastGasFlowT"
        Me.ExhuastGasFlowT.Size = New System.Drawing.Size(110, 22)
        Me.ExhuastGasFlowT.TabIndex = 604
        Me.ExhuastGasFlowT.Value = 30R
        Me.ExhuastGasFlowT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ExhuastGasFlowT.WatermarkText = "Exhaust Gas Flow"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(370, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 20)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 605
        Me.Label17.Values.Text = "m³/min"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 606
        Me.Label1.Values.Text = "Exhaust Gas Temperature"
        '
        'ExhuastGasTempT
        '
        '
        '
        '
        Me.ExhuastGasTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExhuastGasTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExhuastGasTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ExhuastGasTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ExhuastGasTempT.DisplayFormat = "#####0.##"
        Me.ExhuastGasTempT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.ExhuastGasTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhuastGasTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ExhuastGasTempT, True)
        Me.ExhuastGasTempT.Increment = 1.0R
        Me.ExhuastGasTempT.Location = New System.Drawing.Point(250, 40)
        Me.ExhuastGasTempT.MaxValue = 1000R
        Me.ExhuastGasTempT.MinValue = 20R
        Me.ExhuastGasTempT.Name = "ExhuastGasTempT"
        Me.ExhuastGasTempT.Size = New System.Drawing.Size(110, 22)
        Me.ExhuastGasTempT.TabIndex = 607
        Me.ExhuastGasTempT.Value = 500R
        Me.ExhuastGasTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ExhuastGasTempT.WatermarkText = "Exhaust Gas Temperature"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(370, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 20)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 608
        Me.Label15.Values.Text = "°C"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 609
        Me.Label2.Values.Text = "Pipe Diameter"
        '
        'PipediameterT
        '
        '
        '
        '
        Me.PipediameterT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipediameterT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipediameterT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PipediameterT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipediameterT.DisplayFormat = "#####0.##"
        Me.PipediameterT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.PipediameterT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipediameterT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipediameterT, True)
        Me.PipediameterT.Increment = 1.0R
        Me.PipediameterT.Location = New System.Drawing.Point(250, 70)
        Me.PipediameterT.MaxValue = 100R
        Me.PipediameterT.MinValue = 1R
        Me.PipediameterT.Name = "PipediameterT"
        Me.PipediameterT.Size = New System.Drawing.Size(110, 22)
        Me.PipediameterT.TabIndex = 610
        Me.PipediameterT.Value = 6R
        Me.PipediameterT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PipediameterT.WatermarkText = "Pipe Diameter"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(370, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 20)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 611
        Me.Label13.Values.Text = "inch"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 612
        Me.Label3.Values.Text = "Pipe Length"
        '
        'PipeLengthT
        '
        '
        '
        '
        Me.PipeLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeLengthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PipeLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeLengthT.DisplayFormat = "#####0.##"
        Me.PipeLengthT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.PipeLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipeLengthT, True)
        Me.PipeLengthT.Increment = 1.0R
        Me.PipeLengthT.Location = New System.Drawing.Point(250, 100)
        Me.PipeLengthT.MaxValue = 1000R
        Me.PipeLengthT.MinValue = 0.1R
        Me.PipeLengthT.Name = "PipeLengthT"
        Me.PipeLengthT.Size = New System.Drawing.Size(110, 22)
        Me.PipeLengthT.TabIndex = 613
        Me.PipeLengthT.Value = 10R
        Me.PipeLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PipeLengthT.WatermarkText = "Pipe Length"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(370, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 20)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 614
        Me.Label20.Values.Text = "m"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 20)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 615
        Me.Label4.Values.Text = "No of 45° Bends"
        '
        'No45oBandT
        '
        '
        '
        '
        Me.No45oBandT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.No45oBandT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.No45oBandT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.No45oBandT.DisabledForeColor = System.Drawing.Color.Blue
        Me.No45oBandT.DisplayFormat = "#####0.##"
        Me.No45oBandT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.No45oBandT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No45oBandT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.No45oBandT, True)
        Me.No45oBandT.Increment = 1.0R
        Me.No45oBandT.Location = New System.Drawing.Point(250, 130)
        Me.No45oBandT.MaxValue = 100R
        Me.No45oBandT.MinValue = 0R
        Me.No45oBandT.Name = "No45oBandT"
        Me.No45oBandT.Size = New System.Drawing.Size(110, 22)
        Me.No45oBandT.TabIndex = 616
        Me.No45oBandT.Value = 2R
        Me.No45oBandT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.No45oBandT.WatermarkText = "No of 45° Bends"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 20)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 617
        Me.Label5.Values.Text = "No of 90° Bends"
        '
        'No90obandT
        '
        '
        '
        '
        Me.No90obandT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.No90obandT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.No90obandT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.No90obandT.DisabledForeColor = System.Drawing.Color.Blue
        Me.No90obandT.DisplayFormat = "#####0.##"
        Me.No90obandT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.No90obandT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No90obandT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.No90obandT, True)
        Me.No90obandT.Increment = 1.0R
        Me.No90obandT.Location = New System.Drawing.Point(250, 160)
        Me.No90obandT.MaxValue = 100R
        Me.No90obandT.MinValue = 0R
        Me.No90obandT.Name = "No90obandT"
        Me.No90obandT.Size = New System.Drawing.Size(110, 22)
        Me.No90obandT.TabIndex = 618
        Me.No90obandT.Value = 2R
        Me.No90obandT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.No90obandT.WatermarkText = "No of 90° Bends"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 20)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 619
        Me.Label6.Values.Text = "Exhaust Silencer Size"
        '
        'ExhuastSizeT
        '
        '
        '
        '
        Me.ExhuastSizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExhuastSizeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExhuastSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ExhuastSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ExhuastSizeT.DisplayFormat = "#####0.##"
        Me.ExhuastSizeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.ExhuastSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhuastSizeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ExhuastSizeT, True)
        Me.ExhuastSizeT.Increment = 1.0R
        Me.ExhuastSizeT.Location = New System.Drawing.Point(250, 190)
        Me.ExhuastSizeT.MaxValue = 100R
        Me.ExhuastSizeT.MinValue = 1R
        Me.ExhuastSizeT.Name = "ExhuastSizeT"
        Me.ExhuastSizeT.Size = New System.Drawing.Size(110, 22)
        Me.ExhuastSizeT.TabIndex = 620
        Me.ExhuastSizeT.Value = 6R
        Me.ExhuastSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ExhuastSizeT.WatermarkText = "Exhaust Silencer Size"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(370, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 20)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 621
        Me.Label8.Values.Text = "inch"
        '
        'OutputG
        '
        Me.OutputG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(10, 280)
        Me.OutputG.Name = "OutputG"
        '
        'OutputG.Panel
        '
        Me.OutputG.Panel.Controls.Add(Me.Label25)
        Me.OutputG.Panel.Controls.Add(Me.TotalPipeBackPresureTT)
        Me.OutputG.Panel.Controls.Add(Me.Label22)
        Me.OutputG.Panel.Controls.Add(Me.Label23)
        Me.OutputG.Panel.Controls.Add(Me.SilencerBackpressTT)
        Me.OutputG.Panel.Controls.Add(Me.Label21)
        Me.OutputG.Panel.Controls.Add(Me.Label7)
        Me.OutputG.Panel.Controls.Add(Me.TotalExhuastBackpresTT)
        Me.OutputG.Panel.Controls.Add(Me.Label9)
        Me.OutputG.Size = New System.Drawing.Size(530, 130)
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.TabIndex = 622
        Me.OutputG.ValuesPrimary.Heading = "Results"
        Me.OutputG.ValuesPrimary.Image = Nothing
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(10, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(235, 20)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 623
        Me.Label25.Values.Text = "Total Pipe Exhaust Back Pressure"
        '
        'TotalPipeBackPresureTT
        '
        '
        '
        '
        Me.TotalPipeBackPresureTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalPipeBackPresureTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalPipeBackPresureTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalPipeBackPresureTT.DisplayFormat = "#####0.####"
        Me.TotalPipeBackPresureTT.Enabled = False
        Me.TotalPipeBackPresureTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPipeBackPresureTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TotalPipeBackPresureTT, True)
        Me.TotalPipeBackPresureTT.Increment = 1.0R
        Me.TotalPipeBackPresureTT.Location = New System.Drawing.Point(250, 10)
        Me.TotalPipeBackPresureTT.Name = "TotalPipeBackPresureTT"
        Me.TotalPipeBackPresureTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalPipeBackPresureTT.TabIndex = 624
        Me.TotalPipeBackPresureTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalPipeBackPresureTT.WatermarkText = "Total Pipe Exhaust Back Pressure"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(370, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 20)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 625
        Me.Label22.Values.Text = "kPa"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(10, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(235, 20)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 626
        Me.Label23.Values.Text = "Silencer Back Pressure"
        '
        'SilencerBackpressTT
        '
        '
        '
        '
        Me.SilencerBackpressTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SilencerBackpressTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SilencerBackpressTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SilencerBackpressTT.DisplayFormat = "#####0.####"
        Me.SilencerBackpressTT.Enabled = False
        Me.SilencerBackpressTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SilencerBackpressTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SilencerBackpressTT, True)
        Me.SilencerBackpressTT.Increment = 1.0R
        Me.SilencerBackpressTT.Location = New System.Drawing.Point(250, 40)
        Me.SilencerBackpressTT.Name = "SilencerBackpressTT"
        Me.SilencerBackpressTT.Size = New System.Drawing.Size(110, 22)
        Me.SilencerBackpressTT.TabIndex = 627
        Me.SilencerBackpressTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SilencerBackpressTT.WatermarkText = "Silencer Back Pressure"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(370, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 20)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 628
        Me.Label21.Values.Text = "kPa"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(235, 20)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 629
        Me.Label7.Values.Text = "Total Exhaust System Back Pressure"
        '
        'TotalExhuastBackpresTT
        '
        '
        '
        '
        Me.TotalExhuastBackpresTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalExhuastBackpresTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalExhuastBackpresTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalExhuastBackpresTT.DisplayFormat = "#####0.####"
        Me.TotalExhuastBackpresTT.Enabled = False
        Me.TotalExhuastBackpresTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalExhuastBackpresTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TotalExhuastBackpresTT, True)
        Me.TotalExhuastBackpresTT.Increment = 1.0R
        Me.TotalExhuastBackpresTT.Location = New System.Drawing.Point(250, 70)
        Me.TotalExhuastBackpresTT.Name = "TotalExhuastBackpresTT"
        Me.TotalExhuastBackpresTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalExhuastBackpresTT.TabIndex = 630
        Me.TotalExhuastBackpresTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalExhuastBackpresTT.WatermarkText = "Total Exhaust System Back Pressure"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(370, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 20)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 631
        Me.Label9.Values.Text = "kPa"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(530, 490)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 632
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "942C879878F9E355E7D9FC3B12A13EB7"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 633
        Me.eDKLProjectName.Values.Text = "Project Name"
        '
        'ProjectNameT
        '
        '
        '
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(420, 23)
        Me.ProjectNameT.TabIndex = 634
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(90, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 635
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
        Me.DesignByT.Size = New System.Drawing.Size(420, 23)
        Me.DesignByT.TabIndex = 636
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(90, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 637
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(420, 23)
        Me.DesignIDT.TabIndex = 638
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(90, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 639
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(420, 23)
        Me.EquipmentIDT.TabIndex = 640
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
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
        Me.eDKLRevisionDate.TabIndex = 641
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 642
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 643
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 644
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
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
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(90, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 645
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(420, 100)
        Me.RemarksT.TabIndex = 646
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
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
        Me.StoredCalculationG.Size = New System.Drawing.Size(530, 490)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 647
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
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(528, 463)
        Me.SavedDataGridT.TabIndex = 648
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
        'eDDGBackPresureCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(599, 512)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDDGBackPresureCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - DG Back Presure"
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalExhuastBackpresTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilencerBackpressTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPipeBackPresureTT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.ResumeLayout(False)
        Me.OutputG.Panel.ResumeLayout(False)
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExhuastSizeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No90obandT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No45oBandT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PipeLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PipediameterT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExhuastGasTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExhuastGasFlowT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        Me.InputsG.Panel.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
