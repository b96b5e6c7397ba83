' The form's designer part: every control its code uses, on the five pages of its navigator (inputs with the
' direction fly-out, results, graph, save, retrieve).
Partial Class eDEarthResistivityCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.GraphTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DirectionDetailsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GraphG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DirectionADDB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DirectionInsertB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DirectionChangeB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.DirectionDataGridIP = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DirectionDataGridOP = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DirectionCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddDirectionTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertDirectionTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDirectionTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteDirectionTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.DistanceT = New DevComponents.Editors.DoubleInput()
        Me.NorthT = New DevComponents.Editors.DoubleInput()
        Me.NorthEastT = New DevComponents.Editors.DoubleInput()
        Me.EastT = New DevComponents.Editors.DoubleInput()
        Me.SouthEastT = New DevComponents.Editors.DoubleInput()
        Me.SouthT = New DevComponents.Editors.DoubleInput()
        Me.SouthWestT = New DevComponents.Editors.DoubleInput()
        Me.WestT = New DevComponents.Editors.DoubleInput()
        Me.NorthWestT = New DevComponents.Editors.DoubleInput()
        Me.IrregularityT = New DevComponents.Editors.DoubleInput()
        Me.NorthTT = New DevComponents.Editors.DoubleInput()
        Me.NorthEastTT = New DevComponents.Editors.DoubleInput()
        Me.EastTT = New DevComponents.Editors.DoubleInput()
        Me.SouthEastTT = New DevComponents.Editors.DoubleInput()
        Me.SouthTT = New DevComponents.Editors.DoubleInput()
        Me.SouthWestTT = New DevComponents.Editors.DoubleInput()
        Me.WestTT = New DevComponents.Editors.DoubleInput()
        Me.NorthWestTT = New DevComponents.Editors.DoubleInput()
        Me.ResistanceTT = New DevComponents.Editors.DoubleInput()
        Me.AveragrResistanceTT = New DevComponents.Editors.DoubleInput()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line7 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line8 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line9 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line10 = New DevComponents.DotNetBar.Controls.Line()
        Me.eDChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDDummyButtonB = New DevComponents.DotNetBar.ButtonX()
        Me.DistanceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RDistanceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthEastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthEastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.REastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthEastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthEastIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthWestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthWestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RWestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthWestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthWestIGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthEastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthEastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.REastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthEastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthEastGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SouthWestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSouthWestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RWestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorthWestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RNorthWestGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvrgResistanceGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.RAvrgResistanceGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.IrregularityFactorGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIrregularityFactorGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuspendLayout()
        'eDTabControl
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.GraphTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.ResultB.Text = "Click To Calculate"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Text = "Enter Input Parameters"
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Text = "View Output Parameters"
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.GraphTabT.Name = "GraphTabT"
        Me.GraphTabT.Text = "View Resistivity Graph"
        Me.GraphTabT.ToolTipBody = "View Resistivity Graph"
        Me.GraphTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Text = "Project Data Save"
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Text = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.Controls.Add(Me.DirectionDetailsHG)
        Me.InputTabT.Controls.Add(Me.eDFlyPanel)
        Me.DirectionDetailsHG.Location = New System.Drawing.Point(0, 0)
        Me.DirectionDetailsHG.Size = New System.Drawing.Size(700, 470)
        Me.DirectionDetailsHG.Name = "DirectionDetailsHG"
        Me.DirectionDetailsHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DirectionDetailsHG.ValuesPrimary.Heading = "Resistance Measured In Each Direction (Wenner Four Electrode Method)"
        Me.DirectionDetailsHG.HeaderVisibleSecondary = False
        Me.DirectionDetailsHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddDataBS, Me.InsertDataBS, Me.ChangeDataBS, Me.DeleteBS})
        Me.AddDataBS.Text = "Add"
        Me.AddDataBS.ToolTipBody = "Add Measurement At A Spacing"
        Me.AddDataBS.ToolTipTitle = "dradaRio"
        Me.InsertDataBS.Text = "Insert"
        Me.InsertDataBS.ToolTipBody = "Insert Measurement Above Selected"
        Me.InsertDataBS.ToolTipTitle = "dradaRio"
        Me.ChangeDataBS.Text = "Change"
        Me.ChangeDataBS.ToolTipBody = "Change Selected Measurement"
        Me.ChangeDataBS.ToolTipTitle = "dradaRio"
        Me.DeleteBS.Text = "Delete"
        Me.DeleteBS.ToolTipBody = "Delete Selected Measurement"
        Me.DeleteBS.ToolTipTitle = "dradaRio"
        Me.DirectionDetailsHG.Panel.Controls.Add(Me.DirectionDataGridIP)
        Me.DirectionDataGridIP.Name = "DirectionDataGridIP"
        Me.DirectionDataGridIP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DirectionDataGridIP.AllowUserToAddRows = False
        Me.DirectionDataGridIP.AllowUserToDeleteRows = False
        Me.DirectionDataGridIP.ReadOnly = True
        Me.DirectionDataGridIP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DirectionDataGridIP.MultiSelect = False
        Me.DirectionDataGridIP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DistanceGT, Me.NorthIGT, Me.NorthEastIGT, Me.EastIGT, Me.SouthEastIGT, Me.SouthIGT, Me.SouthWestIGT, Me.WestIGT, Me.NorthWestIGT, Me.NorthGT, Me.NorthEastGT, Me.EastGT, Me.SouthEastGT, Me.SouthGT, Me.SouthWestGT, Me.WestGT, Me.NorthWestGT, Me.AvrgResistanceGT, Me.IrregularityFactorGT})
        Me.DirectionDataGridIP.ContextMenuStrip = Me.DirectionCM
        Me.DistanceGT.Name = "DistanceGT"
        Me.DistanceGT.HeaderText = "Distance (Mtr)"
        Me.DistanceGT.ReadOnly = True
        Me.DistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthIGT.Name = "NorthIGT"
        Me.NorthIGT.HeaderText = "North (Ω)"
        Me.NorthIGT.ReadOnly = True
        Me.NorthIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthEastIGT.Name = "NorthEastIGT"
        Me.NorthEastIGT.HeaderText = "North East (Ω)"
        Me.NorthEastIGT.ReadOnly = True
        Me.NorthEastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EastIGT.Name = "EastIGT"
        Me.EastIGT.HeaderText = "East (Ω)"
        Me.EastIGT.ReadOnly = True
        Me.EastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthEastIGT.Name = "SouthEastIGT"
        Me.SouthEastIGT.HeaderText = "South East (Ω)"
        Me.SouthEastIGT.ReadOnly = True
        Me.SouthEastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthIGT.Name = "SouthIGT"
        Me.SouthIGT.HeaderText = "South (Ω)"
        Me.SouthIGT.ReadOnly = True
        Me.SouthIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthWestIGT.Name = "SouthWestIGT"
        Me.SouthWestIGT.HeaderText = "South West (Ω)"
        Me.SouthWestIGT.ReadOnly = True
        Me.SouthWestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WestIGT.Name = "WestIGT"
        Me.WestIGT.HeaderText = "West (Ω)"
        Me.WestIGT.ReadOnly = True
        Me.WestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthWestIGT.Name = "NorthWestIGT"
        Me.NorthWestIGT.HeaderText = "North West (Ω)"
        Me.NorthWestIGT.ReadOnly = True
        Me.NorthWestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthGT.Name = "NorthGT"
        Me.NorthGT.HeaderText = "North (Ω-m)"
        Me.NorthGT.ReadOnly = True
        Me.NorthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthEastGT.Name = "NorthEastGT"
        Me.NorthEastGT.HeaderText = "North East (Ω-m)"
        Me.NorthEastGT.ReadOnly = True
        Me.NorthEastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EastGT.Name = "EastGT"
        Me.EastGT.HeaderText = "East (Ω-m)"
        Me.EastGT.ReadOnly = True
        Me.EastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthEastGT.Name = "SouthEastGT"
        Me.SouthEastGT.HeaderText = "South East (Ω-m)"
        Me.SouthEastGT.ReadOnly = True
        Me.SouthEastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthGT.Name = "SouthGT"
        Me.SouthGT.HeaderText = "South (Ω-m)"
        Me.SouthGT.ReadOnly = True
        Me.SouthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SouthWestGT.Name = "SouthWestGT"
        Me.SouthWestGT.HeaderText = "South West (Ω-m)"
        Me.SouthWestGT.ReadOnly = True
        Me.SouthWestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WestGT.Name = "WestGT"
        Me.WestGT.HeaderText = "West (Ω-m)"
        Me.WestGT.ReadOnly = True
        Me.WestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NorthWestGT.Name = "NorthWestGT"
        Me.NorthWestGT.HeaderText = "North West (Ω-m)"
        Me.NorthWestGT.ReadOnly = True
        Me.NorthWestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AvrgResistanceGT.Name = "AvrgResistanceGT"
        Me.AvrgResistanceGT.HeaderText = "Resistivity (Ω-m)"
        Me.AvrgResistanceGT.ReadOnly = True
        Me.AvrgResistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IrregularityFactorGT.Name = "IrregularityFactorGT"
        Me.IrregularityFactorGT.HeaderText = "Irregularity Factor"
        Me.IrregularityFactorGT.ReadOnly = True
        Me.IrregularityFactorGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DirectionCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddDirectionTSB, Me.InsertDirectionTSB, Me.ChangeDirectionTSB, Me.DeleteDirectionTSB})
        Me.AddDirectionTSB.Name = "AddDirectionTSB"
        Me.AddDirectionTSB.Text = "Add"
        Me.InsertDirectionTSB.Name = "InsertDirectionTSB"
        Me.InsertDirectionTSB.Text = "Insert"
        Me.ChangeDirectionTSB.Name = "ChangeDirectionTSB"
        Me.ChangeDirectionTSB.Text = "Change"
        Me.DeleteDirectionTSB.Name = "DeleteDirectionTSB"
        Me.DeleteDirectionTSB.Text = "Delete"
        Me.eDFlyOut.Content = Me.eDFlyPanel
        Me.eDFlyOut.DropShadow = False
        Me.eDFlyOut.TargetControl = Me.DirectionDetailsHG
        Me.eDFlyPanel.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyPanel.Size = New System.Drawing.Size(600, 370)
        Me.eDFlyPanel.Name = "eDFlyPanel"
        Me.eDFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.eDFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDFlyPanel.IsSplitterFixed = True
        Me.eDFlyPanel.SplitterDistance = 30
        Me.eDFlyPanel.Visible = False
        Me.eDFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDFlyPanel.Panel1.Controls.Add(Me.eDFlyClose)
        Me.eDFlyPanel.Panel2.Controls.Add(Me.InputsG)
        Me.eDFlyPanel.Panel2.Controls.Add(Me.OutputG)
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(5, 5)
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(300, 20)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Text = "Direction Details"
        Me.eDFlyClose.Location = New System.Drawing.Point(570, 3)
        Me.eDFlyClose.Size = New System.Drawing.Size(24, 24)
        Me.eDFlyClose.Name = "eDFlyClose"
        Me.eDFlyClose.Text = "X"
        Me.InputsG.Location = New System.Drawing.Point(0, 0)
        Me.InputsG.Size = New System.Drawing.Size(300, 335)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.DirectionADDB, Me.DirectionInsertB, Me.DirectionChangeB})
        Me.DirectionADDB.Text = "Add"
        Me.DirectionADDB.ToolTipBody = "Add To Measurements"
        Me.DirectionADDB.ToolTipTitle = "dradaRio"
        Me.DirectionInsertB.Text = "Insert"
        Me.DirectionInsertB.ToolTipBody = "Insert Into Measurements"
        Me.DirectionInsertB.ToolTipTitle = "dradaRio"
        Me.DirectionChangeB.Text = "Change"
        Me.DirectionChangeB.ToolTipBody = "Change Measurement"
        Me.DirectionChangeB.ToolTipTitle = "dradaRio"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonLabel1.Location = New System.Drawing.Point(8, 8)
        Me.KryptonLabel1.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Text = "Electrode Spacing (a)"
        Me.InputsG.Panel.Controls.Add(Me.DistanceT)
        Me.DistanceT.Location = New System.Drawing.Point(170, 8)
        Me.DistanceT.Size = New System.Drawing.Size(90, 22)
        Me.DistanceT.Name = "DistanceT"
        Me.DistanceT.DisplayFormat = "0.###"
        Me.DistanceT.MinValue = 0.001R
        Me.DistanceT.MaxValue = 99999.0R
        Me.DistanceT.WatermarkText = "Electrode Spacing (a)"
        Me.eDHighlighter.SetHighlightOnFocus(Me.DistanceT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonLabel2.Location = New System.Drawing.Point(8, 35)
        Me.KryptonLabel2.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Text = "Resistance North"
        Me.InputsG.Panel.Controls.Add(Me.NorthT)
        Me.NorthT.Location = New System.Drawing.Point(170, 35)
        Me.NorthT.Size = New System.Drawing.Size(90, 22)
        Me.NorthT.Name = "NorthT"
        Me.NorthT.DisplayFormat = "0.###"
        Me.NorthT.MinValue = 0.001R
        Me.NorthT.MaxValue = 99999.0R
        Me.NorthT.WatermarkText = "Resistance North"
        Me.eDHighlighter.SetHighlightOnFocus(Me.NorthT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonLabel3.Location = New System.Drawing.Point(8, 62)
        Me.KryptonLabel3.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Text = "Resistance North East"
        Me.InputsG.Panel.Controls.Add(Me.NorthEastT)
        Me.NorthEastT.Location = New System.Drawing.Point(170, 62)
        Me.NorthEastT.Size = New System.Drawing.Size(90, 22)
        Me.NorthEastT.Name = "NorthEastT"
        Me.NorthEastT.DisplayFormat = "0.###"
        Me.NorthEastT.MinValue = 0.001R
        Me.NorthEastT.MaxValue = 99999.0R
        Me.NorthEastT.WatermarkText = "Resistance North East"
        Me.eDHighlighter.SetHighlightOnFocus(Me.NorthEastT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonLabel4.Location = New System.Drawing.Point(8, 89)
        Me.KryptonLabel4.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Text = "Resistance East"
        Me.InputsG.Panel.Controls.Add(Me.EastT)
        Me.EastT.Location = New System.Drawing.Point(170, 89)
        Me.EastT.Size = New System.Drawing.Size(90, 22)
        Me.EastT.Name = "EastT"
        Me.EastT.DisplayFormat = "0.###"
        Me.EastT.MinValue = 0.001R
        Me.EastT.MaxValue = 99999.0R
        Me.EastT.WatermarkText = "Resistance East"
        Me.eDHighlighter.SetHighlightOnFocus(Me.EastT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonLabel5.Location = New System.Drawing.Point(8, 116)
        Me.KryptonLabel5.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Text = "Resistance South East"
        Me.InputsG.Panel.Controls.Add(Me.SouthEastT)
        Me.SouthEastT.Location = New System.Drawing.Point(170, 116)
        Me.SouthEastT.Size = New System.Drawing.Size(90, 22)
        Me.SouthEastT.Name = "SouthEastT"
        Me.SouthEastT.DisplayFormat = "0.###"
        Me.SouthEastT.MinValue = 0.001R
        Me.SouthEastT.MaxValue = 99999.0R
        Me.SouthEastT.WatermarkText = "Resistance South East"
        Me.eDHighlighter.SetHighlightOnFocus(Me.SouthEastT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonLabel6.Location = New System.Drawing.Point(8, 143)
        Me.KryptonLabel6.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Text = "Resistance South"
        Me.InputsG.Panel.Controls.Add(Me.SouthT)
        Me.SouthT.Location = New System.Drawing.Point(170, 143)
        Me.SouthT.Size = New System.Drawing.Size(90, 22)
        Me.SouthT.Name = "SouthT"
        Me.SouthT.DisplayFormat = "0.###"
        Me.SouthT.MinValue = 0.001R
        Me.SouthT.MaxValue = 99999.0R
        Me.SouthT.WatermarkText = "Resistance South"
        Me.eDHighlighter.SetHighlightOnFocus(Me.SouthT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonLabel7.Location = New System.Drawing.Point(8, 170)
        Me.KryptonLabel7.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Text = "Resistance South West"
        Me.InputsG.Panel.Controls.Add(Me.SouthWestT)
        Me.SouthWestT.Location = New System.Drawing.Point(170, 170)
        Me.SouthWestT.Size = New System.Drawing.Size(90, 22)
        Me.SouthWestT.Name = "SouthWestT"
        Me.SouthWestT.DisplayFormat = "0.###"
        Me.SouthWestT.MinValue = 0.001R
        Me.SouthWestT.MaxValue = 99999.0R
        Me.SouthWestT.WatermarkText = "Resistance South West"
        Me.eDHighlighter.SetHighlightOnFocus(Me.SouthWestT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonLabel8.Location = New System.Drawing.Point(8, 197)
        Me.KryptonLabel8.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Text = "Resistance West"
        Me.InputsG.Panel.Controls.Add(Me.WestT)
        Me.WestT.Location = New System.Drawing.Point(170, 197)
        Me.WestT.Size = New System.Drawing.Size(90, 22)
        Me.WestT.Name = "WestT"
        Me.WestT.DisplayFormat = "0.###"
        Me.WestT.MinValue = 0.001R
        Me.WestT.MaxValue = 99999.0R
        Me.WestT.WatermarkText = "Resistance West"
        Me.eDHighlighter.SetHighlightOnFocus(Me.WestT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonLabel9.Location = New System.Drawing.Point(8, 224)
        Me.KryptonLabel9.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Text = "Resistance North West"
        Me.InputsG.Panel.Controls.Add(Me.NorthWestT)
        Me.NorthWestT.Location = New System.Drawing.Point(170, 224)
        Me.NorthWestT.Size = New System.Drawing.Size(90, 22)
        Me.NorthWestT.Name = "NorthWestT"
        Me.NorthWestT.DisplayFormat = "0.###"
        Me.NorthWestT.MinValue = 0.001R
        Me.NorthWestT.MaxValue = 99999.0R
        Me.NorthWestT.WatermarkText = "Resistance North West"
        Me.eDHighlighter.SetHighlightOnFocus(Me.NorthWestT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonLabel10.Location = New System.Drawing.Point(8, 251)
        Me.KryptonLabel10.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Text = "Irregularity Factor"
        Me.InputsG.Panel.Controls.Add(Me.IrregularityT)
        Me.IrregularityT.Location = New System.Drawing.Point(170, 251)
        Me.IrregularityT.Size = New System.Drawing.Size(90, 22)
        Me.IrregularityT.Name = "IrregularityT"
        Me.IrregularityT.DisplayFormat = "0.###"
        Me.IrregularityT.MinValue = 0.1R
        Me.IrregularityT.MaxValue = 99999.0R
        Me.IrregularityT.WatermarkText = "Irregularity Factor"
        Me.IrregularityT.Value = 1.0R
        Me.eDHighlighter.SetHighlightOnFocus(Me.IrregularityT, True)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonLabel11.Location = New System.Drawing.Point(262, 8)
        Me.KryptonLabel11.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Text = "Mtr"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonLabel12.Location = New System.Drawing.Point(262, 35)
        Me.KryptonLabel12.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Text = "Ω"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonLabel13.Location = New System.Drawing.Point(262, 62)
        Me.KryptonLabel13.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Text = "Ω"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonLabel14.Location = New System.Drawing.Point(262, 89)
        Me.KryptonLabel14.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Text = "Ω"
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonLabel15.Location = New System.Drawing.Point(262, 116)
        Me.KryptonLabel15.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Text = "Ω"
        Me.InputsG.Panel.Controls.Add(Me.Line1)
        Me.Line1.Location = New System.Drawing.Point(8, 57)
        Me.Line1.Size = New System.Drawing.Size(280, 2)
        Me.Line1.Name = "Line1"
        Me.InputsG.Panel.Controls.Add(Me.Line2)
        Me.Line2.Location = New System.Drawing.Point(8, 111)
        Me.Line2.Size = New System.Drawing.Size(280, 2)
        Me.Line2.Name = "Line2"
        Me.InputsG.Panel.Controls.Add(Me.Line3)
        Me.Line3.Location = New System.Drawing.Point(8, 165)
        Me.Line3.Size = New System.Drawing.Size(280, 2)
        Me.Line3.Name = "Line3"
        Me.InputsG.Panel.Controls.Add(Me.Line4)
        Me.Line4.Location = New System.Drawing.Point(8, 219)
        Me.Line4.Size = New System.Drawing.Size(280, 2)
        Me.Line4.Name = "Line4"
        Me.InputsG.Panel.Controls.Add(Me.Line5)
        Me.Line5.Location = New System.Drawing.Point(8, 273)
        Me.Line5.Size = New System.Drawing.Size(280, 2)
        Me.Line5.Name = "Line5"
        Me.OutputG.Location = New System.Drawing.Point(300, 0)
        Me.OutputG.Size = New System.Drawing.Size(300, 335)
        Me.OutputG.Name = "OutputG"
        Me.OutputG.ValuesPrimary.Heading = "Apparent Resistivity ρ = 2 π a R"
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Panel.Controls.Add(Me.Label1)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ρ North"
        Me.OutputG.Panel.Controls.Add(Me.NorthTT)
        Me.NorthTT.Location = New System.Drawing.Point(170, 8)
        Me.NorthTT.Size = New System.Drawing.Size(90, 22)
        Me.NorthTT.Name = "NorthTT"
        Me.NorthTT.DisplayFormat = "0.###"
        Me.NorthTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label2)
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "ρ North East"
        Me.OutputG.Panel.Controls.Add(Me.NorthEastTT)
        Me.NorthEastTT.Location = New System.Drawing.Point(170, 35)
        Me.NorthEastTT.Size = New System.Drawing.Size(90, 22)
        Me.NorthEastTT.Name = "NorthEastTT"
        Me.NorthEastTT.DisplayFormat = "0.###"
        Me.NorthEastTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label3)
        Me.Label3.Location = New System.Drawing.Point(8, 62)
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ρ East"
        Me.OutputG.Panel.Controls.Add(Me.EastTT)
        Me.EastTT.Location = New System.Drawing.Point(170, 62)
        Me.EastTT.Size = New System.Drawing.Size(90, 22)
        Me.EastTT.Name = "EastTT"
        Me.EastTT.DisplayFormat = "0.###"
        Me.EastTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label4)
        Me.Label4.Location = New System.Drawing.Point(8, 89)
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "ρ South East"
        Me.OutputG.Panel.Controls.Add(Me.SouthEastTT)
        Me.SouthEastTT.Location = New System.Drawing.Point(170, 89)
        Me.SouthEastTT.Size = New System.Drawing.Size(90, 22)
        Me.SouthEastTT.Name = "SouthEastTT"
        Me.SouthEastTT.DisplayFormat = "0.###"
        Me.SouthEastTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label5)
        Me.Label5.Location = New System.Drawing.Point(8, 116)
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "ρ South"
        Me.OutputG.Panel.Controls.Add(Me.SouthTT)
        Me.SouthTT.Location = New System.Drawing.Point(170, 116)
        Me.SouthTT.Size = New System.Drawing.Size(90, 22)
        Me.SouthTT.Name = "SouthTT"
        Me.SouthTT.DisplayFormat = "0.###"
        Me.SouthTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label6)
        Me.Label6.Location = New System.Drawing.Point(8, 143)
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "ρ South West"
        Me.OutputG.Panel.Controls.Add(Me.SouthWestTT)
        Me.SouthWestTT.Location = New System.Drawing.Point(170, 143)
        Me.SouthWestTT.Size = New System.Drawing.Size(90, 22)
        Me.SouthWestTT.Name = "SouthWestTT"
        Me.SouthWestTT.DisplayFormat = "0.###"
        Me.SouthWestTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label7)
        Me.Label7.Location = New System.Drawing.Point(8, 170)
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "ρ West"
        Me.OutputG.Panel.Controls.Add(Me.WestTT)
        Me.WestTT.Location = New System.Drawing.Point(170, 170)
        Me.WestTT.Size = New System.Drawing.Size(90, 22)
        Me.WestTT.Name = "WestTT"
        Me.WestTT.DisplayFormat = "0.###"
        Me.WestTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label8)
        Me.Label8.Location = New System.Drawing.Point(8, 197)
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "ρ North West"
        Me.OutputG.Panel.Controls.Add(Me.NorthWestTT)
        Me.NorthWestTT.Location = New System.Drawing.Point(170, 197)
        Me.NorthWestTT.Size = New System.Drawing.Size(90, 22)
        Me.NorthWestTT.Name = "NorthWestTT"
        Me.NorthWestTT.DisplayFormat = "0.###"
        Me.NorthWestTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label9)
        Me.Label9.Location = New System.Drawing.Point(8, 224)
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Resistivity"
        Me.OutputG.Panel.Controls.Add(Me.ResistanceTT)
        Me.ResistanceTT.Location = New System.Drawing.Point(170, 224)
        Me.ResistanceTT.Size = New System.Drawing.Size(90, 22)
        Me.ResistanceTT.Name = "ResistanceTT"
        Me.ResistanceTT.DisplayFormat = "0.###"
        Me.ResistanceTT.Enabled = False
        Me.OutputG.Panel.Controls.Add(Me.Label10)
        Me.Label10.Location = New System.Drawing.Point(262, 8)
        Me.Label10.Size = New System.Drawing.Size(35, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Ω-m"
        Me.OutputG.Panel.Controls.Add(Me.Label11)
        Me.Label11.Location = New System.Drawing.Point(262, 116)
        Me.Label11.Size = New System.Drawing.Size(35, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Ω-m"
        Me.OutputG.Panel.Controls.Add(Me.Label12)
        Me.Label12.Location = New System.Drawing.Point(262, 224)
        Me.Label12.Size = New System.Drawing.Size(35, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Ω-m"
        Me.OutputG.Panel.Controls.Add(Me.Line6)
        Me.Line6.Location = New System.Drawing.Point(8, 57)
        Me.Line6.Size = New System.Drawing.Size(280, 2)
        Me.Line6.Name = "Line6"
        Me.OutputG.Panel.Controls.Add(Me.Line7)
        Me.Line7.Location = New System.Drawing.Point(8, 111)
        Me.Line7.Size = New System.Drawing.Size(280, 2)
        Me.Line7.Name = "Line7"
        Me.OutputG.Panel.Controls.Add(Me.Line8)
        Me.Line8.Location = New System.Drawing.Point(8, 165)
        Me.Line8.Size = New System.Drawing.Size(280, 2)
        Me.Line8.Name = "Line8"
        Me.OutputG.Panel.Controls.Add(Me.Line9)
        Me.Line9.Location = New System.Drawing.Point(8, 219)
        Me.Line9.Size = New System.Drawing.Size(280, 2)
        Me.Line9.Name = "Line9"
        Me.OutputG.Panel.Controls.Add(Me.Line10)
        Me.Line10.Location = New System.Drawing.Point(8, 273)
        Me.Line10.Size = New System.Drawing.Size(280, 2)
        Me.Line10.Name = "Line10"
        Me.Label27.Location = New System.Drawing.Point(8, 255)
        Me.Label27.Size = New System.Drawing.Size(280, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "ρ = √(Σ ½ ρi ρi+1 sin 45° x F / π)"
        Me.OutputG.Panel.Controls.Add(Me.Label27)
        Me.ResultsTabT.Controls.Add(Me.DirectionDataGridOP)
        Me.ResultsTabT.Controls.Add(Me.Label28)
        Me.ResultsTabT.Controls.Add(Me.KryptonLabel16)
        Me.ResultsTabT.Controls.Add(Me.AveragrResistanceTT)
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Size = New System.Drawing.Size(700, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Average Of The Resistivities At All Spacings"
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Top
        Me.DirectionDataGridOP.Name = "DirectionDataGridOP"
        Me.DirectionDataGridOP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DirectionDataGridOP.AllowUserToAddRows = False
        Me.DirectionDataGridOP.AllowUserToDeleteRows = False
        Me.DirectionDataGridOP.ReadOnly = True
        Me.DirectionDataGridOP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DirectionDataGridOP.MultiSelect = False
        Me.DirectionDataGridOP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RDistanceGT, Me.RNorthIGT, Me.RNorthEastIGT, Me.REastIGT, Me.RSouthEastIGT, Me.RSouthIGT, Me.RSouthWestIGT, Me.RWestIGT, Me.RNorthWestIGT, Me.RNorthGT, Me.RNorthEastGT, Me.REastGT, Me.RSouthEastGT, Me.RSouthGT, Me.RSouthWestGT, Me.RWestGT, Me.RNorthWestGT, Me.RAvrgResistanceGT, Me.RIrregularityFactorGT})
        Me.RDistanceGT.Name = "RDistanceGT"
        Me.RDistanceGT.HeaderText = "Distance (Mtr)"
        Me.RDistanceGT.ReadOnly = True
        Me.RDistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthIGT.Name = "RNorthIGT"
        Me.RNorthIGT.HeaderText = "North (Ω)"
        Me.RNorthIGT.ReadOnly = True
        Me.RNorthIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthEastIGT.Name = "RNorthEastIGT"
        Me.RNorthEastIGT.HeaderText = "North East (Ω)"
        Me.RNorthEastIGT.ReadOnly = True
        Me.RNorthEastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.REastIGT.Name = "REastIGT"
        Me.REastIGT.HeaderText = "East (Ω)"
        Me.REastIGT.ReadOnly = True
        Me.REastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthEastIGT.Name = "RSouthEastIGT"
        Me.RSouthEastIGT.HeaderText = "South East (Ω)"
        Me.RSouthEastIGT.ReadOnly = True
        Me.RSouthEastIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthIGT.Name = "RSouthIGT"
        Me.RSouthIGT.HeaderText = "South (Ω)"
        Me.RSouthIGT.ReadOnly = True
        Me.RSouthIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthWestIGT.Name = "RSouthWestIGT"
        Me.RSouthWestIGT.HeaderText = "South West (Ω)"
        Me.RSouthWestIGT.ReadOnly = True
        Me.RSouthWestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RWestIGT.Name = "RWestIGT"
        Me.RWestIGT.HeaderText = "West (Ω)"
        Me.RWestIGT.ReadOnly = True
        Me.RWestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthWestIGT.Name = "RNorthWestIGT"
        Me.RNorthWestIGT.HeaderText = "North West (Ω)"
        Me.RNorthWestIGT.ReadOnly = True
        Me.RNorthWestIGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthGT.Name = "RNorthGT"
        Me.RNorthGT.HeaderText = "North (Ω-m)"
        Me.RNorthGT.ReadOnly = True
        Me.RNorthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthEastGT.Name = "RNorthEastGT"
        Me.RNorthEastGT.HeaderText = "North East (Ω-m)"
        Me.RNorthEastGT.ReadOnly = True
        Me.RNorthEastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.REastGT.Name = "REastGT"
        Me.REastGT.HeaderText = "East (Ω-m)"
        Me.REastGT.ReadOnly = True
        Me.REastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthEastGT.Name = "RSouthEastGT"
        Me.RSouthEastGT.HeaderText = "South East (Ω-m)"
        Me.RSouthEastGT.ReadOnly = True
        Me.RSouthEastGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthGT.Name = "RSouthGT"
        Me.RSouthGT.HeaderText = "South (Ω-m)"
        Me.RSouthGT.ReadOnly = True
        Me.RSouthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RSouthWestGT.Name = "RSouthWestGT"
        Me.RSouthWestGT.HeaderText = "South West (Ω-m)"
        Me.RSouthWestGT.ReadOnly = True
        Me.RSouthWestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RWestGT.Name = "RWestGT"
        Me.RWestGT.HeaderText = "West (Ω-m)"
        Me.RWestGT.ReadOnly = True
        Me.RWestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RNorthWestGT.Name = "RNorthWestGT"
        Me.RNorthWestGT.HeaderText = "North West (Ω-m)"
        Me.RNorthWestGT.ReadOnly = True
        Me.RNorthWestGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RAvrgResistanceGT.Name = "RAvrgResistanceGT"
        Me.RAvrgResistanceGT.HeaderText = "Resistivity (Ω-m)"
        Me.RAvrgResistanceGT.ReadOnly = True
        Me.RAvrgResistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RIrregularityFactorGT.Name = "RIrregularityFactorGT"
        Me.RIrregularityFactorGT.HeaderText = "Irregularity Factor"
        Me.RIrregularityFactorGT.ReadOnly = True
        Me.RIrregularityFactorGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KryptonLabel16.Location = New System.Drawing.Point(8, 440)
        Me.KryptonLabel16.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Text = "Average Resistivity (Ω-m)"
        Me.KryptonLabel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AveragrResistanceTT.Location = New System.Drawing.Point(210, 440)
        Me.AveragrResistanceTT.Size = New System.Drawing.Size(100, 22)
        Me.AveragrResistanceTT.Name = "AveragrResistanceTT"
        Me.AveragrResistanceTT.DisplayFormat = "0.###"
        Me.AveragrResistanceTT.Enabled = False
        Me.AveragrResistanceTT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GraphTabT.Controls.Add(Me.GraphG)
        Me.GraphG.Location = New System.Drawing.Point(0, 0)
        Me.GraphG.Size = New System.Drawing.Size(700, 470)
        Me.GraphG.Name = "GraphG"
        Me.GraphG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphG.ValuesPrimary.Heading = "Apparent Resistivity By Direction"
        Me.GraphG.HeaderVisibleSecondary = False
        Me.GraphG.Panel.Controls.Add(Me.eDChart)
        Me.GraphG.Panel.Controls.Add(Me.Label31)
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Size = New System.Drawing.Size(700, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Directions: N, NE, E, SE, S, SW, W, NW"
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDChart.Name = "eDChart"
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(420, 260)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.SaveB.Text = "Save"
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Size = New System.Drawing.Size(100, 20)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Text = "Project Name"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectNameT.Location = New System.Drawing.Point(120, 10)
        Me.ProjectNameT.Size = New System.Drawing.Size(280, 22)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.WatermarkText = "Project Name"
        Me.eDHighlighter.SetHighlightOnFocus(Me.ProjectNameT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedID.Size = New System.Drawing.Size(100, 20)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Text = "Design ID"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.DesignIDT.Location = New System.Drawing.Point(120, 40)
        Me.DesignIDT.Size = New System.Drawing.Size(280, 22)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.WatermarkText = "Design ID"
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 70)
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Text = "Revision No"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.RevisionNoT.Location = New System.Drawing.Point(120, 70)
        Me.RevisionNoT.Size = New System.Drawing.Size(280, 22)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Text = "Revision Date"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.RevisionDateT.Location = New System.Drawing.Point(120, 100)
        Me.RevisionDateT.Size = New System.Drawing.Size(280, 22)
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 130)
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(100, 20)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Text = "Designed By"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.DesignByT.Location = New System.Drawing.Point(120, 130)
        Me.DesignByT.Size = New System.Drawing.Size(280, 22)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.WatermarkText = "Designed By"
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignByT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 160)
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(100, 20)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Text = "Equipment ID"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.EquipmentIDT.Location = New System.Drawing.Point(120, 160)
        Me.EquipmentIDT.Size = New System.Drawing.Size(280, 22)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Size = New System.Drawing.Size(100, 20)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Text = "Remarks"
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.RemarksT.Location = New System.Drawing.Point(120, 190)
        Me.RemarksT.Size = New System.Drawing.Size(280, 22)
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.WatermarkText = "Remarks"
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.eDRevisionR0.Text = "R0"
        Me.eDRevisionR1.Text = "R1"
        Me.eDRevisionR2.Text = "R2"
        Me.eDRevisionR3.Text = "R3"
        Me.eDRevisionR4.Text = "R4"
        Me.eDRevisionR5.Text = "R5"
        Me.eDRevisionR6.Text = "R6"
        Me.eDRevisionR7.Text = "R7"
        Me.eDRevisionR8.Text = "R8"
        Me.eDRevisionR9.Text = "R9"
        Me.eDRevisionR10.Text = "R10"
        Me.DesignByT.ReadOnly = True
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.StoredCalculationG.Location = New System.Drawing.Point(0, 0)
        Me.StoredCalculationG.Size = New System.Drawing.Size(700, 470)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        Me.StoredCalculationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculations"
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.OpenB.Text = "Open"
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.ReportB.Text = "Report"
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.DeleteB.Text = "Delete"
        Me.DeleteB.ToolTipBody = "Delete Calculation"
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.Text = "Copy"
        Me.CreateCopyB.ToolTipBody = "Create Copy Of Calculation"
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DesignID.Name = "DesignID"
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDSaveProject.Text = "Save"
        Me.eDSaveProject.ToolTipBody = "Save Scratch Work Calculation"
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.Text = "Open"
        Me.eDOpenProject.ToolTipBody = "Open Scratch Work Calculation"
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.Text = "Tips"
        Me.eDSuperToolTipB.ToolTipBody = "Show/Hide Tool Tips"
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDSupportB.Text = "Help"
        Me.eDSupportB.ToolTipBody = "dradaRio Support"
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDDummyButtonB.Location = New System.Drawing.Point(0, 0)
        Me.eDDummyButtonB.Size = New System.Drawing.Size(0, 0)
        Me.eDDummyButtonB.Name = "eDDummyButtonB"
        Me.eDDummyButtonB.Text = ""
        Me.eDDummyButtonB.Visible = False
        Me.eDHighlighter.ContainerControl = Me
        Me.Controls.Add(Me.eDDummyButtonB)
        Me.Controls.Add(Me.eDTabControl)
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.AllowButtonSpecToolTips = True
        Me.ClientSize = New System.Drawing.Size(860, 480)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDEarthResistivityCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Earth Resistivity Measurement Method"
        Me.ResumeLayout(False)
    End Sub

End Class
