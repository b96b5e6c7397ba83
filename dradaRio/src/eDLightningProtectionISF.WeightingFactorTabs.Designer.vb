Partial Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionISF))
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(768, 613)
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
        Me.M3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3.ForeColor = System.Drawing.Color.Black
        Me.M3.Location = New System.Drawing.Point(260, 100)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(32, 18)
        Me.M3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.M3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.M3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3.TabIndex = 311
        Me.M3.Values.Text = "Mtr."
        Me.M3.Visible = False
        '
        'L3
        '
        Me.L3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Maroon
        Me.L3.Location = New System.Drawing.Point(10, 100)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(122, 18)
        Me.L3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.L3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.L3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.TabIndex = 309
        Me.L3.Values.Text = "Building Height (H3)"
        Me.L3.Visible = False
        '
        'M2
        '
        Me.M2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2.ForeColor = System.Drawing.Color.Black
        Me.M2.Location = New System.Drawing.Point(260, 70)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(32, 18)
        Me.M2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.M2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.M2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M2.TabIndex = 308
        Me.M2.Values.Text = "Mtr."
        Me.M2.Visible = False
        '
        'L2
        '
        Me.L2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Maroon
        Me.L2.Location = New System.Drawing.Point(10, 70)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(122, 18)
        Me.L2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.L2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.L2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.TabIndex = 306
        Me.L2.Values.Text = "Building Height (H2)"
        Me.L2.Visible = False
        '
        'M1
        '
        Me.M1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1.ForeColor = System.Drawing.Color.Black
        Me.M1.Location = New System.Drawing.Point(260, 40)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(32, 18)
        Me.M1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.M1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.M1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1.TabIndex = 305
        Me.M1.Values.Text = "Mtr."
        Me.M1.Visible = False
        '
        'L1
        '
        Me.L1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Maroon
        Me.L1.Location = New System.Drawing.Point(10, 40)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(122, 18)
        Me.L1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.L1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.L1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.TabIndex = 303
        Me.L1.Values.Text = "Building Height (H1)"
        Me.L1.Visible = False
        '
        'LabelA
        '
        Me.LabelA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.ForeColor = System.Drawing.Color.Maroon
        Me.LabelA.Location = New System.Drawing.Point(10, 130)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(244, 18)
        Me.LabelA.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelA.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelA.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.TabIndex = 295
        Me.LabelA.Values.Text = "W × L + 2(H × L) + 2(H × W) + PI * R^2"
        '
        'BuildingGeometryPB
        '
        Me.BuildingGeometryPB.BackColor = System.Drawing.Color.White
        Me.BuildingGeometryPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BuildingGeometryPB.Location = New System.Drawing.Point(350, 10)
        Me.BuildingGeometryPB.Name = "BuildingGeometryPB"
        Me.BuildingGeometryPB.Size = New System.Drawing.Size(400, 120)
        Me.BuildingGeometryPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BuildingGeometryPB.TabIndex = 294
        Me.BuildingGeometryPB.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 292
        Me.Label17.Values.Text = "General Arrangement"
        '
        'BuildingGeometryExpP
        '
        Me.BuildingGeometryExpP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.BuildingGeometryExpP.HeaderVisibleSecondary = False
        Me.BuildingGeometryExpP.Location = New System.Drawing.Point(10, 480)
        Me.BuildingGeometryExpP.Name = "BuildingGeometryExpP"
        '
        'BuildingGeometryExpP.Panel
        '
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.Label17)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.GeneralArrangementT)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.BuildingGeometryPB)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.M3)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.LabelA)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.H3T)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.L1)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.L3)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.H1T)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.M2)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.M1)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.H2T)
        Me.BuildingGeometryExpP.Panel.Controls.Add(Me.L2)
        Me.BuildingGeometryExpP.Size = New System.Drawing.Size(770, 170)
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BuildingGeometryExpP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildingGeometryExpP.TabIndex = 3
        Me.BuildingGeometryExpP.Tag = ""
        Me.BuildingGeometryExpP.ValuesPrimary.Heading = "Building Geometry"
        Me.BuildingGeometryExpP.ValuesPrimary.Image = Nothing
        Me.BuildingGeometryExpP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'DegreeofIsolationG
        '
        Me.DegreeofIsolationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.DegreeofIsolationG.HeaderVisibleSecondary = False
        Me.DegreeofIsolationG.Location = New System.Drawing.Point(350, 10)
        Me.DegreeofIsolationG.Name = "DegreeofIsolationG"
        '
        'DegreeofIsolationG.Panel
        '
        Me.DegreeofIsolationG.Panel.Controls.Add(Me.HazardousTabControl)
        Me.DegreeofIsolationG.Size = New System.Drawing.Size(429, 458)
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DegreeofIsolationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DegreeofIsolationG.TabIndex = 4
        Me.DegreeofIsolationG.Tag = ""
        Me.DegreeofIsolationG.ValuesPrimary.Heading = "Building Location Details"
        Me.DegreeofIsolationG.ValuesPrimary.Image = Nothing
        Me.DegreeofIsolationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'HazardousTabControl
        '
        Me.HazardousTabControl.AllowPageReorder = False
        Me.HazardousTabControl.Bar.BarMinimumHeight = 0
        Me.HazardousTabControl.Bar.BarMultiline = ComponentFactory.Krypton.Navigator.BarMultiline.Expandline
        Me.HazardousTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.HazardousTabControl.Bar.TabBorderStyle = ComponentFactory.Krypton.Toolkit.TabBorderStyle.SquareEqualSmall
        Me.HazardousTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.HazardousTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.HazardousTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.HazardousTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HazardousTabControl.Location = New System.Drawing.Point(0, 0)
        Me.HazardousTabControl.Name = "HazardousTabControl"
        Me.HazardousTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonCalendarDay
        Me.HazardousTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.FactorAP, Me.FactorBP, Me.FactorCP, Me.FactorDP, Me.FactorEP})
        Me.HazardousTabControl.SelectedIndex = 0
        Me.HazardousTabControl.Size = New System.Drawing.Size(427, 435)
        Me.HazardousTabControl.Stack.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.HazardousTabControl.Stack.StackAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
        Me.HazardousTabControl.TabIndex = 412
        Me.HazardousTabControl.Text = "KryptonNavigator3"
        Me.HazardousTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.HazardousTabControl.ToolTips.AllowPageToolTips = True
        '
        'FactorAP
        '
        Me.FactorAP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.FactorAP.Controls.Add(Me.Label42)
        Me.FactorAP.Controls.Add(Me.Label21)
        Me.FactorAP.Controls.Add(Me.Label18)
        Me.FactorAP.Controls.Add(Me.RadioButton5)
        Me.FactorAP.Controls.Add(Me.RadioButton1)
        Me.FactorAP.Controls.Add(Me.RadioButton2)
        Me.FactorAP.Controls.Add(Me.RadioButton4)
        Me.FactorAP.Controls.Add(Me.Label16)
        Me.FactorAP.Controls.Add(Me.RadioButton6)
        Me.FactorAP.Controls.Add(Me.Label20)
        Me.FactorAP.Controls.Add(Me.RadioButton3)
        Me.FactorAP.Controls.Add(Me.Label19)
        Me.FactorAP.Controls.Add(Me.Label15)
        Me.FactorAP.Flags = 65534
        Me.FactorAP.LastVisibleSet = True
        Me.FactorAP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.FactorAP.Name = "FactorAP"
        Me.FactorAP.Size = New System.Drawing.Size(425, 409)
        Me.FactorAP.Text = "Factor A"
        Me.FactorAP.TextDescription = ""
        Me.FactorAP.TextTitle = ""
        Me.FactorAP.ToolTipBody = "Enter Input Parameters"
        Me.FactorAP.ToolTipImage = CType(resources.GetObject("FactorAP.ToolTipImage"), System.Drawing.Image)
        Me.FactorAP.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.FactorAP.ToolTipTitle = "dradaRio"
        Me.FactorAP.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(60, 10)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(271, 20)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label42.TabIndex = 318
        Me.Label42.Values.Text = "Table 1A Weighting Factor ‘A’ (Use of Structure)"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(370, 270)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 317
        Me.Label21.Values.Text = "1.7"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(370, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 311
        Me.Label18.Values.Text = "1.0"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(10, 200)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(358, 52)
        Me.RadioButton5.TabIndex = 314
        Me.RadioButton5.Tag = "1.3"
        Me.RadioButton5.Text = "Places of assembly, for example, churches,halls, theatres," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "museums, exhibitions,departmental stores, postoffices," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stations, airports, and stadium structures"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(10, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(292, 20)
        Me.RadioButton1.TabIndex = 306
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "0.3"
        Me.RadioButton1.Text = "Houses and other buildings of comparable size"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(10, 70)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(320, 36)
        Me.RadioButton2.TabIndex = 308
        Me.RadioButton2.Tag = "0.7"
        Me.RadioButton2.Text = "Houses and other buildings of comparable size with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "outside aerial"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(10, 150)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(326, 36)
        Me.RadioButton4.TabIndex = 312
        Me.RadioButton4.Tag = "1.2"
        Me.RadioButton4.Text = "Office blocks, hotels, blocks of flats and other" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "residential buildings other than those included below"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(370, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 309
        Me.Label16.Values.Text = "0.7"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(10, 270)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(291, 20)
        Me.RadioButton6.TabIndex = 316
        Me.RadioButton6.Tag = "1.7"
        Me.RadioButton6.Text = "Schools, hospitals, children’s and other homes"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(370, 210)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 315
        Me.Label20.Values.Text = "1.3"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(10, 120)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(244, 20)
        Me.RadioButton3.TabIndex = 310
        Me.RadioButton3.Tag = "1.0"
        Me.RadioButton3.Text = "Factories, workshops and laboratories"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(370, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 313
        Me.Label19.Values.Text = "1.2"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(370, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 307
        Me.Label15.Values.Text = "0.3"
        '
        'FactorBP
        '
        Me.FactorBP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.FactorBP.Controls.Add(Me.Label43)
        Me.FactorBP.Controls.Add(Me.Label28)
        Me.FactorBP.Controls.Add(Me.RadioButton9)
        Me.FactorBP.Controls.Add(Me.Label26)
        Me.FactorBP.Controls.Add(Me.RadioButton12)
        Me.FactorBP.Controls.Add(Me.RadioButton7)
        Me.FactorBP.Controls.Add(Me.Label24)
        Me.FactorBP.Controls.Add(Me.Label23)
        Me.FactorBP.Controls.Add(Me.RadioButton13)
        Me.FactorBP.Controls.Add(Me.RadioButton11)
        Me.FactorBP.Controls.Add(Me.Label25)
        Me.FactorBP.Controls.Add(Me.RadioButton10)
        Me.FactorBP.Controls.Add(Me.Label27)
        Me.FactorBP.Controls.Add(Me.Label22)
        Me.FactorBP.Controls.Add(Me.RadioButton8)
        Me.FactorBP.Flags = 65534
        Me.FactorBP.LastVisibleSet = True
        Me.FactorBP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.FactorBP.Name = "FactorBP"
        Me.FactorBP.Size = New System.Drawing.Size(425, 409)
        Me.FactorBP.Text = "Factor B"
        Me.FactorBP.TextDescription = ""
        Me.FactorBP.TextTitle = ""
        Me.FactorBP.ToolTipBody = "View Output Parameters"
        Me.FactorBP.ToolTipImage = CType(resources.GetObject("FactorBP.ToolTipImage"), System.Drawing.Image)
        Me.FactorBP.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.FactorBP.ToolTipTitle = "dradaRio"
        Me.FactorBP.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(60, 10)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(289, 20)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.TabIndex = 332
        Me.Label43.Values.Text = "Table B Weighting Factor ‘B’ (Type of Construction)"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(370, 300)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 331
        Me.Label28.Values.Text = "2.0"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton9.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(10, 100)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(310, 36)
        Me.RadioButton9.TabIndex = 324
        Me.RadioButton9.Tag = "0.8"
        Me.RadioButton9.Text = "Steel framed encased or reinforced concrete with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "metal roof"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(370, 70)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 321
        Me.Label26.Values.Text = "0.4"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton12.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(10, 40)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(337, 20)
        Me.RadioButton12.TabIndex = 318
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Tag = "0.2"
        Me.RadioButton12.Text = "Steel framed encased with any roof other than metal*"
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton7.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(10, 200)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(333, 36)
        Me.RadioButton7.TabIndex = 328
        Me.RadioButton7.Tag = "1.4"
        Me.RadioButton7.Text = "Timber framed or clad with any roof other than metal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or thatch"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(370, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 325
        Me.Label24.Values.Text = "0.8"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(370, 150)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 327
        Me.Label23.Values.Text = "1.0"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton13.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(10, 300)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(218, 20)
        Me.RadioButton13.TabIndex = 330
        Me.RadioButton13.Tag = "2.0"
        Me.RadioButton13.Text = "Any building with a thatched roof "
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton11.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(10, 70)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(318, 20)
        Me.RadioButton11.TabIndex = 320
        Me.RadioButton11.Tag = "0.4"
        Me.RadioButton11.Text = "Reinforced concrete with any roof other than metal"
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(370, 250)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 323
        Me.Label25.Values.Text = "1.7"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton10.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(10, 250)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(338, 36)
        Me.RadioButton10.TabIndex = 322
        Me.RadioButton10.Tag = "1.7"
        Me.RadioButton10.Text = "Brick, plain concrete, masonry, timber framed but with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "metal roofing"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(370, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 319
        Me.Label27.Values.Text = "0.2"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(370, 200)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 329
        Me.Label22.Values.Text = "1.4"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton8.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(10, 150)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(323, 36)
        Me.RadioButton8.TabIndex = 326
        Me.RadioButton8.Tag = "1.0"
        Me.RadioButton8.Text = "Brick, plain concrete or masonry with any roof other" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "than metal or thatch"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'FactorCP
        '
        Me.FactorCP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.FactorCP.Controls.Add(Me.Label44)
        Me.FactorCP.Controls.Add(Me.Label30)
        Me.FactorCP.Controls.Add(Me.RadioButton17)
        Me.FactorCP.Controls.Add(Me.RadioButton19)
        Me.FactorCP.Controls.Add(Me.RadioButton20)
        Me.FactorCP.Controls.Add(Me.Label31)
        Me.FactorCP.Controls.Add(Me.Label32)
        Me.FactorCP.Controls.Add(Me.RadioButton16)
        Me.FactorCP.Controls.Add(Me.RadioButton15)
        Me.FactorCP.Controls.Add(Me.Label35)
        Me.FactorCP.Controls.Add(Me.Label34)
        Me.FactorCP.Flags = 65534
        Me.FactorCP.LastVisibleSet = True
        Me.FactorCP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.FactorCP.Name = "FactorCP"
        Me.FactorCP.Size = New System.Drawing.Size(425, 409)
        Me.FactorCP.Text = "Factor C"
        Me.FactorCP.TextDescription = ""
        Me.FactorCP.TextTitle = ""
        Me.FactorCP.ToolTipBody = "Project Data Save"
        Me.FactorCP.ToolTipImage = CType(resources.GetObject("FactorCP.ToolTipImage"), System.Drawing.Image)
        Me.FactorCP.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.FactorCP.ToolTipTitle = "dradaRio"
        Me.FactorCP.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(10, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(367, 20)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label44.TabIndex = 344
        Me.Label44.Values.Text = "Table 1C Weighting Factor ‘C’ (Contents or Consequential Effects)"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(370, 280)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 343
        Me.Label30.Values.Text = "1.7"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton17.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(10, 160)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(308, 36)
        Me.RadioButton17.TabIndex = 338
        Me.RadioButton17.Tag = "1.0"
        Me.RadioButton17.Text = "Power stations, gas works, telephone exchanges," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "radio stations"
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton19.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(10, 110)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(306, 36)
        Me.RadioButton19.TabIndex = 334
        Me.RadioButton19.Tag = "0.8"
        Me.RadioButton19.Text = "Industrial and agricultural buildings with specially" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "susceptible* contents"
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton20.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton20.Checked = True
        Me.RadioButton20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(10, 40)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(317, 52)
        Me.RadioButton20.TabIndex = 332
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Tag = "0.3"
        Me.RadioButton20.Text = "Ordinary domestic or office buildings, factories and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "workshops not containing valuable or specially" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "susceptible contents"
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(370, 210)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 341
        Me.Label31.Values.Text = "1.3"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(370, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 339
        Me.Label32.Values.Text = "1.0"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(10, 210)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(330, 52)
        Me.RadioButton16.TabIndex = 340
        Me.RadioButton16.Tag = "1.3"
        Me.RadioButton16.Text = "Industrial key plants, ancient monuments and historic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "buildings,museums,art galleries or other buildings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with" &
    " specially valuable contents" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton15.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
