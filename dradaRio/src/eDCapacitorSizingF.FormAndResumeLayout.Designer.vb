Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the bank-stage labels, the two fly-outs, form settings and
    'the end of the initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCapacitorSizingF))
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(208, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 901
        Me.KryptonLabel3.Values.Text = "Capacitor Bank Rated Voltage (V)"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(208, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 902
        Me.KryptonLabel4.Values.Text = "Capacitor Bank Quantity"
        '
        'eDHarmonicsFlyOut
        '
        Me.eDHarmonicsFlyOut.Content = Me.eDHarmonicsFlyPanel
        Me.eDHarmonicsFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDHarmonicsFlyOut.DropShadow = False
        Me.eDHarmonicsFlyOut.TargetControl = Me.eDHarmonicsLoadDetailsHG
        '
        'eDBankStageFlyout
        '
        Me.eDBankStageFlyout.Content = Me.eDBankStageFlyPanel
        Me.eDBankStageFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDBankStageFlyout.DropShadow = False
        Me.eDBankStageFlyout.TargetControl = Me.eDBankStageFlyoutHG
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
        'eDCapacitorSizingF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(429, 591)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDCapacitorSizingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Capacitor Sizing"
        CType(Me.eDCalculationSchemeG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCalculationSchemeG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculationSchemeG.Panel.ResumeLayout(False)
        Me.eDCalculationSchemeG.ResumeLayout(False)
        CType(Me.AvgDemandForMetringT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadingInkWhT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesiredPFMetringT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadingInkVARhT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRkVAForTransformerT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerImpForTransformerT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesiredPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvgDemandForLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadOperatingPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeTunedG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeTunedG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeTunedG.Panel.ResumeLayout(False)
        Me.DeTunedG.ResumeLayout(False)
        CType(Me.DetuningFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitorVoltageRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingVoltageToleranceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyatemParametersG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyatemParametersG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SyatemParametersG.Panel.ResumeLayout(False)
        Me.SyatemParametersG.ResumeLayout(False)
        CType(Me.RoundedToT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingFrequencyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitorInputChargingCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FinalSelectionG.Panel.ResumeLayout(False)
        Me.FinalSelectionG.ResumeLayout(False)
        CType(Me.CapacitorBankRatingFinalTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InrushCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitorBankInputCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchgearRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionOnDeTunedFilterG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionOnDeTunedFilterG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectionOnDeTunedFilterG.Panel.ResumeLayout(False)
        Me.SelectionOnDeTunedFilterG.ResumeLayout(False)
        CType(Me.CapacitorVoltageRatingRequiredTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxOperatingVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HarmonicsOrderTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapaRatingAtRatedVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitorBankRatingDeTunedTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResonanceFrequencyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDOutputG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDOutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDOutputG.Panel.ResumeLayout(False)
        Me.eDOutputG.ResumeLayout(False)
        CType(Me.LoadOperatingPFTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TanPhi2TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitorBankRatingBankTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TanPhi1TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankRatingRVTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankQuantityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankRatedVTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.THDCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDHarmonicsFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDHarmonicsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDHarmonicsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsFlyPanel.Panel2.ResumeLayout(False)
        Me.eDHarmonicsFlyPanel.ResumeLayout(False)
        CType(Me.eDHarmonicsLoadDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDHarmonicsLoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsLoadDetailsG.Panel.ResumeLayout(False)
        Me.eDHarmonicsLoadDetailsG.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDHarmonicsLoadDetailsHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDHarmonicsLoadDetailsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsLoadDetailsHG.ResumeLayout(False)
        CType(Me.DemandLoadP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemandLoadP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DemandLoadP.Panel.ResumeLayout(False)
        Me.DemandLoadP.ResumeLayout(False)
        CType(Me.TrCompensationP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrCompensationP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrCompensationP.Panel.ResumeLayout(False)
        Me.TrCompensationP.ResumeLayout(False)
        CType(Me.TariffMeterP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffMeterP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TariffMeterP.Panel.ResumeLayout(False)
        Me.TariffMeterP.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.eDBankStageFlyoutHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBankStageFlyoutHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBankStageFlyoutHG.ResumeLayout(False)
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
        CType(Me.eDKP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKP1.ResumeLayout(False)
        CType(Me.eDBankStageFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDBankStageFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBankStageFlyPanel.Panel1.ResumeLayout(False)
        CType(Me.eDBankStageFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDBankStageFlyPanel.Panel2.ResumeLayout(False)
        Me.eDBankStageFlyPanel.ResumeLayout(False)
        CType(Me.StageDetailsHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StageDetailsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StageDetailsHG.Panel.ResumeLayout(False)
        Me.StageDetailsHG.ResumeLayout(False)
        CType(Me.TotalBankStagesTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallBankPReducedTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBankRatingOVTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankkVARGTTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBankRatingRVTT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
