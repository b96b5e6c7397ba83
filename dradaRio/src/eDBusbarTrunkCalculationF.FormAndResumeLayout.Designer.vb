Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the busbar-parameters fly-out, the scratch-work buttons, form
    'settings and the end of the initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarTrunkCalculationF))
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "50E06CE6B85A7BA5D555A48BFD264AA4"
        '
        'eDBusbarParametersFlyout
        '
        Me.eDBusbarParametersFlyout.Content = Me.eDSelectedBusbarPFlyPanel
        Me.eDBusbarParametersFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDBusbarParametersFlyout.DropShadow = False
        Me.eDBusbarParametersFlyout.TargetControl = Me.BusbarSelectionG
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
        'eDBusbarTrunkCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(729, 541)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDBusbarTrunkCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Busbar Trunking Calculation"
        CType(Me.LoadDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadAddDeleteCM.ResumeLayout(False)
        CType(Me.VoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarImpedanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarReactanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalLoadTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAmpTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDResultingParametersHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDResultingParametersHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDResultingParametersHG.ResumeLayout(False)
        CType(Me.ResultG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultG.Panel.ResumeLayout(False)
        Me.ResultG.ResumeLayout(False)
        CType(Me.LocalDataHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalDataHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocalDataHG.Panel.ResumeLayout(False)
        Me.LocalDataHG.ResumeLayout(False)
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.BusbarSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarSelectionG.Panel.ResumeLayout(False)
        Me.BusbarSelectionG.ResumeLayout(False)
        CType(Me.eDBusbarPoleConfigurationHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBusbarPoleConfigurationHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBusbarPoleConfigurationHG.ResumeLayout(False)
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
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.eDSelectedBusbarPFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDSelectedBusbarPFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDSelectedBusbarPFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDSelectedBusbarPFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDSelectedBusbarPFlyPanel.Panel2.ResumeLayout(False)
        Me.eDSelectedBusbarPFlyPanel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.VoltageRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCktWCTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsulationTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoleConfigurationTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorMaterialTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEarthConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IEarthConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IPRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEartCondQuaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallWidthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralCrossSecAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorCossAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEartCondDimTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallHeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBusbarPoleConfigurationPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBusbarPoleConfigurationPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBusbarPoleConfigurationPanel.Panel1.ResumeLayout(False)
        CType(Me.eDBusbarPoleConfigurationPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBusbarPoleConfigurationPanel.Panel2.ResumeLayout(False)
        Me.eDBusbarPoleConfigurationPanel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        Me.eDPolePanel.ResumeLayout(False)
        Me.PolePanelDisplay.ResumeLayout(False)
        CType(Me.eDTapOffLoadFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTapOffLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTapOffLoadFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDTapOffLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTapOffLoadFlyPanel.Panel2.ResumeLayout(False)
        Me.eDTapOffLoadFlyPanel.ResumeLayout(False)
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PECNGroungG.Panel.ResumeLayout(False)
        Me.PECNGroungG.ResumeLayout(False)
        CType(Me.eDSelectBusbarDGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCM.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
