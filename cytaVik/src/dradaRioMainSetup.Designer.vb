Partial Public Class dradaRioMainSetup
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dradaRioMainSetup))
        Me.eDPages = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.PreviousB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.NextB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.LoginPT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDInstallReturnKey = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.eDInstallRe = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.eDInstallFresh = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.eDSoftwareIDT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LicenseKeyT = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LicenseeDetailsPT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDLicenseNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDLogInPTExitB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDReturnKey = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDLine = New DevComponents.DotNetBar.Controls.Line()
        Me.eDEmailIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LicenseeL = New System.Windows.Forms.Label()
        Me.eDContactNoT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.eDCityT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDLicenseAddressT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.eDLicenseToT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDSrNoT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ModuleSelectPT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDExpandCollapse = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.eDKToolsTree = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.eDToolsImgList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDCheckAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.SelectInstallDirPT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.eDInstallLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDBackUpLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CBStartMenuPrograms = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CBDeskTopShortCut = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.InstallationPT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDReInstallB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDInstallProcessMsg = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.eDInstallB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDInstallationPTExitB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDOpenFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.eDProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDMsgBoxIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.eDKManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.eDEventLog = New System.Diagnostics.EventLog()
        CType(Me.eDPages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPages.SuspendLayout()
        CType(Me.LoginPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPT.SuspendLayout()
        CType(Me.LicenseeDetailsPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LicenseeDetailsPT.SuspendLayout()
        CType(Me.ModuleSelectPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleSelectPT.SuspendLayout()
        CType(Me.SelectInstallDirPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectInstallDirPT.SuspendLayout()
        CType(Me.InstallationPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InstallationPT.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDEventLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDPages
        '
        Me.eDPages.AllowPageReorder = False
        Me.eDPages.Bar.TabBorderStyle = CType(17, ComponentFactory.Krypton.Toolkit.TabBorderStyle)
        Me.eDPages.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.PreviousB, Me.NextB})
        Me.eDPages.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDPages.Button.ContextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDPages.Button.NextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDPages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPages.Header.HeaderVisibleSecondary = False
        Me.eDPages.Location = New System.Drawing.Point(0, 0)
        Me.eDPages.Name = "eDPages"
        Me.eDPages.NavigatorMode = CType(15, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDPages.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.LoginPT, Me.LicenseeDetailsPT, Me.ModuleSelectPT, Me.SelectInstallDirPT, Me.InstallationPT})
        Me.eDPages.SelectedIndex = 0
        Me.eDPages.Size = New System.Drawing.Size(584, 311)
        Me.eDPages.TabIndex = 0
        '
        'PreviousB
        '
        Me.PreviousB.Image = CType(resources.GetObject("PreviousB.Image"), System.Drawing.Image)
        Me.PreviousB.UniqueName = "45389564AC044697F6AFF537007A3172"
        Me.PreviousB.Visible = False
        '
        'NextB
        '
        Me.NextB.Image = CType(resources.GetObject("NextB.Image"), System.Drawing.Image)
        Me.NextB.UniqueName = "8A98ADD053F246C90BAD0334159E410C"
        '
        'LoginPT
        '
        Me.LoginPT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.LoginPT.Controls.Add(Me.eDInstallReturnKey)
        Me.LoginPT.Controls.Add(Me.eDInstallRe)
        Me.LoginPT.Controls.Add(Me.eDInstallFresh)
        Me.LoginPT.Controls.Add(Me.eDSoftwareIDT)
        Me.LoginPT.Controls.Add(Me.Label7)
        Me.LoginPT.Controls.Add(Me.LicenseKeyT)
        Me.LoginPT.Controls.Add(Me.Label4)
        Me.LoginPT.Flags = 65534
        Me.LoginPT.LastVisibleSet = True
        Me.LoginPT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.LoginPT.Name = "LoginPT"
        Me.LoginPT.Size = New System.Drawing.Size(582, 279)
        Me.LoginPT.Text = ""
        Me.LoginPT.TextDescription = ""
        Me.LoginPT.TextTitle = "LogIn Details"
        Me.LoginPT.ToolTipTitle = "Page ToolTip"
        Me.LoginPT.UniqueName = "786DC17D294F42F97EA47E87AA86CF4C"
        '
        'eDInstallReturnKey
        '
        Me.eDInstallReturnKey.Location = New System.Drawing.Point(13, 243)
        Me.eDInstallReturnKey.Name = "eDInstallReturnKey"
        Me.eDInstallReturnKey.Size = New System.Drawing.Size(125, 20)
        Me.eDInstallReturnKey.TabIndex = 135
        Me.eDInstallReturnKey.Values.Text = "License Key Return"
        '
        'eDInstallRe
        '
        Me.eDInstallRe.Location = New System.Drawing.Point(13, 213)
        Me.eDInstallRe.Name = "eDInstallRe"
        Me.eDInstallRe.Size = New System.Drawing.Size(101, 20)
        Me.eDInstallRe.TabIndex = 134
        Me.eDInstallRe.Values.Text = "Re-Installation"
        '
        'eDInstallFresh
        '
        Me.eDInstallFresh.Checked = True
        Me.eDInstallFresh.Location = New System.Drawing.Point(13, 183)
        Me.eDInstallFresh.Name = "eDInstallFresh"
        Me.eDInstallFresh.Size = New System.Drawing.Size(115, 20)
        Me.eDInstallFresh.TabIndex = 133
        Me.eDInstallFresh.Values.Text = "Fresh Installation"
        '
        'eDSoftwareIDT
        '
        Me.eDSoftwareIDT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.eDSoftwareIDT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.eDSoftwareIDT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDSoftwareIDT.DisplayMember = "Text"
        Me.eDSoftwareIDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.eDSoftwareIDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.eDSoftwareIDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.eDSoftwareIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSoftwareIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDSoftwareIDT.FormatString = "N0"
        Me.eDSoftwareIDT.FormattingEnabled = True
        Me.eDSoftwareIDT.ItemHeight = 16
        Me.eDSoftwareIDT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.eDSoftwareIDT.Location = New System.Drawing.Point(100, 20)
        Me.eDSoftwareIDT.Name = "eDSoftwareIDT"
        Me.eDSoftwareIDT.Size = New System.Drawing.Size(190, 22)
        Me.eDSoftwareIDT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSoftwareIDT.TabIndex = 132
        Me.eDSoftwareIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.eDSoftwareIDT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "dradaRio (Tools)"
        Me.ComboItem1.Value = "12"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "dradaRio (Panel GA)"
        Me.ComboItem2.Value = "14"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "dradaRio (SLD)"
        Me.ComboItem3.Value = "13"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(10, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 17)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "Software"
        '
        'LicenseKeyT
        '
        Me.LicenseKeyT.Location = New System.Drawing.Point(100, 50)
        Me.LicenseKeyT.Mask = "####-####-####-####-####"
        Me.LicenseKeyT.Name = "LicenseKeyT"
        Me.LicenseKeyT.Size = New System.Drawing.Size(190, 20)
        Me.LicenseKeyT.StateCommon.Content.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseKeyT.TabIndex = 129
        Me.LicenseKeyT.Text = "    -    -    -    -"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(10, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "License Key"
        '
        'LicenseeDetailsPT
        '
        Me.LicenseeDetailsPT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDLicenseNameT)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDLogInPTExitB)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDReturnKey)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDLine)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDEmailIDT)
        Me.LicenseeDetailsPT.Controls.Add(Me.Label13)
        Me.LicenseeDetailsPT.Controls.Add(Me.LicenseeL)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDContactNoT)
        Me.LicenseeDetailsPT.Controls.Add(Me.Label5)
        Me.LicenseeDetailsPT.Controls.Add(Me.Label12)
        Me.LicenseeDetailsPT.Controls.Add(Me.Label6)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDCityT)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDLicenseAddressT)
        Me.LicenseeDetailsPT.Controls.Add(Me.Label11)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDLicenseToT)
        Me.LicenseeDetailsPT.Controls.Add(Me.eDSrNoT)
        Me.LicenseeDetailsPT.Flags = 65534
        Me.LicenseeDetailsPT.LastVisibleSet = True
        Me.LicenseeDetailsPT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.LicenseeDetailsPT.Name = "LicenseeDetailsPT"
        Me.LicenseeDetailsPT.Size = New System.Drawing.Size(582, 279)
        Me.LicenseeDetailsPT.Text = ""
        Me.LicenseeDetailsPT.TextDescription = ""
        Me.LicenseeDetailsPT.TextTitle = "Licensee Details"
        Me.LicenseeDetailsPT.ToolTipTitle = "Page ToolTip"
        Me.LicenseeDetailsPT.UniqueName = "0D90E089138F4BB9248850E79F13EA0C"
        '
        'eDLicenseNameT
        '
        Me.eDLicenseNameT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eDLicenseNameT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseNameT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseNameT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDLicenseNameT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseNameT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseNameT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseNameT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseNameT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseNameT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseNameT.Border.Class = "TextBoxBorder"
        Me.eDLicenseNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDLicenseNameT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDLicenseNameT.ForeColor = System.Drawing.Color.Blue
        Me.eDLicenseNameT.Location = New System.Drawing.Point(130, 10)
        Me.eDLicenseNameT.Multiline = True
        Me.eDLicenseNameT.Name = "eDLicenseNameT"
        Me.eDLicenseNameT.PreventEnterBeep = True
        Me.eDLicenseNameT.ReadOnly = True
        Me.eDLicenseNameT.Size = New System.Drawing.Size(440, 25)
        Me.eDLicenseNameT.TabIndex = 110
        Me.eDLicenseNameT.WatermarkColor = System.Drawing.Color.Transparent
        '
        'eDLogInPTExitB
        '
        Me.eDLogInPTExitB.Enabled = False
        Me.eDLogInPTExitB.Location = New System.Drawing.Point(490, 240)
        Me.eDLogInPTExitB.Name = "eDLogInPTExitB"
        Me.eDLogInPTExitB.Size = New System.Drawing.Size(80, 23)
        Me.eDLogInPTExitB.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDLogInPTExitB.StateCommon.Border.Rounding = 0
        Me.eDLogInPTExitB.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDLogInPTExitB.TabIndex = 140
        Me.eDLogInPTExitB.Values.Text = "Exit"
        Me.eDLogInPTExitB.Visible = False
        '
        'eDReturnKey
        '
        Me.eDReturnKey.Location = New System.Drawing.Point(401, 240)
        Me.eDReturnKey.Name = "eDReturnKey"
        Me.eDReturnKey.Size = New System.Drawing.Size(80, 23)
        Me.eDReturnKey.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDReturnKey.StateCommon.Border.Rounding = 0
        Me.eDReturnKey.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDReturnKey.TabIndex = 142
        Me.eDReturnKey.Values.Text = "Return Key"
        Me.eDReturnKey.Visible = False
        '
        'eDLine
        '
        Me.eDLine.BackColor = System.Drawing.Color.Transparent
        Me.eDLine.Location = New System.Drawing.Point(3, 225)
        Me.eDLine.Name = "eDLine"
        Me.eDLine.Size = New System.Drawing.Size(579, 8)
        Me.eDLine.TabIndex = 141
        Me.eDLine.Text = "Line1"
        Me.eDLine.Visible = False
        '
        'eDEmailIDT
        '
        Me.eDEmailIDT.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.eDEmailIDT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDEmailIDT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDEmailIDT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDEmailIDT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDEmailIDT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDEmailIDT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDEmailIDT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDEmailIDT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDEmailIDT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDEmailIDT.Border.Class = "TextBoxBorder"
        Me.eDEmailIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDEmailIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDEmailIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDEmailIDT.Location = New System.Drawing.Point(130, 190)
        Me.eDEmailIDT.Multiline = True
        Me.eDEmailIDT.Name = "eDEmailIDT"
        Me.eDEmailIDT.PreventEnterBeep = True
        Me.eDEmailIDT.Size = New System.Drawing.Size(440, 25)
        Me.eDEmailIDT.TabIndex = 122
        Me.eDEmailIDT.Text = "contact@vendor.example"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(10, 190)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 17)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "Email ID :"
        '
        'LicenseeL
        '
        Me.LicenseeL.AutoSize = True
        Me.LicenseeL.BackColor = System.Drawing.Color.Transparent
        Me.LicenseeL.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LicenseeL.ForeColor = System.Drawing.Color.Black
        Me.LicenseeL.Location = New System.Drawing.Point(10, 10)
        Me.LicenseeL.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LicenseeL.Name = "LicenseeL"
        Me.LicenseeL.Size = New System.Drawing.Size(81, 17)
        Me.LicenseeL.TabIndex = 111
        Me.LicenseeL.Text = "License To :"
        '
        'eDContactNoT
        '
        Me.eDContactNoT.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.eDContactNoT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDContactNoT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDContactNoT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDContactNoT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDContactNoT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDContactNoT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDContactNoT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDContactNoT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDContactNoT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDContactNoT.Border.Class = "TextBoxBorder"
        Me.eDContactNoT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDContactNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDContactNoT.ForeColor = System.Drawing.Color.Blue
        Me.eDContactNoT.Location = New System.Drawing.Point(130, 160)
        Me.eDContactNoT.Multiline = True
        Me.eDContactNoT.Name = "eDContactNoT"
        Me.eDContactNoT.PreventEnterBeep = True
        Me.eDContactNoT.Size = New System.Drawing.Size(440, 25)
        Me.eDContactNoT.TabIndex = 120
        Me.eDContactNoT.Text = "55501000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 17)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Sr No :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(10, 160)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 17)
        Me.Label12.TabIndex = 119
        Me.Label12.Text = "Contact No :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 70)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "Licensee Address :"
        '
        'eDCityT
        '
        Me.eDCityT.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.eDCityT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDCityT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDCityT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDCityT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDCityT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDCityT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDCityT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDCityT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDCityT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDCityT.Border.Class = "TextBoxBorder"
        Me.eDCityT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDCityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCityT.ForeColor = System.Drawing.Color.Blue
        Me.eDCityT.Location = New System.Drawing.Point(130, 130)
        Me.eDCityT.Multiline = True
        Me.eDCityT.Name = "eDCityT"
        Me.eDCityT.PreventEnterBeep = True
        Me.eDCityT.Size = New System.Drawing.Size(440, 25)
        Me.eDCityT.TabIndex = 118
        Me.eDCityT.Text = "SAMPLE TOWN"
        '
        'eDLicenseAddressT
        '
        Me.eDLicenseAddressT.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.eDLicenseAddressT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseAddressT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseAddressT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDLicenseAddressT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseAddressT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseAddressT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseAddressT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseAddressT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseAddressT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseAddressT.Border.Class = "TextBoxBorder"
        Me.eDLicenseAddressT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDLicenseAddressT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDLicenseAddressT.ForeColor = System.Drawing.Color.Blue
        Me.eDLicenseAddressT.Location = New System.Drawing.Point(130, 70)
        Me.eDLicenseAddressT.Multiline = True
        Me.eDLicenseAddressT.Name = "eDLicenseAddressT"
        Me.eDLicenseAddressT.PreventEnterBeep = True
        Me.eDLicenseAddressT.Size = New System.Drawing.Size(440, 50)
        Me.eDLicenseAddressT.TabIndex = 114
        Me.eDLicenseAddressT.Text = "100, SAMPLE PLAZA, NEAR MAIN CROSS ROADS," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OLD QUARTER, SAMPLE TOWN-000000"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 130)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "City :"
        '
        'eDLicenseToT
        '
        Me.eDLicenseToT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eDLicenseToT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseToT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseToT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDLicenseToT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseToT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseToT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseToT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseToT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDLicenseToT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDLicenseToT.Border.Class = "TextBoxBorder"
        Me.eDLicenseToT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDLicenseToT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDLicenseToT.ForeColor = System.Drawing.Color.Blue
        Me.eDLicenseToT.Location = New System.Drawing.Point(130, 10)
        Me.eDLicenseToT.Multiline = True
        Me.eDLicenseToT.Name = "eDLicenseToT"
        Me.eDLicenseToT.PreventEnterBeep = True
        Me.eDLicenseToT.ReadOnly = True
        Me.eDLicenseToT.Size = New System.Drawing.Size(440, 25)
        Me.eDLicenseToT.TabIndex = 115
        Me.eDLicenseToT.Text = "VELMENIA"
        '
        'eDSrNoT
        '
        Me.eDSrNoT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eDSrNoT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDSrNoT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDSrNoT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDSrNoT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDSrNoT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDSrNoT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDSrNoT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDSrNoT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDSrNoT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDSrNoT.Border.Class = "TextBoxBorder"
        Me.eDSrNoT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDSrNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSrNoT.ForeColor = System.Drawing.Color.Blue
        Me.eDSrNoT.Location = New System.Drawing.Point(130, 40)
        Me.eDSrNoT.Multiline = True
        Me.eDSrNoT.Name = "eDSrNoT"
        Me.eDSrNoT.PreventEnterBeep = True
        Me.eDSrNoT.ReadOnly = True
        Me.eDSrNoT.Size = New System.Drawing.Size(440, 25)
        Me.eDSrNoT.TabIndex = 116
        Me.eDSrNoT.Text = "000-000-001"
        '
        'ModuleSelectPT
        '
        Me.ModuleSelectPT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ModuleSelectPT.Controls.Add(Me.eDExpandCollapse)
        Me.ModuleSelectPT.Controls.Add(Me.eDKToolsTree)
        Me.ModuleSelectPT.Controls.Add(Me.eDCheckAll)
        Me.ModuleSelectPT.Flags = 65534
        Me.ModuleSelectPT.LastVisibleSet = True
        Me.ModuleSelectPT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ModuleSelectPT.Name = "ModuleSelectPT"
        Me.ModuleSelectPT.Size = New System.Drawing.Size(582, 279)
        Me.ModuleSelectPT.Text = ""
        Me.ModuleSelectPT.TextDescription = ""
        Me.ModuleSelectPT.TextTitle = "Select Modules To Install"
        Me.ModuleSelectPT.ToolTipTitle = "Page ToolTip"
        Me.ModuleSelectPT.UniqueName = "7D9E8C57E44F41AA36808E58A8EA5036"
        '
        'eDExpandCollapse
        '
        Me.eDExpandCollapse.Location = New System.Drawing.Point(10, 10)
        Me.eDExpandCollapse.Name = "eDExpandCollapse"
        Me.eDExpandCollapse.Size = New System.Drawing.Size(86, 18)
        Me.eDExpandCollapse.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDExpandCollapse.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDExpandCollapse.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDExpandCollapse.TabIndex = 124
        Me.eDExpandCollapse.Values.Text = "Expand List"
        '
        'eDKToolsTree
        '
        Me.eDKToolsTree.CheckBoxes = True
        Me.eDKToolsTree.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDKToolsTree.ImageIndex = 0
        Me.eDKToolsTree.ImageList = Me.eDToolsImgList
        Me.eDKToolsTree.Location = New System.Drawing.Point(0, 39)
        Me.eDKToolsTree.Name = "eDKToolsTree"
        Me.eDKToolsTree.SelectedImageIndex = 0
        Me.eDKToolsTree.Size = New System.Drawing.Size(582, 240)
        Me.eDKToolsTree.TabIndex = 123
        '
        'eDToolsImgList
        '
        Me.eDToolsImgList.ImageStream = CType(resources.GetObject("eDToolsImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDToolsImgList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDToolsImgList.Images.SetKeyName(0, "dradaRio")
        Me.eDToolsImgList.Images.SetKeyName(1, "Capacitor")
        Me.eDToolsImgList.Images.SetKeyName(2, "Circuit Wirng Loading & Volatage Drop")
        Me.eDToolsImgList.Images.SetKeyName(3, "Transformer Sizing")
        Me.eDToolsImgList.Images.SetKeyName(4, "Transformer Foundation Sizing")
        Me.eDToolsImgList.Images.SetKeyName(5, "Transformer Losses Capitalization")
        Me.eDToolsImgList.Images.SetKeyName(6, "DC Battery Sizing")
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
        Me.eDToolsImgList.Images.SetKeyName(22, "Calculation of Cross Bonding of EHV Cable (IEC:60287)")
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
        Me.eDToolsImgList.Images.SetKeyName(34, "Grid Earthing Design IEEE 80-2000 Method")
        Me.eDToolsImgList.Images.SetKeyName(35, "Earthing Conductor Costing")
        Me.eDToolsImgList.Images.SetKeyName(36, "Earthing Network Calculation")
        Me.eDToolsImgList.Images.SetKeyName(37, "Earthing Sizing Calculations")
        Me.eDToolsImgList.Images.SetKeyName(38, "Panel Estimation")
        Me.eDToolsImgList.Images.SetKeyName(39, "Panel Busbar Sizing Calculations - CBIP")
        Me.eDToolsImgList.Images.SetKeyName(40, "Panel Heat Load Calculations")
        Me.eDToolsImgList.Images.SetKeyName(41, "Panel Busbar Sizing Calculations - Thomas & Rata")
        Me.eDToolsImgList.Images.SetKeyName(42, "Electrical Panels")
        Me.eDToolsImgList.Images.SetKeyName(43, "Motor Starting")
        Me.eDToolsImgList.Images.SetKeyName(44, "Pump Motor Sizing")
        Me.eDToolsImgList.Images.SetKeyName(45, "Power Calculator")
        Me.eDToolsImgList.Images.SetKeyName(46, "Equipment Foundation Sizing")
        Me.eDToolsImgList.Images.SetKeyName(47, "Street Light Cable Selection")
        Me.eDToolsImgList.Images.SetKeyName(48, "Distribution Network Short Circuit Calculations")
        Me.eDToolsImgList.Images.SetKeyName(49, "Area Exhaust Fan Calculation")
        Me.eDToolsImgList.Images.SetKeyName(50, "Transformer Tapping")
        Me.eDToolsImgList.Images.SetKeyName(51, "Transformer")
        Me.eDToolsImgList.Images.SetKeyName(52, "Lightning Protection")
        Me.eDToolsImgList.Images.SetKeyName(53, "Motor")
        Me.eDToolsImgList.Images.SetKeyName(54, "Pump Size Calculation")
        Me.eDToolsImgList.Images.SetKeyName(55, "Short Circuit Calculations")
        Me.eDToolsImgList.Images.SetKeyName(56, "Source Short Circuit Calculation")
        Me.eDToolsImgList.Images.SetKeyName(57, "Transformer Calculations")
        Me.eDToolsImgList.Images.SetKeyName(58, "Earthing")
        Me.eDToolsImgList.Images.SetKeyName(59, "Help16.ico")
        Me.eDToolsImgList.Images.SetKeyName(60, "Panel Busbar Sizing Calculations - CU")
        Me.eDToolsImgList.Images.SetKeyName(61, "Battery")
        Me.eDToolsImgList.Images.SetKeyName(62, "Battery Sizing-BackUp")
        Me.eDToolsImgList.Images.SetKeyName(63, "Conductors")
        Me.eDToolsImgList.Images.SetKeyName(64, "DC Cable Sizing Calculation")
        Me.eDToolsImgList.Images.SetKeyName(65, "Circuit Wiring Loading & Volatage Drop")
        Me.eDToolsImgList.Images.SetKeyName(66, "Parallel Operation Of Cables")
        Me.eDToolsImgList.Images.SetKeyName(67, "Capacitor Sizing")
        Me.eDToolsImgList.Images.SetKeyName(68, "Short Circuit")
        Me.eDToolsImgList.Images.SetKeyName(69, "Panel Busbar Sizing Calculations - AL")
        Me.eDToolsImgList.Images.SetKeyName(70, "Relay")
        Me.eDToolsImgList.Images.SetKeyName(71, "Neutral Earthing Conductor Sizing IS:3043")
        Me.eDToolsImgList.Images.SetKeyName(72, "Harmonics K Factor Calculations")
        '
        'eDCheckAll
        '
        Me.eDCheckAll.Checked = True
        Me.eDCheckAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.eDCheckAll.Location = New System.Drawing.Point(500, 10)
        Me.eDCheckAll.Name = "eDCheckAll"
        Me.eDCheckAll.Size = New System.Drawing.Size(73, 18)
        Me.eDCheckAll.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDCheckAll.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.eDCheckAll.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCheckAll.TabIndex = 122
        Me.eDCheckAll.Values.Text = "Select All"
        '
        'SelectInstallDirPT
        '
        Me.SelectInstallDirPT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SelectInstallDirPT.Controls.Add(Me.Label8)
        Me.SelectInstallDirPT.Controls.Add(Me.eDInstallLocationT)
        Me.SelectInstallDirPT.Controls.Add(Me.eDBackUpLocationT)
        Me.SelectInstallDirPT.Controls.Add(Me.CBStartMenuPrograms)
        Me.SelectInstallDirPT.Controls.Add(Me.Label1)
        Me.SelectInstallDirPT.Controls.Add(Me.CBDeskTopShortCut)
        Me.SelectInstallDirPT.Flags = 65534
        Me.SelectInstallDirPT.LastVisibleSet = True
        Me.SelectInstallDirPT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SelectInstallDirPT.Name = "SelectInstallDirPT"
        Me.SelectInstallDirPT.Size = New System.Drawing.Size(582, 279)
        Me.SelectInstallDirPT.Text = ""
        Me.SelectInstallDirPT.TextDescription = ""
        Me.SelectInstallDirPT.TextTitle = "Installation Configuration"
        Me.SelectInstallDirPT.ToolTipTitle = "Page ToolTip"
        Me.SelectInstallDirPT.UniqueName = "E507B4AD21CD48E1EBA3B503F8F08F60"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(10, 50)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 17)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "BackUp Location:"
        '
        'eDInstallLocationT
        '
        Me.eDInstallLocationT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eDInstallLocationT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDInstallLocationT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDInstallLocationT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDInstallLocationT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDInstallLocationT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDInstallLocationT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDInstallLocationT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDInstallLocationT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDInstallLocationT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDInstallLocationT.Border.Class = "TextBoxBorder"
        Me.eDInstallLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDInstallLocationT.ButtonCustom.Visible = True
        Me.eDInstallLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDInstallLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDInstallLocationT.Location = New System.Drawing.Point(140, 10)
        Me.eDInstallLocationT.Multiline = True
        Me.eDInstallLocationT.Name = "eDInstallLocationT"
        Me.eDInstallLocationT.PreventEnterBeep = True
        Me.eDInstallLocationT.ReadOnly = True
        Me.eDInstallLocationT.Size = New System.Drawing.Size(430, 25)
        Me.eDInstallLocationT.TabIndex = 123
        '
        'eDBackUpLocationT
        '
        Me.eDBackUpLocationT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eDBackUpLocationT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDBackUpLocationT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDBackUpLocationT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDBackUpLocationT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDBackUpLocationT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDBackUpLocationT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDBackUpLocationT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDBackUpLocationT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.eDBackUpLocationT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eDBackUpLocationT.Border.Class = "TextBoxBorder"
        Me.eDBackUpLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDBackUpLocationT.ButtonCustom.Visible = True
        Me.eDBackUpLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBackUpLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDBackUpLocationT.Location = New System.Drawing.Point(140, 50)
        Me.eDBackUpLocationT.Multiline = True
        Me.eDBackUpLocationT.Name = "eDBackUpLocationT"
        Me.eDBackUpLocationT.PreventEnterBeep = True
        Me.eDBackUpLocationT.ReadOnly = True
        Me.eDBackUpLocationT.Size = New System.Drawing.Size(430, 25)
        Me.eDBackUpLocationT.TabIndex = 128
        '
        'CBStartMenuPrograms
        '
        Me.CBStartMenuPrograms.AutoSize = True
        Me.CBStartMenuPrograms.BackColor = System.Drawing.Color.Transparent
        Me.CBStartMenuPrograms.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBStartMenuPrograms.Checked = True
        Me.CBStartMenuPrograms.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBStartMenuPrograms.CheckValue = "Y"
        Me.CBStartMenuPrograms.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBStartMenuPrograms.Location = New System.Drawing.Point(10, 120)
        Me.CBStartMenuPrograms.Name = "CBStartMenuPrograms"
        Me.CBStartMenuPrograms.Size = New System.Drawing.Size(261, 19)
        Me.CBStartMenuPrograms.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CBStartMenuPrograms.TabIndex = 127
        Me.CBStartMenuPrograms.Text = "Create ShortCut In Start Menu Programs"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 17)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Installation Location:"
        '
        'CBDeskTopShortCut
        '
        Me.CBDeskTopShortCut.AutoSize = True
        Me.CBDeskTopShortCut.BackColor = System.Drawing.Color.Transparent
        Me.CBDeskTopShortCut.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CBDeskTopShortCut.Checked = True
        Me.CBDeskTopShortCut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBDeskTopShortCut.CheckValue = "Y"
        Me.CBDeskTopShortCut.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBDeskTopShortCut.Location = New System.Drawing.Point(10, 90)
        Me.CBDeskTopShortCut.Name = "CBDeskTopShortCut"
        Me.CBDeskTopShortCut.Size = New System.Drawing.Size(171, 19)
        Me.CBDeskTopShortCut.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.CBDeskTopShortCut.TabIndex = 125
        Me.CBDeskTopShortCut.Text = "Create DeskTop ShortCut"
        '
        'InstallationPT
        '
        Me.InstallationPT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InstallationPT.AutoScroll = True
        Me.InstallationPT.Controls.Add(Me.eDReInstallB)
        Me.InstallationPT.Controls.Add(Me.eDInstallProcessMsg)
        Me.InstallationPT.Controls.Add(Me.eDInstallB)
        Me.InstallationPT.Controls.Add(Me.eDInstallationPTExitB)
        Me.InstallationPT.Flags = 65534
        Me.InstallationPT.LastVisibleSet = True
        Me.InstallationPT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InstallationPT.Name = "InstallationPT"
        Me.InstallationPT.Size = New System.Drawing.Size(582, 279)
        Me.InstallationPT.Text = ""
        Me.InstallationPT.TextDescription = ""
        Me.InstallationPT.TextTitle = "Installations Progress"
        Me.InstallationPT.ToolTipTitle = "Page ToolTip"
        Me.InstallationPT.UniqueName = "C12CEF69BDB04F94658266753050521E"
        '
        'eDReInstallB
        '
        Me.eDReInstallB.Location = New System.Drawing.Point(400, 240)
        Me.eDReInstallB.Name = "eDReInstallB"
        Me.eDReInstallB.Size = New System.Drawing.Size(80, 23)
        Me.eDReInstallB.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDReInstallB.StateCommon.Border.Rounding = 0
        Me.eDReInstallB.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDReInstallB.TabIndex = 131
        Me.eDReInstallB.Values.Text = "ReInstall"
        Me.eDReInstallB.Visible = False
        '
        'eDInstallProcessMsg
        '
        Me.eDInstallProcessMsg.Dock = System.Windows.Forms.DockStyle.Top
        Me.eDInstallProcessMsg.Location = New System.Drawing.Point(0, 0)
        Me.eDInstallProcessMsg.Name = "eDInstallProcessMsg"
        Me.eDInstallProcessMsg.Size = New System.Drawing.Size(582, 230)
        Me.eDInstallProcessMsg.TabIndex = 130
        Me.eDInstallProcessMsg.Text = ""
        '
        'eDInstallB
        '
        Me.eDInstallB.Location = New System.Drawing.Point(400, 240)
        Me.eDInstallB.Name = "eDInstallB"
        Me.eDInstallB.Size = New System.Drawing.Size(80, 23)
        Me.eDInstallB.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDInstallB.StateCommon.Border.Rounding = 0
        Me.eDInstallB.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDInstallB.TabIndex = 119
        Me.eDInstallB.Values.Text = "Install"
        '
        'eDInstallationPTExitB
        '
        Me.eDInstallationPTExitB.Enabled = False
        Me.eDInstallationPTExitB.Location = New System.Drawing.Point(490, 240)
        Me.eDInstallationPTExitB.Name = "eDInstallationPTExitB"
        Me.eDInstallationPTExitB.Size = New System.Drawing.Size(80, 23)
        Me.eDInstallationPTExitB.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDInstallationPTExitB.StateCommon.Border.Rounding = 0
        Me.eDInstallationPTExitB.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDInstallationPTExitB.TabIndex = 3
        Me.eDInstallationPTExitB.Values.Text = "Exit"
        '
        'eDProgressTimer
        '
        Me.eDProgressTimer.Interval = 10
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 311)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(584, 50)
        Me.KryptonPanel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(534, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(335, 30)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(205, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 18
        Me.KryptonLabel4.Values.Text = "Developed By: VELMENIA"
        '
        'eDMsgBoxIcon
        '
        Me.eDMsgBoxIcon.ImageStream = CType(resources.GetObject("eDMsgBoxIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDMsgBoxIcon.TransparentColor = System.Drawing.Color.Transparent
        Me.eDMsgBoxIcon.Images.SetKeyName(0, "dradaRio16")
        Me.eDMsgBoxIcon.Images.SetKeyName(1, "Asterisk.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(2, "Error.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(3, "Exclamation.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(4, "Hand.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(5, "Information.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(6, "Question.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(7, "Stop.ico")
        Me.eDMsgBoxIcon.Images.SetKeyName(8, "Warning.ico")
        '
        'eDKManager
        '
        Me.eDKManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        '
        'eDEventLog
        '
        Me.eDEventLog.Log = "Application"
        Me.eDEventLog.SynchronizingObject = Me
        '
        'dradaRioMainSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.eDPages)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "dradaRioMainSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateCommon.Border.DrawBorders = CType(CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.Tag = ""
        Me.Text = "dradaRio - Setup"
        CType(Me.eDPages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPages.ResumeLayout(False)
        CType(Me.LoginPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPT.ResumeLayout(False)
        Me.LoginPT.PerformLayout()
        CType(Me.LicenseeDetailsPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LicenseeDetailsPT.ResumeLayout(False)
        Me.LicenseeDetailsPT.PerformLayout()
        CType(Me.ModuleSelectPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModuleSelectPT.ResumeLayout(False)
        Me.ModuleSelectPT.PerformLayout()
        CType(Me.SelectInstallDirPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectInstallDirPT.ResumeLayout(False)
        Me.SelectInstallDirPT.PerformLayout()
        CType(Me.InstallationPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InstallationPT.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDEventLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
