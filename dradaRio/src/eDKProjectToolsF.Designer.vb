<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDKProjectToolsF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDKProjectToolsF))
        Me.eDKCMNew = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMOpen = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMS1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
        Me.eDKCMSave = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMSaveAs = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMClose = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMS2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
        Me.eDKCMPageSetup = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKCMS3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
        Me.eDKCMExit = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
        Me.eDKRGBSaveProject = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
        Me.eDKRGBSaveAsProject = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
        Me.eDKRGBCloseProject = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
        Me.eDKDWTools = New ComponentFactory.Krypton.Docking.KryptonDockableWorkspace
        Me.eDKWorkspaceCellIndex = New ComponentFactory.Krypton.Workspace.KryptonWorkspaceCell
        Me.eDKPageIndex = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDKNIndex = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.eDBSNIndex = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
        Me.eDKPageTools = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDKToolsTree = New ComponentFactory.Krypton.Toolkit.KryptonTreeView
        Me.eDCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDExpand = New System.Windows.Forms.ToolStripMenuItem
        Me.eDCollapse = New System.Windows.Forms.ToolStripMenuItem
        Me.eDToolsImgList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDKWorkspaceCellMain = New ComponentFactory.Krypton.Workspace.KryptonWorkspaceCell
        Me.eDKPBlank = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDKNavigatorMain = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator
        Me.eDShowDetails = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
        Me.eDCShowDetails = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDShowDetailsT = New System.Windows.Forms.ToolStripTextBox
        Me.eDS = New System.Windows.Forms.ToolStripSeparator
        Me.eDShowDetailsB = New System.Windows.Forms.ToolStripMenuItem
        Me.eDHideDetailsB = New System.Windows.Forms.ToolStripMenuItem
        Me.eDKPMain = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDKNPowerCalculator = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.eDKP = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDCalculator = New DevComponents.Editors.Calculator
        Me.eDKToolsGrid = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip
        CType(Me.eDKDWTools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKDWTools.SuspendLayout()
        CType(Me.eDKWorkspaceCellIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKWorkspaceCellIndex.SuspendLayout()
        CType(Me.eDKPageIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPageIndex.SuspendLayout()
        CType(Me.eDKNIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNIndex.SuspendLayout()
        CType(Me.eDKPageTools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPageTools.SuspendLayout()
        Me.eDCM.SuspendLayout()
        CType(Me.eDKWorkspaceCellMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKWorkspaceCellMain.SuspendLayout()
        CType(Me.eDKPBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPBlank.SuspendLayout()
        CType(Me.eDKNavigatorMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNavigatorMain.SuspendLayout()
        Me.eDCShowDetails.SuspendLayout()
        CType(Me.eDKPMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKPMain.SuspendLayout()
        CType(Me.eDKNPowerCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKNPowerCalculator.SuspendLayout()
        CType(Me.eDKP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDKToolsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDKCMNew
        '
        Me.eDKCMNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.eDKCMNew.Text = "&New Project"
        '
        'eDKCMOpen
        '
        Me.eDKCMOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.eDKCMOpen.Text = "&Open Project"
        '
        'eDKCMS1
        '
        '
        'eDKCMSave
        '
        Me.eDKCMSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.eDKCMSave.Text = "&Save Project"
        '
        'eDKCMSaveAs
        '
        Me.eDKCMSaveAs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.eDKCMSaveAs.Text = "Save &As Project"
        '
        'eDKCMClose
        '
        Me.eDKCMClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.eDKCMClose.Text = "&Close Project"
        '
        'eDKCMS2
        '
        '
        'eDKCMPageSetup
        '
        Me.eDKCMPageSetup.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.eDKCMPageSetup.Text = "&Print Setup"
        '
        'eDKCMS3
        '
        '
        'eDKCMExit
        '
        Me.eDKCMExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.eDKCMExit.Text = "E&xit"
        '
        'eDKRGBSaveProject
        '
        Me.eDKRGBSaveProject.ImageLarge = Nothing
        Me.eDKRGBSaveProject.ImageSmall = Nothing
        Me.eDKRGBSaveProject.TextLine1 = "Save Project"
        '
        'eDKRGBSaveAsProject
        '
        Me.eDKRGBSaveAsProject.ImageLarge = Nothing
        Me.eDKRGBSaveAsProject.ImageSmall = Nothing
        Me.eDKRGBSaveAsProject.TextLine1 = "Save As Project"
        '
        'eDKRGBCloseProject
        '
        Me.eDKRGBCloseProject.ImageLarge = Nothing
        Me.eDKRGBCloseProject.ImageSmall = Nothing
        Me.eDKRGBCloseProject.TextLine1 = "Close Project"
        '
        'eDKDWTools
        '
        Me.eDKDWTools.AutoHiddenHost = False
        Me.eDKDWTools.CompactFlags = CType(((ComponentFactory.Krypton.Workspace.CompactFlags.RemoveEmptyCells Or ComponentFactory.Krypton.Workspace.CompactFlags.RemoveEmptySequences) _
                    Or ComponentFactory.Krypton.Workspace.CompactFlags.PromoteLeafs), ComponentFactory.Krypton.Workspace.CompactFlags)
        Me.eDKDWTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKDWTools.Location = New System.Drawing.Point(0, 0)
        Me.eDKDWTools.Name = "eDKDWTools"
        Me.eDKDWTools.Root.Children.AddRange(New System.ComponentModel.Component() {Me.eDKWorkspaceCellIndex, Me.eDKWorkspaceCellMain})
        Me.eDKDWTools.Root.UniqueName = "0707F4ECFEC446CE19842DE0209A335A"
        Me.eDKDWTools.Root.WorkspaceControl = Me.eDKDWTools
        Me.eDKDWTools.ShowMaximizeButton = False
        Me.eDKDWTools.Size = New System.Drawing.Size(866, 502)
        Me.eDKDWTools.SplitterWidth = 3
        Me.eDKDWTools.TabIndex = 10231
        Me.eDKDWTools.TabStop = True
        '
        'eDKWorkspaceCellIndex
        '
        Me.eDKWorkspaceCellIndex.AllowPageDrag = True
        Me.eDKWorkspaceCellIndex.AllowTabFocus = False
        Me.eDKWorkspaceCellIndex.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKWorkspaceCellIndex.Button.ContextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKWorkspaceCellIndex.Name = "eDKWorkspaceCellIndex"
        Me.eDKWorkspaceCellIndex.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.Group
        Me.eDKWorkspaceCellIndex.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPageIndex})
        Me.eDKWorkspaceCellIndex.SelectedIndex = 0
        Me.eDKWorkspaceCellIndex.UniqueName = "46C5B32700884D08B39F47C671832689"
        '
        'eDKPageIndex
        '
        Me.eDKPageIndex.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPageIndex.Controls.Add(Me.eDKNIndex)
        Me.eDKPageIndex.Flags = 65534
        Me.eDKPageIndex.LastVisibleSet = True
        Me.eDKPageIndex.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPageIndex.Name = "eDKPageIndex"
        Me.eDKPageIndex.Size = New System.Drawing.Size(172, 502)
        Me.eDKPageIndex.Text = "(Index)"
        Me.eDKPageIndex.ToolTipTitle = "Page ToolTip"
        Me.eDKPageIndex.UniqueName = "3670506D9D6D4293E699FDAF49ACE831"
        '
        'eDKNIndex
        '
        Me.eDKNIndex.AllowPageDrag = True
        Me.eDKNIndex.AllowPageReorder = False
        Me.eDKNIndex.Bar.BarMinimumHeight = 0
        Me.eDKNIndex.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNIndex.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.eDBSNIndex})
        Me.eDKNIndex.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKNIndex.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNIndex.Button.ContextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNIndex.Button.NextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNIndex.Location = New System.Drawing.Point(0, 0)
        Me.eDKNIndex.Name = "eDKNIndex"
        Me.eDKNIndex.Outlook.CheckButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDKNIndex.Outlook.OverflowButtonStyle = CType(13, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDKNIndex.Outlook.ShowDropDownButton = False
        Me.eDKNIndex.Outlook.TextAddRemoveButtons = ""
        Me.eDKNIndex.Outlook.TextFewerButtons = ""
        Me.eDKNIndex.Outlook.TextMoreButtons = ""
        Me.eDKNIndex.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPageTools})
        Me.eDKNIndex.SelectedIndex = 0
        Me.eDKNIndex.Size = New System.Drawing.Size(172, 502)
        Me.eDKNIndex.TabIndex = 3
        Me.eDKNIndex.Text = "eDIndex"
        '
        'eDBSNIndex
        '
        Me.eDBSNIndex.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDBSNIndex.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowLeft
        Me.eDBSNIndex.TypeRestricted = ComponentFactory.Krypton.Navigator.PaletteNavButtonSpecStyle.ArrowLeft
        Me.eDBSNIndex.UniqueName = "66C009B34CCC446A009C7BB351115125"
        '
        'eDKPageTools
        '
        Me.eDKPageTools.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPageTools.Controls.Add(Me.eDKToolsTree)
        Me.eDKPageTools.Flags = 65534
        Me.eDKPageTools.ImageLarge = CType(resources.GetObject("eDKPageTools.ImageLarge"), System.Drawing.Image)
        Me.eDKPageTools.ImageMedium = CType(resources.GetObject("eDKPageTools.ImageMedium"), System.Drawing.Image)
        Me.eDKPageTools.ImageSmall = CType(resources.GetObject("eDKPageTools.ImageSmall"), System.Drawing.Image)
        Me.eDKPageTools.LastVisibleSet = True
        Me.eDKPageTools.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPageTools.Name = "eDKPageTools"
        Me.eDKPageTools.Size = New System.Drawing.Size(170, 475)
        Me.eDKPageTools.Text = "Tools"
        Me.eDKPageTools.TextDescription = "Load Tools"
        Me.eDKPageTools.TextTitle = "Tools"
        Me.eDKPageTools.ToolTipTitle = "Page ToolTip"
        Me.eDKPageTools.UniqueName = "E010769E431F40AD608AD54BC636E72B"
        '
        'eDKToolsTree
        '
        Me.eDKToolsTree.ContextMenuStrip = Me.eDCM
        Me.eDKToolsTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKToolsTree.ImageIndex = 0
        Me.eDKToolsTree.ImageList = Me.eDToolsImgList
        Me.eDKToolsTree.Location = New System.Drawing.Point(0, 0)
        Me.eDKToolsTree.Name = "eDKToolsTree"
        Me.eDKToolsTree.SelectedImageIndex = 0
        Me.eDKToolsTree.Size = New System.Drawing.Size(170, 475)
        Me.eDKToolsTree.TabIndex = 349
        '
        'eDCM
        '
        Me.eDCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDExpand, Me.eDCollapse})
        Me.eDCM.Name = "eDCM"
        Me.eDCM.Size = New System.Drawing.Size(134, 48)
        '
        'eDExpand
        '
        Me.eDExpand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDExpand.Image = CType(resources.GetObject("eDExpand.Image"), System.Drawing.Image)
        Me.eDExpand.Name = "eDExpand"
        Me.eDExpand.Size = New System.Drawing.Size(133, 22)
        Me.eDExpand.Text = "Expand All"
        '
        'eDCollapse
        '
        Me.eDCollapse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCollapse.Image = CType(resources.GetObject("eDCollapse.Image"), System.Drawing.Image)
        Me.eDCollapse.Name = "eDCollapse"
        Me.eDCollapse.Size = New System.Drawing.Size(133, 22)
        Me.eDCollapse.Text = "Collapse All"
        '
        'eDToolsImgList
        '
        Me.eDToolsImgList.ImageStream = CType(resources.GetObject("eDToolsImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDToolsImgList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDToolsImgList.Images.SetKeyName(0, "dradaRio")
        Me.eDToolsImgList.Images.SetKeyName(1, "Capacitor")
        Me.eDToolsImgList.Images.SetKeyName(2, "Circuit Wiring Loading And Voltage Drop")
        Me.eDToolsImgList.Images.SetKeyName(3, "Transformer Sizing")
        Me.eDToolsImgList.Images.SetKeyName(4, "Transformer Foundation Sizing")
        Me.eDToolsImgList.Images.SetKeyName(5, "Transformer Losses Capitalization")
        Me.eDToolsImgList.Images.SetKeyName(6, "Battery Sizing-Substation")
        Me.eDToolsImgList.Images.SetKeyName(7, "Relay Setting Calculation")
        Me.eDToolsImgList.Images.SetKeyName(8, "Lightning Protection Risk Assessment IEC:62305")
        Me.eDToolsImgList.Images.SetKeyName(9, "Lightning Protection Risk Assessment IS:2309")
        Me.eDToolsImgList.Images.SetKeyName(10, "Exhaust Fan Calculation")
        Me.eDToolsImgList.Images.SetKeyName(11, "Busbar Selection")
        Me.eDToolsImgList.Images.SetKeyName(12, "Busbar Trunking Calculations")
        Me.eDToolsImgList.Images.SetKeyName(13, "DG Set Exhaust Pipe Back Pressure")
        Me.eDToolsImgList.Images.SetKeyName(14, "DG Set Foundation Sizing")
        Me.eDToolsImgList.Images.SetKeyName(15, "DG Set Operating Cost Calculation")
        Me.eDToolsImgList.Images.SetKeyName(16, "Source Contributions")
        Me.eDToolsImgList.Images.SetKeyName(17, "Distribution Network Calculations")
        Me.eDToolsImgList.Images.SetKeyName(18, "Reactor Sizing")
        Me.eDToolsImgList.Images.SetKeyName(19, "Cable Selection - LV System")
        Me.eDToolsImgList.Images.SetKeyName(20, "Cable Selection - MV System")
        Me.eDToolsImgList.Images.SetKeyName(21, "DG Set")
        Me.eDToolsImgList.Images.SetKeyName(22, "Cable Selection - EHV System IEC:60287")
        Me.eDToolsImgList.Images.SetKeyName(23, "Conductor")
        Me.eDToolsImgList.Images.SetKeyName(24, "DC Calculation")
        Me.eDToolsImgList.Images.SetKeyName(25, "DG Set Sizing")
        Me.eDToolsImgList.Images.SetKeyName(26, "Protective Earthing Conductor Sizing IS:3043")
        Me.eDToolsImgList.Images.SetKeyName(27, "Protective Earthing Conductor Sizing IEE")
        Me.eDToolsImgList.Images.SetKeyName(28, "Protective Earthing Conductor Sizing BS:7430")
        Me.eDToolsImgList.Images.SetKeyName(29, "Protective Earthing Conductor Sizing IEC:60364")
        Me.eDToolsImgList.Images.SetKeyName(30, "Protective Earthing Conductor Sizing IEEE:80")
        Me.eDToolsImgList.Images.SetKeyName(31, "NGR Sizing")
        Me.eDToolsImgList.Images.SetKeyName(32, "Earth Resistivity Measurement Method")
        Me.eDToolsImgList.Images.SetKeyName(33, "Earthing System Resistance")
        Me.eDToolsImgList.Images.SetKeyName(34, "Grid Earthing Design IEEE:80")
        Me.eDToolsImgList.Images.SetKeyName(35, "Earthing Network Calculation")
        Me.eDToolsImgList.Images.SetKeyName(36, "Earthing Sizing Calculations")
        Me.eDToolsImgList.Images.SetKeyName(37, "Panel Estimation")
        Me.eDToolsImgList.Images.SetKeyName(38, "Panel Busbar Sizing Calculations - CBIP")
        Me.eDToolsImgList.Images.SetKeyName(39, "Panel Heat Load Calculations")
        Me.eDToolsImgList.Images.SetKeyName(40, "Panel Busbar Sizing Calculations - AL")
        Me.eDToolsImgList.Images.SetKeyName(41, "Electrical Panels")
        Me.eDToolsImgList.Images.SetKeyName(42, "Large Motor Starting")
        Me.eDToolsImgList.Images.SetKeyName(43, "Harmonics K Factor Calculations")
        Me.eDToolsImgList.Images.SetKeyName(44, "Power Calculator")
        Me.eDToolsImgList.Images.SetKeyName(45, "Equipment Foundation Sizing")
        Me.eDToolsImgList.Images.SetKeyName(46, "Cable Selection - Street Light")
        Me.eDToolsImgList.Images.SetKeyName(47, "Distribution Network Short Circuit Calculations")
        Me.eDToolsImgList.Images.SetKeyName(48, "Area Exhaust Fan Calculation")
        Me.eDToolsImgList.Images.SetKeyName(49, "Transformer Tapping")
        Me.eDToolsImgList.Images.SetKeyName(50, "Transformer")
        Me.eDToolsImgList.Images.SetKeyName(51, "Lightning Protection")
        Me.eDToolsImgList.Images.SetKeyName(52, "Motor")
        Me.eDToolsImgList.Images.SetKeyName(53, "Pump Motor Sizing")
        Me.eDToolsImgList.Images.SetKeyName(54, "Short Circuit Calculations")
        Me.eDToolsImgList.Images.SetKeyName(55, "Source Short Circuit Calculation")
        Me.eDToolsImgList.Images.SetKeyName(56, "Transformer Calculations")
        Me.eDToolsImgList.Images.SetKeyName(57, "Earthing")
        Me.eDToolsImgList.Images.SetKeyName(58, "Help16.ico")
        Me.eDToolsImgList.Images.SetKeyName(59, "Panel Busbar Sizing Calculations - CU")
        Me.eDToolsImgList.Images.SetKeyName(60, "Battery")
        Me.eDToolsImgList.Images.SetKeyName(61, "Battery Sizing-BackUp")
        Me.eDToolsImgList.Images.SetKeyName(62, "Conductors")
        Me.eDToolsImgList.Images.SetKeyName(63, "Cable Selection - DC Cable")
        Me.eDToolsImgList.Images.SetKeyName(64, "Parallel Operation Of Cables")
        Me.eDToolsImgList.Images.SetKeyName(65, "Capacitor Sizing")
        Me.eDToolsImgList.Images.SetKeyName(66, "Short Circuit")
        Me.eDToolsImgList.Images.SetKeyName(67, "Panel Busbar Sizing Calculations - AL")
        Me.eDToolsImgList.Images.SetKeyName(68, "Relay")
        Me.eDToolsImgList.Images.SetKeyName(69, "Neutral Earthing Conductor Sizing IS:3043")
        Me.eDToolsImgList.Images.SetKeyName(70, "Assorted Earthing Calculations IS:3043")
        Me.eDToolsImgList.Images.SetKeyName(71, "Structure Material Costing")
        '
        'eDKWorkspaceCellMain
        '
        Me.eDKWorkspaceCellMain.AllowPageDrag = True
        Me.eDKWorkspaceCellMain.AllowTabFocus = False
        Me.eDKWorkspaceCellMain.Bar.TabStyle = ComponentFactory.Krypton.Toolkit.TabStyle.StandardProfile
        Me.eDKWorkspaceCellMain.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKWorkspaceCellMain.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.ShowDisabled
        Me.eDKWorkspaceCellMain.Header.HeaderValuesPrimary.Heading = "Main"
        Me.eDKWorkspaceCellMain.Name = "eDKWorkspaceCellMain"
        Me.eDKWorkspaceCellMain.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.Group
        Me.eDKWorkspaceCellMain.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPBlank})
        Me.eDKWorkspaceCellMain.SelectedIndex = 0
        Me.eDKWorkspaceCellMain.StarSize = "200*,200*"
        Me.eDKWorkspaceCellMain.UniqueName = "F8EF220EEFD6465F9F9652C9AE70D4D1"
        '
        'eDKPBlank
        '
        Me.eDKPBlank.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPBlank.Controls.Add(Me.eDKNavigatorMain)
        Me.eDKPBlank.Flags = 65534
        Me.eDKPBlank.LastVisibleSet = True
        Me.eDKPBlank.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPBlank.Name = "eDKPBlank"
        Me.eDKPBlank.Size = New System.Drawing.Size(691, 502)
        Me.eDKPBlank.Text = "(Blank)"
        Me.eDKPBlank.TextDescription = "Blank Page"
        Me.eDKPBlank.TextTitle = "(Blank)"
        Me.eDKPBlank.ToolTipTitle = "Page ToolTip"
        Me.eDKPBlank.UniqueName = "C173574E3A3E4E4F9C801B1FE04A9A6E"
        '
        'eDKNavigatorMain
        '
        Me.eDKNavigatorMain.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.eDShowDetails})
        Me.eDKNavigatorMain.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.RemovePage
        Me.eDKNavigatorMain.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNavigatorMain.Button.ContextButton.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDKNavigatorMain.Button.ContextButton.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKNavigatorMain.Button.ContextButton.ToolTipTitle = "dradaRio"
        Me.eDKNavigatorMain.Button.ContextButton.UniqueName = "0AA3169A0EED4CE19689259EBC6B044E"
        Me.eDKNavigatorMain.Button.ContextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNavigatorMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKNavigatorMain.Location = New System.Drawing.Point(0, 0)
        Me.eDKNavigatorMain.Name = "eDKNavigatorMain"
        Me.eDKNavigatorMain.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKPMain})
        Me.eDKNavigatorMain.SelectedIndex = 0
        Me.eDKNavigatorMain.Size = New System.Drawing.Size(691, 502)
        Me.eDKNavigatorMain.TabIndex = 4
        Me.eDKNavigatorMain.Text = "Main"
        '
        'eDShowDetails
        '
        Me.eDShowDetails.ContextMenuStrip = Me.eDCShowDetails
        Me.eDShowDetails.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDShowDetails.Image = CType(resources.GetObject("eDShowDetails.Image"), System.Drawing.Image)
        Me.eDShowDetails.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.eDShowDetails.ToolTipBody = "Show Project Details (Administrative Task)"
        Me.eDShowDetails.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDShowDetails.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDShowDetails.ToolTipTitle = "dradaRio"
        Me.eDShowDetails.UniqueName = "F391751F421E441D76B5DC39B0855ADC"
        '
        'eDCShowDetails
        '
        Me.eDCShowDetails.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCShowDetails.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDShowDetailsT, Me.eDS, Me.eDShowDetailsB, Me.eDHideDetailsB})
        Me.eDCShowDetails.Name = "eDCM"
        Me.eDCShowDetails.Size = New System.Drawing.Size(161, 78)
        '
        'eDShowDetailsT
        '
        Me.eDShowDetailsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDShowDetailsT.Name = "eDShowDetailsT"
        Me.eDShowDetailsT.Size = New System.Drawing.Size(100, 22)
        '
        'eDS
        '
        Me.eDS.Name = "eDS"
        Me.eDS.Size = New System.Drawing.Size(157, 6)
        '
        'eDShowDetailsB
        '
        Me.eDShowDetailsB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDShowDetailsB.Image = CType(resources.GetObject("eDShowDetailsB.Image"), System.Drawing.Image)
        Me.eDShowDetailsB.Name = "eDShowDetailsB"
        Me.eDShowDetailsB.Size = New System.Drawing.Size(160, 22)
        Me.eDShowDetailsB.Text = "&Show Details"
        '
        'eDHideDetailsB
        '
        Me.eDHideDetailsB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHideDetailsB.Image = CType(resources.GetObject("eDHideDetailsB.Image"), System.Drawing.Image)
        Me.eDHideDetailsB.Name = "eDHideDetailsB"
        Me.eDHideDetailsB.Size = New System.Drawing.Size(160, 22)
        Me.eDHideDetailsB.Text = "&Hide Details"
        '
        'eDKPMain
        '
        Me.eDKPMain.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKPMain.Controls.Add(Me.eDKNPowerCalculator)
        Me.eDKPMain.Controls.Add(Me.eDCalculator)
        Me.eDKPMain.Controls.Add(Me.eDKToolsGrid)
        Me.eDKPMain.Flags = 65534
        Me.eDKPMain.ImageLarge = CType(resources.GetObject("eDKPMain.ImageLarge"), System.Drawing.Image)
        Me.eDKPMain.ImageMedium = CType(resources.GetObject("eDKPMain.ImageMedium"), System.Drawing.Image)
        Me.eDKPMain.ImageSmall = CType(resources.GetObject("eDKPMain.ImageSmall"), System.Drawing.Image)
        Me.eDKPMain.LastVisibleSet = True
        Me.eDKPMain.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKPMain.Name = "eDKPMain"
        Me.eDKPMain.Size = New System.Drawing.Size(689, 474)
        Me.eDKPMain.Text = "(Main)"
        Me.eDKPMain.TextDescription = "Main Calculations"
        Me.eDKPMain.TextTitle = "(Main)"
        Me.eDKPMain.ToolTipTitle = "Page ToolTip"
        Me.eDKPMain.UniqueName = "E010769E431F40AD608AD54BC636E72B"
        '
        'eDKNPowerCalculator
        '
        Me.eDKNPowerCalculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eDKNPowerCalculator.Bar.ItemAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Far
        Me.eDKNPowerCalculator.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKNPowerCalculator.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKNPowerCalculator.Location = New System.Drawing.Point(151, 250)
        Me.eDKNPowerCalculator.Name = "eDKNPowerCalculator"
        Me.eDKNPowerCalculator.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.Panel
        Me.eDKNPowerCalculator.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.eDKP})
        Me.eDKNPowerCalculator.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.eDKNPowerCalculator.SelectedIndex = 0
        Me.eDKNPowerCalculator.Size = New System.Drawing.Size(330, 210)
        Me.eDKNPowerCalculator.TabIndex = 343
        '
        'eDKP
        '
        Me.eDKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKP.Flags = 65534
        Me.eDKP.LastVisibleSet = True
        Me.eDKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKP.Name = "eDKP"
        Me.eDKP.Size = New System.Drawing.Size(328, 208)
        Me.eDKP.Text = "eDKP"
        Me.eDKP.ToolTipTitle = "Page ToolTip"
        Me.eDKP.UniqueName = "1EE207FC31A44C8E138AECB47403B88B"
        '
        'eDCalculator
        '
        Me.eDCalculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eDCalculator.AutoSize = True
        Me.eDCalculator.Location = New System.Drawing.Point(491, 250)
        Me.eDCalculator.Name = "eDCalculator"
        Me.eDCalculator.Size = New System.Drawing.Size(190, 211)
        Me.eDCalculator.Text = "Calculator1"
        '
        'eDKToolsGrid
        '
        Me.eDKToolsGrid.AllowUserToAddRows = False
        Me.eDKToolsGrid.AllowUserToDeleteRows = False
        Me.eDKToolsGrid.AllowUserToResizeColumns = False
        Me.eDKToolsGrid.AllowUserToResizeRows = False
        Me.eDKToolsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eDKToolsGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.eDKToolsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDKToolsGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.eDKToolsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDKToolsGrid.GridStyles.Style = ComponentFactory.Krypton.Toolkit.DataGridViewStyle.Sheet
        Me.eDKToolsGrid.GridStyles.StyleBackground = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.eDKToolsGrid.GridStyles.StyleColumn = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDKToolsGrid.GridStyles.StyleDataCells = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDKToolsGrid.GridStyles.StyleRow = ComponentFactory.Krypton.Toolkit.GridStyle.Sheet
        Me.eDKToolsGrid.Location = New System.Drawing.Point(0, 0)
        Me.eDKToolsGrid.Name = "eDKToolsGrid"
        Me.eDKToolsGrid.ReadOnly = True
        Me.eDKToolsGrid.RowHeadersVisible = False
        Me.eDKToolsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDKToolsGrid.Size = New System.Drawing.Size(689, 300)
        Me.eDKToolsGrid.StateNormal.Background.Color1 = System.Drawing.Color.White
        Me.eDKToolsGrid.TabIndex = 347
        Me.eDKToolsGrid.Visible = False
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSt" & _
                        "ettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDKProjectToolsF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 502)
        Me.Controls.Add(Me.eDKDWTools)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eDKProjectToolsF"
        Me.ShowInTaskbar = False
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateActive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Header.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 1
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Border.Rounding = 0
        Me.StateCommon.Header.Border.Width = 1
        Me.StateCommon.Header.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.StateInactive.Border.Width = 1
        Me.StateInactive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Border.Rounding = 0
        Me.StateInactive.Header.Border.Width = 1
        Me.StateInactive.Header.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateInactive.Header.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "dradaRio - Project Tools"
        Me.TextExtra = "dradaRio"
        CType(Me.eDKDWTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKDWTools.ResumeLayout(False)
        CType(Me.eDKWorkspaceCellIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKWorkspaceCellIndex.ResumeLayout(False)
        CType(Me.eDKPageIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPageIndex.ResumeLayout(False)
        CType(Me.eDKNIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNIndex.ResumeLayout(False)
        CType(Me.eDKPageTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPageTools.ResumeLayout(False)
        Me.eDCM.ResumeLayout(False)
        CType(Me.eDKWorkspaceCellMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKWorkspaceCellMain.ResumeLayout(False)
        CType(Me.eDKPBlank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPBlank.ResumeLayout(False)
        CType(Me.eDKNavigatorMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNavigatorMain.ResumeLayout(False)
        Me.eDCShowDetails.ResumeLayout(False)
        Me.eDCShowDetails.PerformLayout()
        CType(Me.eDKPMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPMain.ResumeLayout(False)
        Me.eDKPMain.PerformLayout()
        CType(Me.eDKNPowerCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKNPowerCalculator.ResumeLayout(False)
        CType(Me.eDKP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDKToolsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eDKCMS1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents eDKCMS2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents eDKCMS3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Private WithEvents eDKCMNew As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMOpen As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMSave As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMSaveAs As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMClose As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKRGBSaveProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBSaveAsProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBCloseProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKCMPageSetup As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMExit As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents eDKDWTools As ComponentFactory.Krypton.Docking.KryptonDockableWorkspace
    Friend WithEvents eDKWorkspaceCellIndex As ComponentFactory.Krypton.Workspace.KryptonWorkspaceCell
    Friend WithEvents eDKWorkspaceCellMain As ComponentFactory.Krypton.Workspace.KryptonWorkspaceCell
    Friend WithEvents eDKNIndex As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents eDKPageTools As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDBSNIndex As ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
    Friend WithEvents eDKPageIndex As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDKPBlank As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDKPMain As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDCalculator As DevComponents.Editors.Calculator
    Friend WithEvents eDKNPowerCalculator As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents eDKP As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDKToolsGrid As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents eDKToolsTree As ComponentFactory.Krypton.Toolkit.KryptonTreeView
    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents eDShowDetails As ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
    Friend WithEvents eDCShowDetails As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDShowDetailsT As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents eDS As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eDShowDetailsB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDHideDetailsB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDExpand As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDCollapse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDToolsImgList As System.Windows.Forms.ImageList
    Friend WithEvents eDKNavigatorMain As ComponentFactory.Krypton.Docking.KryptonDockableNavigator

End Class
