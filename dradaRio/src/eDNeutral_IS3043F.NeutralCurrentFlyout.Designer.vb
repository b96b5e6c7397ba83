Partial Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the stored-calculation buttons, the neutral-current group
    'that the form moves into its pop-up, form settings and the end of the initialisation.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDNeutral_IS3043F))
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
        'eD1
        '
        Me.eD1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eD1.Controls.Add(Me.SCCurrentHG)
        Me.eD1.Flags = 65534
        Me.eD1.LastVisibleSet = True
        Me.eD1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eD1.Name = "eD1"
        Me.eD1.Size = New System.Drawing.Size(549, 510)
        Me.eD1.Text = ""
        Me.eD1.TextTitle = ""
        Me.eD1.ToolTipBody = "Transformer Neutral Current"
        Me.eD1.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eD1.ToolTipTitle = "dradaRio"
        Me.eD1.UniqueName = "CA8773A95F3FC2939F72CC866B5E3472"
        Me.eD1.Visible = False
        '
        'SCCurrentHG
        '
        Me.SCCurrentHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.CalculateBS, Me.SelectBS})
        Me.SCCurrentHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupPanelAlternate
        Me.SCCurrentHG.HeaderVisibleSecondary = False
        Me.SCCurrentHG.Location = New System.Drawing.Point(0, 0)
        Me.SCCurrentHG.Name = "SCCurrentHG"
        '
        'SCCurrentHG.Panel
        '
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.SCCurrentHG.Panel.Controls.Add(Me.TrkVARatingT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.SCCurrentHG.Panel.Controls.Add(Me.PercentageimpedanceT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.SCCurrentHG.Panel.Controls.Add(Me.PrimaryvoltageT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.SCCurrentHG.Panel.Controls.Add(Me.SCCurrentT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel22)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.SCCurrentHG.Panel.Controls.Add(Me.NeutralLoadOnT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.SCCurrentHG.Panel.Controls.Add(Me.UnbalancedAllowedT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel23)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.SCCurrentHG.Panel.Controls.Add(Me.SecondaryvoltageT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.eDKL11)
        Me.SCCurrentHG.Panel.Controls.Add(Me.KryptonLabel18)
        Me.SCCurrentHG.Panel.Controls.Add(Me.NeutralCurrentT)
        Me.SCCurrentHG.Panel.Controls.Add(Me.eDKL12)
        Me.SCCurrentHG.Size = New System.Drawing.Size(534, 165)
        Me.SCCurrentHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SCCurrentHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentHG.TabIndex = 701
        Me.SCCurrentHG.ValuesPrimary.Heading = "Transformer Neutral Current"
        Me.SCCurrentHG.ValuesPrimary.Image = Nothing
        '
        'CalculateBS
        '
        Me.CalculateBS.ToolTipBody = "Calculate Currents"
        Me.CalculateBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CalculateBS.ToolTipTitle = "dradaRio"
        Me.CalculateBS.UniqueName = "93D354D56EECC113590B7EEED574726F"
        Me.CalculateBS.Text = "Calculate"
        '
        'SelectBS
        '
        Me.SelectBS.ToolTipBody = "Select Current"
        Me.SelectBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SelectBS.ToolTipTitle = "dradaRio"
        Me.SelectBS.UniqueName = "29962543BBC8B499EE47B7E43A421B6B"
        Me.SelectBS.ContextMenuStrip = Me.SelectContextMenu
        Me.SelectBS.Text = "Select"
        '
        'SelectContextMenu
        '
        Me.SelectContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SelectContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SCCurentTM, Me.NeutralCurrentTM})
        Me.SelectContextMenu.Name = "SelectContextMenu"
        Me.SelectContextMenu.Size = New System.Drawing.Size(181, 48)
        '
        'SCCurentTM
        '
        Me.SCCurentTM.Name = "SCCurentTM"
        Me.SCCurentTM.Size = New System.Drawing.Size(180, 22)
        Me.SCCurentTM.Text = "Short Circuit Current"
        '
        'NeutralCurrentTM
        '
        Me.NeutralCurrentTM.Name = "NeutralCurrentTM"
        Me.NeutralCurrentTM.Size = New System.Drawing.Size(180, 22)
        Me.NeutralCurrentTM.Text = "Neutral Current"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 702
        Me.KryptonLabel11.Values.Text = "Transformer Rating"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel19.Location = New System.Drawing.Point(235, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 703
        Me.KryptonLabel19.Values.Text = "kVA"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 704
        Me.KryptonLabel12.Values.Text = "Percentage Impedance"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel20.Location = New System.Drawing.Point(235, 40)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 705
        Me.KryptonLabel20.Values.Text = "%"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 706
        Me.KryptonLabel13.Values.Text = "Primary Voltage"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(235, 70)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 707
        Me.KryptonLabel21.Values.Text = "kV"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 708
        Me.KryptonLabel14.Values.Text = "Short Circuit Current"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel22.Location = New System.Drawing.Point(235, 100)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 709
        Me.KryptonLabel22.Values.Text = "kA"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(270, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 710
        Me.KryptonLabel15.Values.Text = "Neutral Load On"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(270, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 711
        Me.KryptonLabel16.Values.Text = "Unbalance Allowed"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel23.Location = New System.Drawing.Point(495, 40)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 712
        Me.KryptonLabel23.Values.Text = "%"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(270, 70)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 713
        Me.KryptonLabel17.Values.Text = "Secondary Voltage"
        '
        'eDKL11
        '
        Me.eDKL11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL11.ForeColor = System.Drawing.Color.Black
        Me.eDKL11.Location = New System.Drawing.Point(495, 70)
        Me.eDKL11.Name = "eDKL11"
        Me.eDKL11.Size = New System.Drawing.Size(35, 20)
        Me.eDKL11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKL11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL11.TabIndex = 714
        Me.eDKL11.Values.Text = "kV"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(270, 100)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(138, 20)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 715
        Me.KryptonLabel18.Values.Text = "Neutral Current"
        '
        'eDKL12
        '
        Me.eDKL12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL12.ForeColor = System.Drawing.Color.Black
        Me.eDKL12.Location = New System.Drawing.Point(495, 100)
        Me.eDKL12.Name = "eDKL12"
        Me.eDKL12.Size = New System.Drawing.Size(35, 20)
        Me.eDKL12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.eDKL12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL12.TabIndex = 716
        Me.eDKL12.Values.Text = "kA"
        '
        'eDISFlyout
        '
        Me.eDISFlyout.DropShadow = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Project Name"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Design ID"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Revision No"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Revision Date"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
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
        'eDNeutral_IS3043F
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(699, 432)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDNeutral_IS3043F"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Neutral Earthing Conductor Sizing IS:3043"
        CType(Me.InitialTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorCossSectionT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitClearingTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnbalancedAllowedT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaryvoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondaryvoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrkVARatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercentageimpedanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.CorrosionConditionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionConditionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CorrosionConditionG.Panel.ResumeLayout(False)
        Me.CorrosionConditionG.ResumeLayout(False)
        CType(Me.PhaseConductorConditionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorConditionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PhaseConductorConditionG.Panel.ResumeLayout(False)
        Me.PhaseConductorConditionG.ResumeLayout(False)
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.ResumeLayout(False)
        Me.ProtectiveEarthingConductorSelectionG.ResumeLayout(False)
        CType(Me.PECMinimumAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.Panel.ResumeLayout(False)
        Me.CalculatedParameterG.ResumeLayout(False)
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.eD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eD1.ResumeLayout(False)
        CType(Me.SCCurrentHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCCurrentHG.Panel.ResumeLayout(False)
        Me.SCCurrentHG.ResumeLayout(False)
        Me.SelectContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
