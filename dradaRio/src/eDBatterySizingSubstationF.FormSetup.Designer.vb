Partial Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the scratch-work buttons, form settings and the end of the
    'initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingSubstationF))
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
        Me.eDSaveProject.Visible = False
        '
        'eDBatterySizingSubstationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(662, 481)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDBatterySizingSubstationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Battery Sizing-Substation"
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgingFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomTempT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NLFromT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NLToT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NLCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDContextMenu.ResumeLayout(False)
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLToT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLFromT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLCapacityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomCapacityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomDurationT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DutyDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XMaxScaleT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XMinScaleT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YMaxScaleT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YMinScaleT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatterySizeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDFactorsHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDFactorsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFactorsHG.ResumeLayout(False)
        CType(Me.eDFactorsFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDFactorsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFactorsFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDFactorsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFactorsFlyPanel.Panel2.ResumeLayout(False)
        Me.eDFactorsFlyPanel.ResumeLayout(False)
        CType(Me.FactorG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactorG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorG.Panel.ResumeLayout(False)
        Me.FactorG.ResumeLayout(False)
        CType(Me.eDRandomLoadFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDRandomLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRandomLoadFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDRandomLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRandomLoadFlyPanel.Panel2.ResumeLayout(False)
        Me.eDRandomLoadFlyPanel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        CType(Me.eDRandomLoadHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDRandomLoadHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDRandomLoadHG.ResumeLayout(False)
        CType(Me.eDNewLoadHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDNewLoadHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDNewLoadHG.ResumeLayout(False)
        CType(Me.eDBaseLoadFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBaseLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBaseLoadFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDBaseLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBaseLoadFlyPanel.Panel2.ResumeLayout(False)
        Me.eDBaseLoadFlyPanel.ResumeLayout(False)
        CType(Me.eDDutyCapacityG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDDutyCapacityG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDutyCapacityG.Panel.ResumeLayout(False)
        Me.eDDutyCapacityG.ResumeLayout(False)
        CType(Me.eDBaseLoadHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBaseLoadHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBaseLoadHG.ResumeLayout(False)
        CType(Me.eDNewLoadFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDNewLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDNewLoadFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDNewLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDNewLoadFlyPanel.Panel2.ResumeLayout(False)
        Me.eDNewLoadFlyPanel.ResumeLayout(False)
        CType(Me.NewLoadG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewLoadG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewLoadG.Panel.ResumeLayout(False)
        Me.NewLoadG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.DutyG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DutyG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DutyG.Panel.ResumeLayout(False)
        Me.DutyG.ResumeLayout(False)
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
        CType(Me.GraphTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GraphTabT.ResumeLayout(False)
        CType(Me.eDGraphFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDGraphFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDGraphFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDGraphFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDGraphFlyPanel.Panel2.ResumeLayout(False)
        Me.eDGraphFlyPanel.ResumeLayout(False)
        CType(Me.GraphHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GraphHG.Panel.ResumeLayout(False)
        Me.GraphHG.ResumeLayout(False)
        CType(Me.eDGraphHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDGraphHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDGraphHG.ResumeLayout(False)
        CType(Me.GraphG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GraphG.Panel.ResumeLayout(False)
        Me.GraphG.ResumeLayout(False)
        CType(Me.eDPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
