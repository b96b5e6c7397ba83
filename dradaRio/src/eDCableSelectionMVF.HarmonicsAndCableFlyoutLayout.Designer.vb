Partial Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        Me.KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 459
        Me.KryptonLabel51.Values.Text = "-"
        Me.KryptonLabel49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel49.Location = New System.Drawing.Point(150, 140)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.TabIndex = 458
        Me.KryptonLabel49.Values.Text = "-"
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(150, 120)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 457
        Me.KryptonLabel48.Values.Text = "-"
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel46.Location = New System.Drawing.Point(230, 120)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(34, 18)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.TabIndex = 456
        Me.KryptonLabel46.Values.Text = "0.86"
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel47.Location = New System.Drawing.Point(230, 140)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 455
        Me.KryptonLabel47.Values.Text = "1.0"
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel44.Location = New System.Drawing.Point(140, 100)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(34, 18)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 454
        Me.KryptonLabel44.Values.Text = "0.86"
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel45.Location = New System.Drawing.Point(140, 80)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.TabIndex = 453
        Me.KryptonLabel45.Values.Text = "1.0"
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel43.Location = New System.Drawing.Point(30, 140)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel43.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.TabIndex = 452
        Me.KryptonLabel43.Values.Text = "> 45"
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel42.Location = New System.Drawing.Point(30, 120)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 451
        Me.KryptonLabel42.Values.Text = "33 - 45"
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel41.Location = New System.Drawing.Point(30, 100)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 450
        Me.KryptonLabel41.Values.Text = "15 - 33"
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel40.Location = New System.Drawing.Point(30, 80)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(43, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 449
        Me.KryptonLabel40.Values.Text = "0 - 15"
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel38.Location = New System.Drawing.Point(210, 30)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(70, 33)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 448
        Me.KryptonLabel38.Values.Text = "Cable Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Neutral"
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel37.Location = New System.Drawing.Point(130, 30)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(66, 33)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 447
        Me.KryptonLabel37.Values.Text = "Cable Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Phase"
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel36.Location = New System.Drawing.Point(150, 10)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(102, 18)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.TabIndex = 446
        Me.KryptonLabel36.Values.Text = "Reduction Factor"
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel35.Location = New System.Drawing.Point(10, 20)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(100, 33)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 445
        Me.KryptonLabel35.Values.Text = "% 3rd Harmonic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
        Me.HarmnicsLoadDetailsG.AllowButtonSpecToolTips = True
        Me.HarmnicsLoadDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HarmonicsCB})
        Me.HarmnicsLoadDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.HarmnicsLoadDetailsG.HeaderVisibleSecondary = False
        Me.HarmnicsLoadDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.HarmnicsLoadDetailsG.Name = "HarmnicsLoadDetailsG"
        '
        'HarmnicsLoadDetailsG.Panel
        '
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.ThirdHarmonicPT)
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.KryptonLabel34)
        Me.HarmnicsLoadDetailsG.Size = New System.Drawing.Size(290, 60)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.TabIndex = 535
        Me.HarmnicsLoadDetailsG.Tag = ""
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Heading = "       Harmonics Load Details"
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Image = Nothing
        Me.HarmnicsLoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.HarmonicsCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.HarmonicsCB.Image = CType(resources.GetObject("HarmonicsCB.Image"), System.Drawing.Image)
        Me.HarmonicsCB.ToolTipBody = "Select In Case Of Harmonics Load"
        Me.HarmonicsCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.HarmonicsCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.HarmonicsCB.ToolTipTitle = "dradaRio"
        Me.HarmonicsCB.UniqueName = "8EB8A7A8E385422F6E8F377BDDB11C09"
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel34.Location = New System.Drawing.Point(10, 5)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(145, 18)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 221
        Me.KryptonLabel34.Values.Text = "% 3rd Harmonic Current"
        '
        'T3TabT
        '
        Me.T3TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T3TabT.Controls.Add(Me.eDCalculatedParemetersFlyPanel)
        Me.T3TabT.Flags = 65534
        Me.T3TabT.LastVisibleSet = True
        Me.T3TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T3TabT.Name = "T3TabT"
        Me.T3TabT.Size = New System.Drawing.Size(759, 560)
        Me.T3TabT.Text = "3"
        Me.T3TabT.ToolTipTitle = "Page ToolTip"
        Me.T3TabT.UniqueName = "C2B46036CBEC41DDF0AF38C1445BD9F9"
        Me.T3TabT.Visible = False
        '
        'eDCalculatedParemetersFlyPanel
        '
        Me.eDCalculatedParemetersFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCalculatedParemetersFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCalculatedParemetersFlyPanel.IsSplitterFixed = True
        Me.eDCalculatedParemetersFlyPanel.Location = New System.Drawing.Point(9, 11)
        Me.eDCalculatedParemetersFlyPanel.Name = "eDCalculatedParemetersFlyPanel"
        Me.eDCalculatedParemetersFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCalculatedParemetersFlyPanel.Panel1
        '
        Me.eDCalculatedParemetersFlyPanel.Panel1.Controls.Add(Me.eDCalculatedParametersFlyoutCloseB)
        Me.eDCalculatedParemetersFlyPanel.Panel1.Controls.Add(Me.KryptonLabel76)
        Me.eDCalculatedParemetersFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCalculatedParemetersFlyPanel.Panel2
        '
        Me.eDCalculatedParemetersFlyPanel.Panel2.Controls.Add(Me.CalculatedHG)
        Me.eDCalculatedParemetersFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCalculatedParemetersFlyPanel.Size = New System.Drawing.Size(750, 399)
        Me.eDCalculatedParemetersFlyPanel.SplitterDistance = 25
        Me.eDCalculatedParemetersFlyPanel.SplitterWidth = 0
        Me.eDCalculatedParemetersFlyPanel.TabIndex = 652
        '
        'eDCalculatedParametersFlyoutCloseB
        '
        Me.eDCalculatedParametersFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDCalculatedParametersFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCalculatedParametersFlyoutCloseB.Location = New System.Drawing.Point(725, 0)
        Me.eDCalculatedParametersFlyoutCloseB.Name = "eDCalculatedParametersFlyoutCloseB"
        Me.eDCalculatedParametersFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCalculatedParametersFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParametersFlyoutCloseB.TabIndex = 9
        Me.eDCalculatedParametersFlyoutCloseB.Values.Image = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel76.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel76.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.TabIndex = 4
        Me.KryptonLabel76.Values.Image = CType(resources.GetObject("KryptonLabel76.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel76.Values.Text = "dradaRio"
        '
        'CalculatedHG
        '
        Me.CalculatedHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalculatedHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.CalculatedHG.HeaderVisibleSecondary = False
        Me.CalculatedHG.Location = New System.Drawing.Point(0, 0)
        Me.CalculatedHG.Name = "CalculatedHG"
        '
        'CalculatedHG.Panel
        '
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel100)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel103)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel105)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel106)
        Me.CalculatedHG.Panel.Controls.Add(Me.I2RLOSS)
        Me.CalculatedHG.Panel.Controls.Add(Me.I2RLOSSP)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel101)
        Me.CalculatedHG.Panel.Controls.Add(Me.ScreenedUnscreenedTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel77)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel78)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel79)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel80)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel81)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel82)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel88)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel89)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel90)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel91)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel92)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label97)
        Me.CalculatedHG.Panel.Controls.Add(Me.SystemTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label85)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label33)
        Me.CalculatedHG.Panel.Controls.Add(Me.NominalThicknessofOuterSheathTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX4)
        Me.CalculatedHG.Panel.Controls.Add(Me.CoresTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label96)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallWeightTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorSizeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ReactanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX29)
        Me.CalculatedHG.Panel.Controls.Add(Me.CapacitanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX27)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label95)
        Me.CalculatedHG.Panel.Controls.Add(Me.InsulationTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorMaterialTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX34)
        Me.CalculatedHG.Panel.Controls.Add(Me.ShortCircuitWithstandCapacityTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.SupplierTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX5)
        Me.CalculatedHG.Panel.Controls.Add(Me.VoltageRatingUnEarthTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label84)
        Me.CalculatedHG.Panel.Controls.Add(Me.ResistanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX8)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label89)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX19)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX17)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX23)
        Me.CalculatedHG.Panel.Controls.Add(Me.PhaseConductorDCResistancTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX35)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label88)
        Me.CalculatedHG.Panel.Controls.Add(Me.VoltageRatingEarthTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ImpedanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingDuctTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX24)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label86)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingGroundTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingAirTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label87)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallDiameterTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX30)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel93)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel94)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel95)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel96)
        Me.CalculatedHG.Size = New System.Drawing.Size(750, 374)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.TabIndex = 539
        Me.CalculatedHG.Tag = ""
        Me.CalculatedHG.ValuesPrimary.Heading = "More Parameters Of Selected Cable"
        Me.CalculatedHG.ValuesPrimary.Image = Nothing
        Me.CalculatedHG.ValuesSecondary.Heading = ""
        '
        'KryptonLabel100
        '
        Me.KryptonLabel100.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel100.Location = New System.Drawing.Point(260, 320)
        Me.KryptonLabel100.Name = "KryptonLabel100"
        Me.KryptonLabel100.Size = New System.Drawing.Size(131, 18)
        Me.KryptonLabel100.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel100.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel100.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel100.TabIndex = 631
        Me.KryptonLabel100.Values.Text = "Power Loss (I²R Loss)"
        '
        'KryptonLabel103
        '
        Me.KryptonLabel103.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel103.Location = New System.Drawing.Point(10, 320)
        Me.KryptonLabel103.Name = "KryptonLabel103"
        Me.KryptonLabel103.Size = New System.Drawing.Size(131, 18)
        Me.KryptonLabel103.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel103.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel103.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel103.TabIndex = 625
        Me.KryptonLabel103.Values.Text = "Power Loss (I²R Loss)"
        '
        'KryptonLabel105
        '
        Me.KryptonLabel105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel105.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel105.Location = New System.Drawing.Point(460, 320)
        Me.KryptonLabel105.Name = "KryptonLabel105"
        Me.KryptonLabel105.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel105.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel105.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel105.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel105.TabIndex = 629
        Me.KryptonLabel105.Values.Text = "%"
        '
        'KryptonLabel106
        '
        Me.KryptonLabel106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel106.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel106.Location = New System.Drawing.Point(210, 320)
        Me.KryptonLabel106.Name = "KryptonLabel106"
        Me.KryptonLabel106.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel106.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel106.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel106.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel106.TabIndex = 628
        Me.KryptonLabel106.Values.Text = "kW"
        '
        'I2RLOSS
        '
        Me.I2RLOSS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.I2RLOSS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.I2RLOSS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.I2RLOSS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I2RLOSS.DisabledForeColor = System.Drawing.Color.Blue
        Me.I2RLOSS.DisplayFormat = "#####0.####"
        Me.I2RLOSS.Enabled = False
        Me.I2RLOSS.Increment = 1.0R
        Me.I2RLOSS.Location = New System.Drawing.Point(140, 320)
        Me.I2RLOSS.MinValue = -1.7976R
        Me.I2RLOSS.Name = "I2RLOSS"
        Me.I2RLOSS.Size = New System.Drawing.Size(70, 22)
        Me.I2RLOSS.TabIndex = 627
        Me.I2RLOSS.WatermarkColor = System.Drawing.Color.Blue
        Me.I2RLOSS.WatermarkText = "I2R Loss"
        '
        'I2RLOSSP
        '
        Me.I2RLOSSP.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.I2RLOSSP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.I2RLOSSP.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.I2RLOSSP.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I2RLOSSP.DisabledForeColor = System.Drawing.Color.Blue
        Me.I2RLOSSP.DisplayFormat = "#0.###"
        Me.I2RLOSSP.Enabled = False
        Me.I2RLOSSP.Increment = 1.0R
        Me.I2RLOSSP.Location = New System.Drawing.Point(390, 320)
        Me.I2RLOSSP.MinValue = -1.7976R
        Me.I2RLOSSP.Name = "I2RLOSSP"
        Me.I2RLOSSP.Size = New System.Drawing.Size(70, 22)
        Me.I2RLOSSP.TabIndex = 626
        Me.I2RLOSSP.WatermarkColor = System.Drawing.Color.Blue
        Me.I2RLOSSP.WatermarkText = "I2R Loss"
        '
        'KryptonLabel101
        '
        Me.KryptonLabel101.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel101.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel101.Name = "KryptonLabel101"
        Me.KryptonLabel101.Size = New System.Drawing.Size(129, 18)
        Me.KryptonLabel101.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel101.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel101.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel101.TabIndex = 623
        Me.KryptonLabel101.Values.Text = "Screened/Unscreened"
        '
        'ScreenedUnscreenedTT
        '
        Me.ScreenedUnscreenedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ScreenedUnscreenedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ScreenedUnscreenedTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ScreenedUnscreenedTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ScreenedUnscreenedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ScreenedUnscreenedTT.DisplayFormat = "#######0.##"
        Me.ScreenedUnscreenedTT.Enabled = False
        Me.ScreenedUnscreenedTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenedUnscreenedTT.Increment = 1.0R
        Me.ScreenedUnscreenedTT.Location = New System.Drawing.Point(140, 130)
        Me.ScreenedUnscreenedTT.MinValue = -1.7976R
        Me.ScreenedUnscreenedTT.Name = "ScreenedUnscreenedTT"
        Me.ScreenedUnscreenedTT.Size = New System.Drawing.Size(70, 22)
        Me.ScreenedUnscreenedTT.TabIndex = 624
        Me.ScreenedUnscreenedTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ScreenedUnscreenedTT.WatermarkText = "Screened/Unscreened"
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel77.Location = New System.Drawing.Point(700, 250)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel77.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel77.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.TabIndex = 622
        Me.KryptonLabel77.Values.Text = "mm"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel78.Location = New System.Drawing.Point(210, 210)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(52, 33)
        Me.KryptonLabel78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.TabIndex = 621
        Me.KryptonLabel78.Values.Text = "Ω/Mtr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at 20°C"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel79.Location = New System.Drawing.Point(700, 210)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel79.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel79.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.TabIndex = 619
        Me.KryptonLabel79.Values.Text = "Ω/km"
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel80.Location = New System.Drawing.Point(210, 250)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(29, 33)
        Me.KryptonLabel80.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.TabIndex = 618
        Me.KryptonLabel80.Values.Text = "µF/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Km"
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel81.Location = New System.Drawing.Point(700, 170)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel81.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.TabIndex = 616
        Me.KryptonLabel81.Values.Text = "kG/kM"
        '
        'KryptonLabel82
        '
        Me.KryptonLabel82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel82.Location = New System.Drawing.Point(460, 170)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel82.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.TabIndex = 615
        Me.KryptonLabel82.Values.Text = "mm"
        '
        'KryptonLabel88
        '
        Me.KryptonLabel88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel88.Location = New System.Drawing.Point(460, 90)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel88.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel88.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel88.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.TabIndex = 613
        Me.KryptonLabel88.Values.Text = "Amp"
        '
        'KryptonLabel89
        '
        Me.KryptonLabel89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel89.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel89.Location = New System.Drawing.Point(210, 90)
        Me.KryptonLabel89.Name = "KryptonLabel89"
        Me.KryptonLabel89.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel89.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel89.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel89.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel89.TabIndex = 612
        Me.KryptonLabel89.Values.Text = "Amp"
        '
        'KryptonLabel90
        '
        Me.KryptonLabel90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel90.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel90.Location = New System.Drawing.Point(460, 50)
        Me.KryptonLabel90.Name = "KryptonLabel90"
        Me.KryptonLabel90.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel90.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel90.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel90.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel90.TabIndex = 610
        Me.KryptonLabel90.Values.Text = "kV"
        '
        'KryptonLabel91
        '
        Me.KryptonLabel91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel91.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel91.Location = New System.Drawing.Point(210, 50)
        Me.KryptonLabel91.Name = "KryptonLabel91"
        Me.KryptonLabel91.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel91.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel91.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel91.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel91.TabIndex = 609
        Me.KryptonLabel91.Values.Text = "kV"
        '
        'KryptonLabel92
        '
        Me.KryptonLabel92.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel92.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel92.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel92.Name = "KryptonLabel92"
        Me.KryptonLabel92.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel92.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel92.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel92.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel92.TabIndex = 608
        Me.KryptonLabel92.Values.Text = "mm²"
        '
        'Label97
        '
        Me.Label97.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
