Partial Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the remaining stored-calculation button, form settings and
    'the end of the initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionISF))
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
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
        'eDLightningProtectionISF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(843, 662)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDLightningProtectionISF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Lightning Protection IS"
        CType(Me.BuildingRoofExpP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingRoofExpP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BuildingRoofExpP.Panel.ResumeLayout(False)
        Me.BuildingRoofExpP.ResumeLayout(False)
        CType(Me.MountingHeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingHeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingWidthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThunderStormDaysperAnnumT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightningFlashesT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcceptableRiskT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoofTestLinksTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoofDownConductorsTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalRoofAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProbabilityofLightningStruckTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtectedZoneTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoofEarthPitsTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollectionAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpacingBtwConductorWidthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuggestionTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthofPerimeterconductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightingFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthWiseConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThunderStormDaysperAnnumTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpacingBtwConductorLengthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalConductorOnRoofTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidthWiseConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightningFlashesTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthofDownConductorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallRiskFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthofConductorLengthWiseTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthofConductorWidthWiseTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingGeometryPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingGeometryExpP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingGeometryExpP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BuildingGeometryExpP.Panel.ResumeLayout(False)
        Me.BuildingGeometryExpP.ResumeLayout(False)
        CType(Me.DegreeofIsolationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DegreeofIsolationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DegreeofIsolationG.Panel.ResumeLayout(False)
        Me.DegreeofIsolationG.ResumeLayout(False)
        CType(Me.HazardousTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HazardousTabControl.ResumeLayout(False)
        CType(Me.FactorAP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorAP.ResumeLayout(False)
        CType(Me.FactorBP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorBP.ResumeLayout(False)
        CType(Me.FactorCP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorCP.ResumeLayout(False)
        CType(Me.FactorDP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorDP.ResumeLayout(False)
        CType(Me.FactorEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FactorEP.ResumeLayout(False)
        CType(Me.GP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GP1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GP1.Panel.ResumeLayout(False)
        Me.GP1.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.Panel.ResumeLayout(False)
        Me.OutputG.ResumeLayout(False)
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
        Me.ResumeLayout(False)
    End Sub

End Class
