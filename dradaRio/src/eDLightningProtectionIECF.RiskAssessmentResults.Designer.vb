Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionIECF))
        CType(Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup12.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup12.TabIndex = 651
        Me.KryptonHeaderGroup12.Tag = ""
        Me.KryptonHeaderGroup12.ValuesPrimary.Heading = "RISK OF LOSS TO PUBLIC SERVICES-L2"
        Me.KryptonHeaderGroup12.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup12.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.LabelX79.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX79.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX79.Location = New System.Drawing.Point(10, 10)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(368, 18)
        Me.LabelX79.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX79.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX79.TabIndex = 403
        Me.LabelX79.Values.Text = "Loss of Physical Demage to the structure - Type of structure (D2)"
        Me.LabelX78.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX78.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX78.Location = New System.Drawing.Point(10, 40)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(342, 18)
        Me.LabelX78.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX78.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX78.TabIndex = 404
        Me.LabelX78.Values.Text = "Loss of Internal System of structure - Type of Structure (D3)"
        Me.KryptonHeaderGroup13.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup13.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup13.Location = New System.Drawing.Point(9, 340)
        Me.KryptonHeaderGroup13.Name = "KryptonHeaderGroup13"
        Me.KryptonHeaderGroup13.Panel.Controls.Add(Me.LabelX81)
        Me.KryptonHeaderGroup13.Size = New System.Drawing.Size(401, 60)
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup13.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup13.TabIndex = 652
        Me.KryptonHeaderGroup13.Tag = ""
        Me.KryptonHeaderGroup13.ValuesPrimary.Heading = "RISK OF LOSS TO CULTURAL HERITAGE-L3"
        Me.KryptonHeaderGroup13.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup13.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.LabelX81.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX81.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX81.Location = New System.Drawing.Point(10, 10)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(369, 18)
        Me.LabelX81.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX81.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX81.TabIndex = 407
        Me.LabelX81.Values.Text = "Loss of Physical Demage to the structure - Type of Structure (D2)"
        Me.KryptonHeaderGroup14.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup14.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup14.Location = New System.Drawing.Point(10, 400)
        Me.KryptonHeaderGroup14.Name = "KryptonHeaderGroup14"
        Me.KryptonHeaderGroup14.Panel.Controls.Add(Me.LabelX82)
        Me.KryptonHeaderGroup14.Panel.Controls.Add(Me.LabelX84)
        Me.KryptonHeaderGroup14.Panel.Controls.Add(Me.LabelX85)
        Me.KryptonHeaderGroup14.Size = New System.Drawing.Size(400, 120)
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup14.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup14.TabIndex = 653
        Me.KryptonHeaderGroup14.Tag = ""
        Me.KryptonHeaderGroup14.ValuesPrimary.Heading = "RISK OF LOSS TO ECONOMY-L4"
        Me.KryptonHeaderGroup14.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup14.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.LabelX82.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX82.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX82.Location = New System.Drawing.Point(10, 10)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(251, 18)
        Me.LabelX82.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX82.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX82.TabIndex = 410
        Me.LabelX82.Values.Text = "Loss of Human Life - Type of Structure (D1)"
        Me.LabelX84.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX84.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX84.Location = New System.Drawing.Point(10, 40)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(369, 18)
        Me.LabelX84.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX84.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX84.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX84.TabIndex = 411
        Me.LabelX84.Values.Text = "Loss of Physical Demage to the structure - Type of Structure (D2)"
        Me.LabelX85.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX85.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX85.Location = New System.Drawing.Point(10, 70)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(342, 18)
        Me.LabelX85.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX85.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX85.TabIndex = 412
        Me.LabelX85.Values.Text = "Loss of Internal System of structure - Type of Structure (D3)"
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.eDKOutputTabs)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"),System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(879, 559)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"),System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        Me.eDKOutputTabs.AllowPageReorder = False
        Me.eDKOutputTabs.Bar.BarMapText = ComponentFactory.Krypton.Navigator.MapKryptonPageText.Text
        Me.eDKOutputTabs.Bar.BarMultiline = CType(4, ComponentFactory.Krypton.Navigator.BarMultiline)
        Me.eDKOutputTabs.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKOutputTabs.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDKOutputTabs.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKOutputTabs.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKOutputTabs.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKOutputTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKOutputTabs.Location = New System.Drawing.Point(0, 0)
        Me.eDKOutputTabs.Name = "eDKOutputTabs"
        Me.eDKOutputTabs.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDKOutputTabs.PageBackStyle = CType(40, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDKOutputTabs.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.RiskAssessmentTabTT, Me.ProbabilityAssessmentTabTT, Me.LosAssessmentLifeTabTT, Me.LosAssessmentServiceTabTT, Me.LosAssessmentHeritageTabTT})
        Me.eDKOutputTabs.SelectedIndex = 2
        Me.eDKOutputTabs.Size = New System.Drawing.Size(879, 559)
        Me.eDKOutputTabs.TabIndex = 414
        Me.eDKOutputTabs.Text = "KryptonNavigator3"
        Me.RiskAssessmentTabTT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RiskAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup77)
        Me.RiskAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup15)
        Me.RiskAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup79)
        Me.RiskAssessmentTabTT.Controls.Add(Me.KryptonHeaderGroup78)
        Me.RiskAssessmentTabTT.Flags = 65534
        Me.RiskAssessmentTabTT.LastVisibleSet = True
        Me.RiskAssessmentTabTT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RiskAssessmentTabTT.Name = "RiskAssessmentTabTT"
        Me.RiskAssessmentTabTT.Size = New System.Drawing.Size(877, 530)
        Me.RiskAssessmentTabTT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.RiskAssessmentTabTT.Text = "Risk Assessment"
        Me.RiskAssessmentTabTT.TextDescription = ""
        Me.RiskAssessmentTabTT.TextTitle = ""
        Me.RiskAssessmentTabTT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.RiskAssessmentTabTT.ToolTipTitle = "Page ToolTip"
        Me.RiskAssessmentTabTT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        Me.KryptonHeaderGroup77.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup77.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup77.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup77.Name = "KryptonHeaderGroup77"
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX185)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX187)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX188)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX189)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX190)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX191)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX53)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX192)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX193)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX194)
        Me.KryptonHeaderGroup77.Panel.Controls.Add(Me.LabelX195)
        Me.KryptonHeaderGroup77.Size = New System.Drawing.Size(90, 510)
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup77.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup77.TabIndex = 662
        Me.KryptonHeaderGroup77.Tag = ""
        Me.KryptonHeaderGroup77.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup77.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup77.ValuesSecondary.Heading = "Values"
        Me.LabelX185.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX185.ForeColor = System.Drawing.Color.Black
        Me.LabelX185.Location = New System.Drawing.Point(10, 10)
        Me.LabelX185.Name = "LabelX185"
        Me.LabelX185.Size = New System.Drawing.Size(50, 18)
        Me.LabelX185.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX185.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX185.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX185.TabIndex = 467
        Me.LabelX185.Values.Text = "Eq. A.1"
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 494
        Me.KryptonLabel10.Values.Text = "Eq. A.2"
        Me.LabelX187.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX187.ForeColor = System.Drawing.Color.Black
        Me.LabelX187.Location = New System.Drawing.Point(10, 130)
        Me.LabelX187.Name = "LabelX187"
        Me.LabelX187.Size = New System.Drawing.Size(50, 18)
        Me.LabelX187.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX187.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX187.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX187.TabIndex = 468
        Me.LabelX187.Values.Text = "Eq. A.4"
        Me.LabelX188.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX188.ForeColor = System.Drawing.Color.Black
        Me.LabelX188.Location = New System.Drawing.Point(10, 170)
        Me.LabelX188.Name = "LabelX188"
        Me.LabelX188.Size = New System.Drawing.Size(50, 18)
        Me.LabelX188.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX188.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX188.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX188.TabIndex = 469
        Me.LabelX188.Values.Text = "Eq. A.2"
        Me.LabelX189.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX189.ForeColor = System.Drawing.Color.Black
        Me.LabelX189.Location = New System.Drawing.Point(10, 210)
        Me.LabelX189.Name = "LabelX189"
        Me.LabelX189.Size = New System.Drawing.Size(50, 18)
        Me.LabelX189.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX189.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX189.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX189.TabIndex = 470
        Me.LabelX189.Values.Text = "Eq. A.5"
        Me.LabelX190.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX190.ForeColor = System.Drawing.Color.Black
        Me.LabelX190.Location = New System.Drawing.Point(10, 290)
        Me.LabelX190.Name = "LabelX190"
        Me.LabelX190.Size = New System.Drawing.Size(50, 18)
        Me.LabelX190.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX190.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX190.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX190.TabIndex = 471
        Me.LabelX190.Values.Text = "Eq. A.6"
        Me.LabelX191.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX191.ForeColor = System.Drawing.Color.Black
        Me.LabelX191.Location = New System.Drawing.Point(10, 250)
        Me.LabelX191.Name = "LabelX191"
        Me.LabelX191.Size = New System.Drawing.Size(50, 18)
        Me.LabelX191.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX191.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX191.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX191.TabIndex = 472
        Me.LabelX191.Values.Text = "Eq. A.7"
        Me.LabelX53.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX53.ForeColor = System.Drawing.Color.Black
        Me.LabelX53.Location = New System.Drawing.Point(10, 50)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(50, 18)
        Me.LabelX53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX53.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX53.TabIndex = 489
        Me.LabelX53.Values.Text = "Eq. A.2"
        Me.LabelX192.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX192.ForeColor = System.Drawing.Color.Black
        Me.LabelX192.Location = New System.Drawing.Point(10, 330)
        Me.LabelX192.Name = "LabelX192"
        Me.LabelX192.Size = New System.Drawing.Size(50, 18)
        Me.LabelX192.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX192.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX192.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX192.TabIndex = 473
        Me.LabelX192.Values.Text = "Eq. A.9"
        Me.LabelX193.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX193.ForeColor = System.Drawing.Color.Black
        Me.LabelX193.Location = New System.Drawing.Point(10, 370)
        Me.LabelX193.Name = "LabelX193"
        Me.LabelX193.Size = New System.Drawing.Size(50, 18)
        Me.LabelX193.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX193.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX193.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX193.TabIndex = 474
        Me.LabelX193.Values.Text = "Eq. A.8"
        Me.LabelX194.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX194.ForeColor = System.Drawing.Color.Black
        Me.LabelX194.Location = New System.Drawing.Point(10, 410)
        Me.LabelX194.Name = "LabelX194"
        Me.LabelX194.Size = New System.Drawing.Size(57, 18)
        Me.LabelX194.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX194.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX194.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX194.TabIndex = 475
        Me.LabelX194.Values.Text = "Eq. A.11"
        Me.LabelX195.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX195.ForeColor = System.Drawing.Color.Black
        Me.LabelX195.Location = New System.Drawing.Point(10, 450)
        Me.LabelX195.Name = "LabelX195"
        Me.LabelX195.Size = New System.Drawing.Size(57, 18)
        Me.LabelX195.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX195.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX195.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX195.TabIndex = 476
        Me.LabelX195.Values.Text = "Eq. A.10"
        Me.KryptonHeaderGroup15.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup15.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup15.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup15.Name = "KryptonHeaderGroup15"
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.Line35)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX163)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX164)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX165)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX166)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX167)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX168)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX169)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX170)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX171)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX172)
        Me.KryptonHeaderGroup15.Panel.Controls.Add(Me.LabelX173)
        Me.KryptonHeaderGroup15.Size = New System.Drawing.Size(550, 510)
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup15.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup15.TabIndex = 649
        Me.KryptonHeaderGroup15.Tag = ""
        Me.KryptonHeaderGroup15.ValuesPrimary.Heading = "RISK ASSESSMENT"
        Me.KryptonHeaderGroup15.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup15.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(289, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 491
        Me.KryptonLabel8.Values.Text = "Collection Area of Building on Roof (Complex Roof)"
        Me.Line35.BackColor = System.Drawing.Color.Transparent
        Me.Line35.Location = New System.Drawing.Point(0, 520)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(880, 1)
        Me.Line35.TabIndex = 490
        Me.Line35.Text = "Line35"
        Me.LabelX163.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX163.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX163.Location = New System.Drawing.Point(10, 10)
        Me.LabelX163.Name = "LabelX163"
        Me.LabelX163.Size = New System.Drawing.Size(259, 18)
        Me.LabelX163.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX163.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX163.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX163.TabIndex = 440
        Me.LabelX163.Values.Text = "Number of Lightning Flashes per Sq. km/Year"
        Me.LabelX164.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX164.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX164.Location = New System.Drawing.Point(10, 50)
        Me.LabelX164.Name = "LabelX164"
        Me.LabelX164.Size = New System.Drawing.Size(262, 18)
        Me.LabelX164.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX164.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX164.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX164.TabIndex = 446
        Me.LabelX164.Values.Text = "Collection Area of Building on Roof (Flat Roof)"
        Me.LabelX165.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX165.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX165.Location = New System.Drawing.Point(10, 130)
        Me.LabelX165.Name = "LabelX165"
        Me.LabelX165.Size = New System.Drawing.Size(262, 18)
        Me.LabelX165.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX165.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX165.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX165.TabIndex = 447
        Me.LabelX165.Values.Text = "Number of dangerous events for the structure"
        Me.LabelX166.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX166.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX166.Location = New System.Drawing.Point(10, 170)
        Me.LabelX166.Name = "LabelX166"
        Me.LabelX166.Size = New System.Drawing.Size(211, 18)
        Me.LabelX166.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX166.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX166.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX166.TabIndex = 448
        Me.LabelX166.Values.Text = "Collection Area of Adjacent Structure"
        Me.LabelX167.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX167.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX167.Location = New System.Drawing.Point(10, 210)
        Me.LabelX167.Name = "LabelX167"
        Me.LabelX167.Size = New System.Drawing.Size(297, 18)
        Me.LabelX167.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX167.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX167.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX167.TabIndex = 449
        Me.LabelX167.Values.Text = "Number of dangeorous events for adjacent structure"
        Me.LabelX168.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX168.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX168.Location = New System.Drawing.Point(10, 250)
        Me.LabelX168.Name = "LabelX168"
        Me.LabelX168.Size = New System.Drawing.Size(468, 18)
        Me.LabelX168.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX168.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX168.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX168.TabIndex = 450
        Me.LabelX168.Values.Text = "Collection area extends to a line at a distance of  500 m from perimeter of struc" & _
            "ture"
        Me.LabelX169.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX169.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX169.Location = New System.Drawing.Point(10, 290)
        Me.LabelX169.Name = "LabelX169"
        Me.LabelX169.Size = New System.Drawing.Size(297, 18)
        Me.LabelX169.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX169.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX169.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX169.TabIndex = 451
        Me.LabelX169.Values.Text = "Number of dangeorous events for adjacent structure"
        Me.LabelX170.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX170.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX170.Location = New System.Drawing.Point(10, 330)
        Me.LabelX170.Name = "LabelX170"
        Me.LabelX170.Size = New System.Drawing.Size(189, 18)
        Me.LabelX170.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX170.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX170.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX170.TabIndex = 452
        Me.LabelX170.Values.Text = "Collection area for flashes to line"
        Me.LabelX171.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX171.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX171.Location = New System.Drawing.Point(10, 370)
        Me.LabelX171.Name = "LabelX171"
        Me.LabelX171.Size = New System.Drawing.Size(297, 18)
        Me.LabelX171.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX171.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX171.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX171.TabIndex = 453
        Me.LabelX171.Values.Text = "Number of dangerous events due to flashes to a line"
        Me.LabelX172.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX172.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX172.Location = New System.Drawing.Point(10, 410)
        Me.LabelX172.Name = "LabelX172"
        Me.LabelX172.Size = New System.Drawing.Size(202, 18)
        Me.LabelX172.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX172.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX172.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX172.TabIndex = 454
        Me.LabelX172.Values.Text = "Collection area for flashes near line"
        Me.LabelX173.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX173.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX173.Location = New System.Drawing.Point(10, 450)
        Me.LabelX173.Name = "LabelX173"
        Me.LabelX173.Size = New System.Drawing.Size(398, 18)
        Me.LabelX173.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX173.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX173.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX173.TabIndex = 455
        Me.LabelX173.Values.Text = "Average annual number of dangerous events due to flashes near a line"
        Me.KryptonHeaderGroup79.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup79.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup79.Location = New System.Drawing.Point(560, 10)
        Me.KryptonHeaderGroup79.Name = "KryptonHeaderGroup79"
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NGTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.ADDASHTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.ADTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NITT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NDTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.AITT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.ADJTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NLTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NDJTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.ALTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.AMTT)
        Me.KryptonHeaderGroup79.Panel.Controls.Add(Me.NMTT)
        Me.KryptonHeaderGroup79.Size = New System.Drawing.Size(150, 510)
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Rounding = 0
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Border.Width = 1
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color1 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Color2 = System.Drawing.Color.Blue
        CType(Me.KryptonHeaderGroup79.StateNormal.HeaderPrimary,ComponentFactory.Krypton.Toolkit.PaletteTriple).Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup79.TabIndex = 660
        Me.KryptonHeaderGroup79.Tag = ""
        Me.KryptonHeaderGroup79.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup79.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup79.ValuesSecondary.Heading = "Values"
        Me.NGTT.BackColor = System.Drawing.Color.Transparent
        Me.NGTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NGTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NGTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NGTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.NGTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NGTT.DisplayFormat = "########0.########"
        Me.NGTT.Enabled = False
        Me.NGTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NGTT.ForeColor = System.Drawing.Color.Blue
        Me.NGTT.Increment = 1.0R
        Me.NGTT.Location = New System.Drawing.Point(10, 10)
        Me.NGTT.Name = "NGTT"
        Me.NGTT.Size = New System.Drawing.Size(130, 22)
        Me.NGTT.TabIndex = 444
        Me.NGTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.NGTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ADDASHTT.BackColor = System.Drawing.Color.Transparent
        Me.ADDASHTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ADDASHTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ADDASHTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ADDASHTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.ADDASHTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ADDASHTT.DisplayFormat = "########0.########"
        Me.ADDASHTT.Enabled = False
        Me.ADDASHTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDASHTT.ForeColor = System.Drawing.Color.Blue
        Me.ADDASHTT.Increment = 1.0R
        Me.ADDASHTT.Location = New System.Drawing.Point(10, 90)
        Me.ADDASHTT.Name = "ADDASHTT"
        Me.ADDASHTT.Size = New System.Drawing.Size(130, 22)
        Me.ADDASHTT.TabIndex = 493
        Me.ADDASHTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.ADDASHTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ADTT.BackColor = System.Drawing.Color.Transparent
        Me.ADTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ADTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ADTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ADTT.DisabledBackColor = System.Drawing.Color.Silver
    End Sub
End Class
