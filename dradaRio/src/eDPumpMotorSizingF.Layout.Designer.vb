Partial Class eDPumpMotorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the pump motor sizing form: heads, pump diameters, fluid, flow and efficiencies on the
    'input page; flow, velocities, heads, powers and the motor rating chosen on the results page; the
    'pump system picture page; save and retrieve pages. Written from the fields and the code that
    'reads them.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPumpMotorSizingF))
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InletOutletDiaT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDInletDiaNotEq = New DevComponents.Editors.ComboItem()
        Me.eDInletDiaEq = New DevComponents.Editors.ComboItem()
        Me.OutputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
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
        Me.ProjectName = New DataGridViewTextBoxColumn()
        Me.DesignID = New DataGridViewTextBoxColumn()
        Me.RevisionNo = New DataGridViewTextBoxColumn()
        Me.RevisionDate = New DataGridViewTextBoxColumn()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.MotorRatingSelectedUnitTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorRatingSelectedTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SystemTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
        Me.SuctionHeadT = New DevComponents.Editors.DoubleInput()
        Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DischargeHeadT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SafetyFactorT = New DevComponents.Editors.DoubleInput()
        Me.FlowRateTT = New DevComponents.Editors.DoubleInput()
        Me.VelocityDifferenceTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalHeadTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VelocityHeadOutletTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.VelocityHeadInletTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutletVelocityTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InletVelocityTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MotorEfficiencyT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PumpEfficiencyT = New DevComponents.Editors.DoubleInput()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FrictionLossT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FluidFlowTimeReqdT = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FluidFlowReqdT = New DevComponents.Editors.DoubleInput()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FluidDensityT = New DevComponents.Editors.DoubleInput()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PumpOutletDiaT = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PumpInletDiaT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FluidRequiredTimeUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.FluidRequiredUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.FluidTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ShaftPowerTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PumpPowerTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ActualTotalHeadTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDShowInViewer = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPB = New System.Windows.Forms.PictureBox()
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
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SystemTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(620, 500)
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
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(560, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"

        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.OutputsG)
        Me.ResultsTabT.Controls.Add(Me.KryptonHeaderGroup1)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(560, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"

        '
        'SystemTabT
        '
        Me.SystemTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SystemTabT.Controls.Add(Me.eDP)
        Me.SystemTabT.Flags = 65534
        Me.SystemTabT.ImageSmall = CType(resources.GetObject("SystemTabT.ImageSmall"), System.Drawing.Image)
        Me.SystemTabT.LastVisibleSet = True
        Me.SystemTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SystemTabT.Name = "SystemTabT"
        Me.SystemTabT.Size = New System.Drawing.Size(560, 560)
        Me.SystemTabT.Text = ""
        Me.SystemTabT.TextTitle = ""
        Me.SystemTabT.ToolTipBody = "Pump System"
        Me.SystemTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SystemTabT.ToolTipTitle = "dradaRio"

        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(560, 560)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"

        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(560, 560)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"

        '
        'InputsG
        '
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(5, 5)
        Me.InputsG.Size = New System.Drawing.Size(450, 400)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Panel.Controls.Add(Me.Label77)
        Me.InputsG.Panel.Controls.Add(Me.SuctionHeadT)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.Label12)
        Me.InputsG.Panel.Controls.Add(Me.DischargeHeadT)
        Me.InputsG.Panel.Controls.Add(Me.Label13)
        Me.InputsG.Panel.Controls.Add(Me.Label18)
        Me.InputsG.Panel.Controls.Add(Me.InletOutletDiaT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.PumpInletDiaT)
        Me.InputsG.Panel.Controls.Add(Me.Label14)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.PumpOutletDiaT)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.FluidTypeT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.FluidDensityT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.FluidFlowReqdT)
        Me.InputsG.Panel.Controls.Add(Me.FluidRequiredUnitT)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Panel.Controls.Add(Me.FluidFlowTimeReqdT)
        Me.InputsG.Panel.Controls.Add(Me.FluidRequiredTimeUnitT)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.FrictionLossT)
        Me.InputsG.Panel.Controls.Add(Me.Label17)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.PumpEfficiencyT)
        Me.InputsG.Panel.Controls.Add(Me.Label19)
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.MotorEfficiencyT)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.Label33)
        Me.InputsG.Panel.Controls.Add(Me.SafetyFactorT)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 769
        Me.InputsG.ValuesPrimary.Heading = "Input Parameters"
        Me.InputsG.ValuesPrimary.Image = Nothing
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(10, 8)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(220, 20)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.TabIndex = 701
        Me.Label77.Values.Text = "Static Suction Head"
        '
        'SuctionHeadT
        '
        Me.SuctionHeadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SuctionHeadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SuctionHeadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SuctionHeadT.DisplayFormat = "#####0.##"
        Me.SuctionHeadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuctionHeadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SuctionHeadT, True)
        Me.SuctionHeadT.Location = New System.Drawing.Point(240, 8)
        Me.SuctionHeadT.Name = "SuctionHeadT"
        Me.SuctionHeadT.Size = New System.Drawing.Size(100, 22)
        Me.SuctionHeadT.TabIndex = 702
        Me.SuctionHeadT.MinValue = 0R
        Me.SuctionHeadT.MaxValue = 10000R
        Me.SuctionHeadT.Value = 3R
        Me.SuctionHeadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SuctionHeadT.WatermarkText = "Static Suction Head"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(345, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 703
        Me.Label3.Values.Text = "m"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 20)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 704
        Me.Label12.Values.Text = "Static Discharge Head"
        '
        'DischargeHeadT
        '
        Me.DischargeHeadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DischargeHeadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DischargeHeadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DischargeHeadT.DisplayFormat = "#####0.##"
        Me.DischargeHeadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DischargeHeadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DischargeHeadT, True)
        Me.DischargeHeadT.Location = New System.Drawing.Point(240, 36)
        Me.DischargeHeadT.Name = "DischargeHeadT"
        Me.DischargeHeadT.Size = New System.Drawing.Size(100, 22)
        Me.DischargeHeadT.TabIndex = 705
        Me.DischargeHeadT.MinValue = 0R
        Me.DischargeHeadT.MaxValue = 10000R
        Me.DischargeHeadT.Value = 30R
        Me.DischargeHeadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DischargeHeadT.WatermarkText = "Static Discharge Head"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(345, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 706
        Me.Label13.Values.Text = "m"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 20)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 707
        Me.Label18.Values.Text = "Outlet Diameter"
        '
        'InletOutletDiaT
        '
        Me.InletOutletDiaT.DisplayMember = "Text"
        Me.InletOutletDiaT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InletOutletDiaT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InletOutletDiaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InletOutletDiaT.ForeColor = System.Drawing.Color.Blue
        Me.InletOutletDiaT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InletOutletDiaT, True)
        Me.InletOutletDiaT.ItemHeight = 17
        Me.InletOutletDiaT.Items.AddRange(New Object() {Me.eDInletDiaNotEq, Me.eDInletDiaEq})
        Me.InletOutletDiaT.Location = New System.Drawing.Point(240, 64)
        Me.InletOutletDiaT.Name = "InletOutletDiaT"
        Me.InletOutletDiaT.Size = New System.Drawing.Size(100, 23)
        Me.InletOutletDiaT.TabIndex = 708
        Me.InletOutletDiaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InletOutletDiaT.WatermarkText = "Outlet Diameter"
        '
        'eDInletDiaNotEq
        '
        Me.eDInletDiaNotEq.Text = "<> Inlet Dia"
        '
        'eDInletDiaEq
        '
        Me.eDInletDiaEq.Text = "= Inlet Dia"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 709
        Me.Label2.Values.Text = "Pump Inlet Diameter"
        '
        'PumpInletDiaT
        '
        Me.PumpInletDiaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PumpInletDiaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PumpInletDiaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PumpInletDiaT.DisplayFormat = "#####0.###"
        Me.PumpInletDiaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PumpInletDiaT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PumpInletDiaT, True)
        Me.PumpInletDiaT.Location = New System.Drawing.Point(240, 92)
        Me.PumpInletDiaT.Name = "PumpInletDiaT"
        Me.PumpInletDiaT.Size = New System.Drawing.Size(100, 22)
        Me.PumpInletDiaT.TabIndex = 710
        Me.PumpInletDiaT.MinValue = 0.001R
        Me.PumpInletDiaT.MaxValue = 100R
        Me.PumpInletDiaT.Value = 0.1R
        Me.PumpInletDiaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PumpInletDiaT.WatermarkText = "Pump Inlet Diameter"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(345, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 20)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 711
        Me.Label14.Values.Text = "m"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 20)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 712
        Me.Label4.Values.Text = "Pump Outlet Diameter"
        '
        'PumpOutletDiaT
        '
        Me.PumpOutletDiaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PumpOutletDiaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PumpOutletDiaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PumpOutletDiaT.DisplayFormat = "#####0.###"
        Me.PumpOutletDiaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PumpOutletDiaT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PumpOutletDiaT, True)
        Me.PumpOutletDiaT.Location = New System.Drawing.Point(240, 120)
        Me.PumpOutletDiaT.Name = "PumpOutletDiaT"
        Me.PumpOutletDiaT.Size = New System.Drawing.Size(100, 22)
        Me.PumpOutletDiaT.TabIndex = 713
        Me.PumpOutletDiaT.MinValue = 0.001R
        Me.PumpOutletDiaT.MaxValue = 100R
        Me.PumpOutletDiaT.Value = 0.08R
        Me.PumpOutletDiaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PumpOutletDiaT.WatermarkText = "Pump Outlet Diameter"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(345, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 20)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 714
        Me.Label15.Values.Text = "m"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 20)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 715
        Me.Label5.Values.Text = "Fluid Type"
        '
        'FluidTypeT
        '
        Me.FluidTypeT.DisplayMember = "Text"
        Me.FluidTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FluidTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FluidTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidTypeT.ForeColor = System.Drawing.Color.Blue
        Me.FluidTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidTypeT, True)
        Me.FluidTypeT.ItemHeight = 17
        Me.FluidTypeT.Location = New System.Drawing.Point(240, 148)
        Me.FluidTypeT.Name = "FluidTypeT"
        Me.FluidTypeT.Size = New System.Drawing.Size(200, 23)
        Me.FluidTypeT.TabIndex = 716
        Me.FluidTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidTypeT.WatermarkText = "Fluid Type"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 20)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 717
        Me.Label6.Values.Text = "Fluid Density"
        '
        'FluidDensityT
        '
        Me.FluidDensityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FluidDensityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FluidDensityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FluidDensityT.DisplayFormat = "#####0.##"
        Me.FluidDensityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidDensityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidDensityT, True)
        Me.FluidDensityT.Location = New System.Drawing.Point(240, 176)
        Me.FluidDensityT.Name = "FluidDensityT"
        Me.FluidDensityT.Size = New System.Drawing.Size(100, 22)
        Me.FluidDensityT.TabIndex = 718
        Me.FluidDensityT.MinValue = 1R
        Me.FluidDensityT.MaxValue = 100000R
        Me.FluidDensityT.Value = 998R
        Me.FluidDensityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidDensityT.WatermarkText = "Fluid Density"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(345, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 719
        Me.Label16.Values.Text = "kg/m³"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 20)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 720
        Me.Label7.Values.Text = "Fluid Flow Required"
        '
        'FluidFlowReqdT
        '
        Me.FluidFlowReqdT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FluidFlowReqdT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FluidFlowReqdT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FluidFlowReqdT.DisplayFormat = "#####0.##"
        Me.FluidFlowReqdT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidFlowReqdT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidFlowReqdT, True)
        Me.FluidFlowReqdT.Location = New System.Drawing.Point(240, 204)
        Me.FluidFlowReqdT.Name = "FluidFlowReqdT"
        Me.FluidFlowReqdT.Size = New System.Drawing.Size(100, 22)
        Me.FluidFlowReqdT.TabIndex = 721
        Me.FluidFlowReqdT.MinValue = 0.001R
        Me.FluidFlowReqdT.MaxValue = 1000000000.0R
        Me.FluidFlowReqdT.Value = 60R
        Me.FluidFlowReqdT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidFlowReqdT.WatermarkText = "Fluid Flow Required"
        '
        'FluidRequiredUnitT
        '
        Me.FluidRequiredUnitT.DisplayMember = "Text"
        Me.FluidRequiredUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FluidRequiredUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FluidRequiredUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidRequiredUnitT.ForeColor = System.Drawing.Color.Blue
        Me.FluidRequiredUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidRequiredUnitT, True)
        Me.FluidRequiredUnitT.ItemHeight = 17
        Me.FluidRequiredUnitT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.FluidRequiredUnitT.Location = New System.Drawing.Point(345, 204)
        Me.FluidRequiredUnitT.Name = "FluidRequiredUnitT"
        Me.FluidRequiredUnitT.Size = New System.Drawing.Size(70, 23)
        Me.FluidRequiredUnitT.TabIndex = 722
        Me.FluidRequiredUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidRequiredUnitT.WatermarkText = ""
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Litre"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "m³"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 20)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 723
        Me.Label8.Values.Text = "In Time"
        '
        'FluidFlowTimeReqdT
        '
        Me.FluidFlowTimeReqdT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FluidFlowTimeReqdT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FluidFlowTimeReqdT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FluidFlowTimeReqdT.DisplayFormat = "#####0.##"
        Me.FluidFlowTimeReqdT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidFlowTimeReqdT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidFlowTimeReqdT, True)
        Me.FluidFlowTimeReqdT.Location = New System.Drawing.Point(240, 232)
        Me.FluidFlowTimeReqdT.Name = "FluidFlowTimeReqdT"
        Me.FluidFlowTimeReqdT.Size = New System.Drawing.Size(100, 22)
        Me.FluidFlowTimeReqdT.TabIndex = 724
        Me.FluidFlowTimeReqdT.MinValue = 0.001R
        Me.FluidFlowTimeReqdT.MaxValue = 1000000000.0R
        Me.FluidFlowTimeReqdT.Value = 60R
        Me.FluidFlowTimeReqdT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidFlowTimeReqdT.WatermarkText = "In Time"
        '
        'FluidRequiredTimeUnitT
        '
        Me.FluidRequiredTimeUnitT.DisplayMember = "Text"
        Me.FluidRequiredTimeUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FluidRequiredTimeUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FluidRequiredTimeUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidRequiredTimeUnitT.ForeColor = System.Drawing.Color.Blue
        Me.FluidRequiredTimeUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FluidRequiredTimeUnitT, True)
        Me.FluidRequiredTimeUnitT.ItemHeight = 17
        Me.FluidRequiredTimeUnitT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4})
        Me.FluidRequiredTimeUnitT.Location = New System.Drawing.Point(345, 232)
        Me.FluidRequiredTimeUnitT.Name = "FluidRequiredTimeUnitT"
        Me.FluidRequiredTimeUnitT.Size = New System.Drawing.Size(70, 23)
        Me.FluidRequiredTimeUnitT.TabIndex = 725
        Me.FluidRequiredTimeUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FluidRequiredTimeUnitT.WatermarkText = ""
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "sec"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "min"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 260)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 20)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 726
        Me.Label9.Values.Text = "Friction Loss in Pipe"
        '
        'FrictionLossT
        '
        Me.FrictionLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FrictionLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FrictionLossT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FrictionLossT.DisplayFormat = "#####0.##"
        Me.FrictionLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrictionLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FrictionLossT, True)
        Me.FrictionLossT.Location = New System.Drawing.Point(240, 260)
        Me.FrictionLossT.Name = "FrictionLossT"
        Me.FrictionLossT.Size = New System.Drawing.Size(100, 22)
        Me.FrictionLossT.TabIndex = 727
        Me.FrictionLossT.MinValue = 0R
        Me.FrictionLossT.MaxValue = 100R
        Me.FrictionLossT.Value = 10R
        Me.FrictionLossT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FrictionLossT.WatermarkText = "Friction Loss in Pipe"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(345, 260)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 20)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 728
        Me.Label17.Values.Text = "%"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 20)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 729
        Me.Label10.Values.Text = "Pump Efficiency"
        '
        'PumpEfficiencyT
        '
        Me.PumpEfficiencyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PumpEfficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PumpEfficiencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PumpEfficiencyT.DisplayFormat = "#####0.##"
        Me.PumpEfficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PumpEfficiencyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PumpEfficiencyT, True)
        Me.PumpEfficiencyT.Location = New System.Drawing.Point(240, 288)
        Me.PumpEfficiencyT.Name = "PumpEfficiencyT"
        Me.PumpEfficiencyT.Size = New System.Drawing.Size(100, 22)
        Me.PumpEfficiencyT.TabIndex = 730
        Me.PumpEfficiencyT.MinValue = 1R
        Me.PumpEfficiencyT.MaxValue = 100R
        Me.PumpEfficiencyT.Value = 75R
        Me.PumpEfficiencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PumpEfficiencyT.WatermarkText = "Pump Efficiency"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(345, 288)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 20)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 731
        Me.Label19.Values.Text = "%"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 316)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 20)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 732
        Me.Label11.Values.Text = "Motor Efficiency"
        '
        'MotorEfficiencyT
        '
        Me.MotorEfficiencyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorEfficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorEfficiencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorEfficiencyT.DisplayFormat = "#####0.##"
        Me.MotorEfficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorEfficiencyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MotorEfficiencyT, True)
        Me.MotorEfficiencyT.Location = New System.Drawing.Point(240, 316)
        Me.MotorEfficiencyT.Name = "MotorEfficiencyT"
        Me.MotorEfficiencyT.Size = New System.Drawing.Size(100, 22)
        Me.MotorEfficiencyT.TabIndex = 733
        Me.MotorEfficiencyT.MinValue = 1R
        Me.MotorEfficiencyT.MaxValue = 100R
        Me.MotorEfficiencyT.Value = 90R
        Me.MotorEfficiencyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorEfficiencyT.WatermarkText = "Motor Efficiency"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(345, 316)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 20)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 734
        Me.Label20.Values.Text = "%"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 344)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(220, 20)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 735
        Me.Label33.Values.Text = "Safety Margin"
        '
        'SafetyFactorT
        '
        Me.SafetyFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SafetyFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SafetyFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SafetyFactorT.DisplayFormat = "#####0.##"
        Me.SafetyFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SafetyFactorT, True)
        Me.SafetyFactorT.Location = New System.Drawing.Point(240, 344)
        Me.SafetyFactorT.Name = "SafetyFactorT"
        Me.SafetyFactorT.Size = New System.Drawing.Size(100, 22)
        Me.SafetyFactorT.TabIndex = 736
        Me.SafetyFactorT.MinValue = 0R
        Me.SafetyFactorT.MaxValue = 100R
        Me.SafetyFactorT.Value = 10R
        Me.SafetyFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SafetyFactorT.WatermarkText = "Safety Margin"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(345, 344)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 20)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 737
        Me.Label21.Values.Text = "%"

        '
        'OutputsG
        '
        Me.OutputsG.HeaderVisibleSecondary = False
        Me.OutputsG.Location = New System.Drawing.Point(5, 5)
        Me.OutputsG.Size = New System.Drawing.Size(450, 320)
        Me.OutputsG.Name = "OutputsG"
        Me.OutputsG.Panel.Controls.Add(Me.LabelX7)
        Me.OutputsG.Panel.Controls.Add(Me.FlowRateTT)
        Me.OutputsG.Panel.Controls.Add(Me.Label22)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX17)
        Me.OutputsG.Panel.Controls.Add(Me.InletVelocityTT)
        Me.OutputsG.Panel.Controls.Add(Me.Label23)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX21)
        Me.OutputsG.Panel.Controls.Add(Me.OutletVelocityTT)
        Me.OutputsG.Panel.Controls.Add(Me.Label24)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX25)
        Me.OutputsG.Panel.Controls.Add(Me.VelocityHeadInletTT)
        Me.OutputsG.Panel.Controls.Add(Me.Label25)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX27)
        Me.OutputsG.Panel.Controls.Add(Me.VelocityHeadOutletTT)
        Me.OutputsG.Panel.Controls.Add(Me.Label26)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX30)
        Me.OutputsG.Panel.Controls.Add(Me.VelocityDifferenceTT)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX32)
        Me.OutputsG.Panel.Controls.Add(Me.TotalHeadTT)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX1)
        Me.OutputsG.Panel.Controls.Add(Me.ActualTotalHeadTT)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX2)
        Me.OutputsG.Panel.Controls.Add(Me.PumpPowerTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX3)
        Me.OutputsG.Panel.Controls.Add(Me.ShaftPowerTT)
        Me.OutputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputsG.TabIndex = 770
        Me.OutputsG.ValuesPrimary.Heading = "Results"
        Me.OutputsG.ValuesPrimary.Image = Nothing
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(10, 8)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(220, 20)
        Me.LabelX7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.TabIndex = 738
        Me.LabelX7.Values.Text = "Flow Rate"
        '
        'FlowRateTT
        '
        Me.FlowRateTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FlowRateTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FlowRateTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FlowRateTT.DisplayFormat = "#####0.####"
        Me.FlowRateTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlowRateTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FlowRateTT, True)
        Me.FlowRateTT.Location = New System.Drawing.Point(240, 8)
        Me.FlowRateTT.Name = "FlowRateTT"
        Me.FlowRateTT.Size = New System.Drawing.Size(100, 22)
        Me.FlowRateTT.TabIndex = 739
        Me.FlowRateTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FlowRateTT.WatermarkText = "Flow Rate"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(345, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 20)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 740
        Me.Label22.Values.Text = "m³/s"
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(10, 36)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(220, 20)
        Me.LabelX17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.TabIndex = 741
        Me.LabelX17.Values.Text = "Inlet Velocity"
        '
        'InletVelocityTT
        '
        Me.InletVelocityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InletVelocityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InletVelocityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InletVelocityTT.DisplayFormat = "#####0.##"
        Me.InletVelocityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InletVelocityTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InletVelocityTT, True)
        Me.InletVelocityTT.Location = New System.Drawing.Point(240, 36)
        Me.InletVelocityTT.Name = "InletVelocityTT"
        Me.InletVelocityTT.Size = New System.Drawing.Size(100, 22)
        Me.InletVelocityTT.TabIndex = 742
        Me.InletVelocityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InletVelocityTT.WatermarkText = "Inlet Velocity"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(345, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 20)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 743
        Me.Label23.Values.Text = "m/s"
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(10, 64)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(220, 20)
        Me.LabelX21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.TabIndex = 744
        Me.LabelX21.Values.Text = "Outlet Velocity"
        '
        'OutletVelocityTT
        '
        Me.OutletVelocityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OutletVelocityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OutletVelocityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OutletVelocityTT.DisplayFormat = "#####0.##"
        Me.OutletVelocityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutletVelocityTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OutletVelocityTT, True)
        Me.OutletVelocityTT.Location = New System.Drawing.Point(240, 64)
        Me.OutletVelocityTT.Name = "OutletVelocityTT"
        Me.OutletVelocityTT.Size = New System.Drawing.Size(100, 22)
        Me.OutletVelocityTT.TabIndex = 745
        Me.OutletVelocityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OutletVelocityTT.WatermarkText = "Outlet Velocity"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(345, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 20)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 746
        Me.Label24.Values.Text = "m/s"
        '
        'LabelX25
        '
        Me.LabelX25.Location = New System.Drawing.Point(10, 92)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(220, 20)
        Me.LabelX25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.TabIndex = 747
        Me.LabelX25.Values.Text = "Velocity Head Inlet"
        '
        'VelocityHeadInletTT
        '
        Me.VelocityHeadInletTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VelocityHeadInletTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VelocityHeadInletTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VelocityHeadInletTT.DisplayFormat = "#####0.##"
        Me.VelocityHeadInletTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocityHeadInletTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VelocityHeadInletTT, True)
        Me.VelocityHeadInletTT.Location = New System.Drawing.Point(240, 92)
        Me.VelocityHeadInletTT.Name = "VelocityHeadInletTT"
        Me.VelocityHeadInletTT.Size = New System.Drawing.Size(100, 22)
        Me.VelocityHeadInletTT.TabIndex = 748
        Me.VelocityHeadInletTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VelocityHeadInletTT.WatermarkText = "Velocity Head Inlet"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(345, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 20)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 749
        Me.Label25.Values.Text = "m"
        '
        'LabelX27
        '
        Me.LabelX27.Location = New System.Drawing.Point(10, 120)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(220, 20)
        Me.LabelX27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX27.TabIndex = 750
        Me.LabelX27.Values.Text = "Velocity Head Outlet"
        '
        'VelocityHeadOutletTT
        '
        Me.VelocityHeadOutletTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VelocityHeadOutletTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VelocityHeadOutletTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VelocityHeadOutletTT.DisplayFormat = "#####0.##"
        Me.VelocityHeadOutletTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocityHeadOutletTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VelocityHeadOutletTT, True)
        Me.VelocityHeadOutletTT.Location = New System.Drawing.Point(240, 120)
        Me.VelocityHeadOutletTT.Name = "VelocityHeadOutletTT"
        Me.VelocityHeadOutletTT.Size = New System.Drawing.Size(100, 22)
        Me.VelocityHeadOutletTT.TabIndex = 751
        Me.VelocityHeadOutletTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VelocityHeadOutletTT.WatermarkText = "Velocity Head Outlet"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(345, 120)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 20)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 752
        Me.Label26.Values.Text = "m"
        '
        'LabelX30
        '
        Me.LabelX30.Location = New System.Drawing.Point(10, 148)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(220, 20)
        Me.LabelX30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.TabIndex = 753
        Me.LabelX30.Values.Text = "Difference in Velocity Head"
        '
        'VelocityDifferenceTT
        '
        Me.VelocityDifferenceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VelocityDifferenceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VelocityDifferenceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VelocityDifferenceTT.DisplayFormat = "#####0.##"
        Me.VelocityDifferenceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocityDifferenceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VelocityDifferenceTT, True)
        Me.VelocityDifferenceTT.Location = New System.Drawing.Point(240, 148)
        Me.VelocityDifferenceTT.Name = "VelocityDifferenceTT"
        Me.VelocityDifferenceTT.Size = New System.Drawing.Size(100, 22)
        Me.VelocityDifferenceTT.TabIndex = 754
        Me.VelocityDifferenceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VelocityDifferenceTT.WatermarkText = "Difference in Velocity Head"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(345, 148)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 755
        Me.KryptonLabel1.Values.Text = "m"
        '
        'LabelX32
        '
        Me.LabelX32.Location = New System.Drawing.Point(10, 176)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(220, 20)
        Me.LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.TabIndex = 756
        Me.LabelX32.Values.Text = "Total Head"
        '
        'TotalHeadTT
        '
        Me.TotalHeadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalHeadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalHeadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalHeadTT.DisplayFormat = "#####0.##"
        Me.TotalHeadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalHeadTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TotalHeadTT, True)
        Me.TotalHeadTT.Location = New System.Drawing.Point(240, 176)
        Me.TotalHeadTT.Name = "TotalHeadTT"
        Me.TotalHeadTT.Size = New System.Drawing.Size(100, 22)
        Me.TotalHeadTT.TabIndex = 757
        Me.TotalHeadTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalHeadTT.WatermarkText = "Total Head"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(345, 176)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 758
        Me.KryptonLabel2.Values.Text = "m"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 204)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(220, 20)
        Me.LabelX1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.TabIndex = 759
        Me.LabelX1.Values.Text = "Actual Total Head (After Friction)"
        '
        'ActualTotalHeadTT
        '
        Me.ActualTotalHeadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ActualTotalHeadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ActualTotalHeadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ActualTotalHeadTT.DisplayFormat = "#####0.##"
        Me.ActualTotalHeadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualTotalHeadTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ActualTotalHeadTT, True)
        Me.ActualTotalHeadTT.Location = New System.Drawing.Point(240, 204)
        Me.ActualTotalHeadTT.Name = "ActualTotalHeadTT"
        Me.ActualTotalHeadTT.Size = New System.Drawing.Size(100, 22)
        Me.ActualTotalHeadTT.TabIndex = 760
        Me.ActualTotalHeadTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ActualTotalHeadTT.WatermarkText = "Actual Total Head (After Friction)"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(345, 204)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 761
        Me.KryptonLabel4.Values.Text = "m"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 232)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(220, 20)
        Me.LabelX2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.TabIndex = 762
        Me.LabelX2.Values.Text = "Pump Hydraulic Power (kW)"
        '
        'PumpPowerTT
        '
        Me.PumpPowerTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PumpPowerTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PumpPowerTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PumpPowerTT.DisplayFormat = "#####0.##"
        Me.PumpPowerTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PumpPowerTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PumpPowerTT, True)
        Me.PumpPowerTT.Location = New System.Drawing.Point(240, 232)
        Me.PumpPowerTT.Name = "PumpPowerTT"
        Me.PumpPowerTT.Size = New System.Drawing.Size(100, 22)
        Me.PumpPowerTT.TabIndex = 763
        Me.PumpPowerTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PumpPowerTT.WatermarkText = "Pump Hydraulic Power (kW)"
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 260)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(220, 20)
        Me.LabelX3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.TabIndex = 764
        Me.LabelX3.Values.Text = "Motor/Pump Shaft Power (kW)"
        '
        'ShaftPowerTT
        '
        Me.ShaftPowerTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShaftPowerTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShaftPowerTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShaftPowerTT.DisplayFormat = "#####0.##"
        Me.ShaftPowerTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShaftPowerTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShaftPowerTT, True)
        Me.ShaftPowerTT.Location = New System.Drawing.Point(240, 260)
        Me.ShaftPowerTT.Name = "ShaftPowerTT"
        Me.ShaftPowerTT.Size = New System.Drawing.Size(100, 22)
        Me.ShaftPowerTT.TabIndex = 765
        Me.ShaftPowerTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShaftPowerTT.WatermarkText = "Motor/Pump Shaft Power (kW)"

        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(5, 330)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(450, 70)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.MotorRatingSelectedTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.MotorRatingSelectedUnitTT)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 771
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Motor Rating"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 8)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(220, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 766
        Me.KryptonLabel3.Values.Text = "Motor Rating Selected"
        '
        'MotorRatingSelectedTT
        '
        Me.MotorRatingSelectedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorRatingSelectedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorRatingSelectedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorRatingSelectedTT.DisplayFormat = "#####0.##"
        Me.MotorRatingSelectedTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatingSelectedTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MotorRatingSelectedTT, True)
        Me.MotorRatingSelectedTT.Location = New System.Drawing.Point(240, 8)
        Me.MotorRatingSelectedTT.Name = "MotorRatingSelectedTT"
        Me.MotorRatingSelectedTT.Size = New System.Drawing.Size(100, 22)
        Me.MotorRatingSelectedTT.TabIndex = 767
        Me.MotorRatingSelectedTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorRatingSelectedTT.WatermarkText = "Motor Rating Selected"
        '
        'MotorRatingSelectedUnitTT
        '
        Me.MotorRatingSelectedUnitTT.DisplayMember = "Text"
        Me.MotorRatingSelectedUnitTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MotorRatingSelectedUnitTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MotorRatingSelectedUnitTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatingSelectedUnitTT.ForeColor = System.Drawing.Color.Blue
        Me.MotorRatingSelectedUnitTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MotorRatingSelectedUnitTT, True)
        Me.MotorRatingSelectedUnitTT.ItemHeight = 17
        Me.MotorRatingSelectedUnitTT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8})
        Me.MotorRatingSelectedUnitTT.Location = New System.Drawing.Point(345, 8)
        Me.MotorRatingSelectedUnitTT.Name = "MotorRatingSelectedUnitTT"
        Me.MotorRatingSelectedUnitTT.Size = New System.Drawing.Size(70, 23)
        Me.MotorRatingSelectedUnitTT.TabIndex = 768
        Me.MotorRatingSelectedUnitTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorRatingSelectedUnitTT.WatermarkText = ""
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "kW"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "HP"

        '
        'eDP
        '
        Me.eDP.HeaderVisibleSecondary = False
        Me.eDP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDP.Name = "eDP"
        Me.eDP.Panel.Controls.Add(Me.eDPB)
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDP.TabIndex = 772
        Me.eDP.ValuesPrimary.Heading = "Pump System"
        Me.eDP.ValuesPrimary.Image = Nothing
        Me.eDP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDShowInViewer})
        '
        'eDShowInViewer
        '
        Me.eDShowInViewer.Text = "Show In Viewer"
        Me.eDShowInViewer.ToolTipBody = "Show In Viewer"
        Me.eDShowInViewer.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDShowInViewer.ToolTipTitle = "dradaRio"
        '
        'eDPB
        '
        Me.eDPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPB.Name = "eDPB"
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eDPB.TabStop = False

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
        'eDPumpMotorSizingF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(620, 500)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPumpMotorSizingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Pump Motor Sizing"
        Me.ResumeLayout(False)
    End Sub

End Class
