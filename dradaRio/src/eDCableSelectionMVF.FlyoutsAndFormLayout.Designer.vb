Partial Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        Me.KryptonLabel94.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel94.TabIndex = 617
        Me.KryptonLabel94.Values.Text = "Ω/km"
        '
        'KryptonLabel95
        '
        Me.KryptonLabel95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel95.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel95.Location = New System.Drawing.Point(210, 170)
        Me.KryptonLabel95.Name = "KryptonLabel95"
        Me.KryptonLabel95.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel95.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel95.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel95.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel95.TabIndex = 614
        Me.KryptonLabel95.Values.Text = "kA"
        '
        'KryptonLabel96
        '
        Me.KryptonLabel96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel96.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel96.Location = New System.Drawing.Point(700, 50)
        Me.KryptonLabel96.Name = "KryptonLabel96"
        Me.KryptonLabel96.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel96.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel96.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel96.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel96.TabIndex = 611
        Me.KryptonLabel96.Values.Text = "Amp"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDProtectionDeviceFlyOut
        '
        Me.eDProtectionDeviceFlyOut.Content = Me.eDProtectedDeviceFlyPanel
        Me.eDProtectionDeviceFlyOut.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDProtectionDeviceFlyOut.DropShadow = False
        Me.eDProtectionDeviceFlyOut.Parent = Me
        Me.eDProtectionDeviceFlyOut.TargetControl = Me.eDPDConfigurastonHG
        '
        'eDHarmonicFlyout
        '
        Me.eDHarmonicFlyout.Content = Me.eDHarmonicFlyPanel
        Me.eDHarmonicFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDHarmonicFlyout.DropShadow = False
        Me.eDHarmonicFlyout.TargetControl = Me.eDHarmonicsLoadDetailsHG
        '
        'eDCableDataFlyout
        '
        Me.eDCableDataFlyout.Content = Me.eDCalculatedParemetersFlyPanel
        Me.eDCableDataFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDCableDataFlyout.DropShadow = False
        Me.eDCableDataFlyout.TargetControl = Me.eDCalculatedParameters
        '
        'eDCalculationOptionsFlyout
        '
        Me.eDCalculationOptionsFlyout.Content = Me.eDCalculationOptionsPanel
        Me.eDCalculationOptionsFlyout.DisplayMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDCalculationOptionsFlyout.DropShadow = False
        Me.eDCalculationOptionsFlyout.TargetControl = Me.eDCalculationOptionsHG
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "992FD97C88E44FED1A9E95286A004829"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "DC7EE220957D414862BACD1E475E645E"
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "1C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(1, "1C-Sectorial.jpg")
        Me.eDImageList.Images.SetKeyName(2, "3C-Round.jpg")
        Me.eDImageList.Images.SetKeyName(3, "3C-Sectorial.jpg")
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "A12859A9B0EC49DA28A7FB5778089011"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "76A5F2ECBA414725239C035D908C1584"
        Me.eDSaveProject.Visible = False
        '
        'eDCableSelectionMVF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(809, 562)
        Me.Controls.Add(Me.eDTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDCableSelectionMVF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Cable Selection - MV System"
        Me.TextExtra = ""
        CType(Me.StartingVoltageDropLimitT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InrushAmpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorEfficiencyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverAllDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupFactorDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoilDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectedDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbientTempDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroundDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayingDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TripTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NominalVoltageDropLimitT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchGearDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxNoCablesPermittedT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirdHarmonicPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinNoCablesPermittedT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDCalculationOptionsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCalculationOptionsHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculationOptionsHG.ResumeLayout(False)
        CType(Me.eDHarmonicsLoadDetailsHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDHarmonicsLoadDetailsHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsLoadDetailsHG.ResumeLayout(False)
        CType(Me.eDPDConfigurastonHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDPDConfigurastonHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPDConfigurastonHG.ResumeLayout(False)
        CType(Me.MotorisedLoadG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MotorisedLoadG.Panel.ResumeLayout(False)
        Me.MotorisedLoadG.Panel.PerformLayout()
        CType(Me.MotorisedLoadG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MotorisedLoadG.ResumeLayout(False)
        CType(Me.DeratingFactorG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeratingFactorG.Panel.ResumeLayout(False)
        Me.DeratingFactorG.Panel.PerformLayout()
        CType(Me.DeratingFactorG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DeratingFactorG.ResumeLayout(False)
        CType(Me.ShortCircuitRatingG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShortCircuitRatingG.Panel.ResumeLayout(False)
        Me.ShortCircuitRatingG.Panel.PerformLayout()
        CType(Me.ShortCircuitRatingG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShortCircuitRatingG.ResumeLayout(False)
        CType(Me.NominalVoltageDropG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NominalVoltageDropG.Panel.ResumeLayout(False)
        Me.NominalVoltageDropG.Panel.PerformLayout()
        CType(Me.NominalVoltageDropG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NominalVoltageDropG.ResumeLayout(False)
        CType(Me.CurrentCarringCapacityG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarringCapacityG.Panel.ResumeLayout(False)
        Me.CurrentCarringCapacityG.Panel.PerformLayout()
        CType(Me.CurrentCarringCapacityG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarringCapacityG.ResumeLayout(False)
        CType(Me.CableConfigurationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationG.Panel.ResumeLayout(False)
        Me.CableConfigurationG.Panel.PerformLayout()
        CType(Me.CableConfigurationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.eDCalculatedParameters.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDCalculatedParameters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculatedParameters.ResumeLayout(False)
        CType(Me.ResultantParametersG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultantParametersG.Panel.ResumeLayout(False)
        Me.ResultantParametersG.Panel.PerformLayout()
        CType(Me.ResultantParametersG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultantParametersG.ResumeLayout(False)
        CType(Me.StartingVoltageDropTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCablesSelectedTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCablesSVDTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCablesVDTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCablesSCRTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NominalVoltageDropTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfCablesLoadTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectCableG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectCableG.Panel.ResumeLayout(False)
        CType(Me.SelectCableG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectCableG.ResumeLayout(False)
        CType(Me.SelectCableDataGridTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.Panel.ResumeLayout(False)
        Me.CalculatedParameterG.Panel.PerformLayout()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.ResumeLayout(False)
        CType(Me.kAWithStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtectiveSwitchgearRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HarmonicsCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualSCCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverAllDeratedCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullLoadCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.ConfiTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfiTabT.ResumeLayout(False)
        CType(Me.CableConfigurationGP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationGP.Panel.ResumeLayout(False)
        Me.CableConfigurationGP.Panel.PerformLayout()
        CType(Me.CableConfigurationGP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CableConfigurationGP.ResumeLayout(False)
        CType(Me.CableMVImageTTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        Me.eDKCM.ResumeLayout(False)
        CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T1TabT.ResumeLayout(False)
        CType(Me.eDGridPanel.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDGridPanel.Panel.ResumeLayout(False)
        Me.eDGridPanel.Panel.PerformLayout()
        CType(Me.eDGridPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDGridPanel.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDSelectDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T2TabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T2TabT.ResumeLayout(False)
        CType(Me.eDProtectedDeviceFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDProtectedDeviceFlyPanel.Panel1.ResumeLayout(False)
        Me.eDProtectedDeviceFlyPanel.Panel1.PerformLayout()
        CType(Me.eDProtectedDeviceFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDProtectedDeviceFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDProtectedDeviceFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDProtectedDeviceFlyPanel.ResumeLayout(False)
        CType(Me.ProtectiveDeviceConfigurationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveDeviceConfigurationG.Panel.ResumeLayout(False)
        Me.ProtectiveDeviceConfigurationG.Panel.PerformLayout()
        CType(Me.ProtectiveDeviceConfigurationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveDeviceConfigurationG.ResumeLayout(False)
        CType(Me.eDCalculationOptionsPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculationOptionsPanel.Panel1.ResumeLayout(False)
        Me.eDCalculationOptionsPanel.Panel1.PerformLayout()
        CType(Me.eDCalculationOptionsPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculationOptionsPanel.Panel2.ResumeLayout(False)
        CType(Me.eDCalculationOptionsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculationOptionsPanel.ResumeLayout(False)
        CType(Me.CalculationOptionsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculationOptionsG.Panel.ResumeLayout(False)
        Me.CalculationOptionsG.Panel.PerformLayout()
        CType(Me.CalculationOptionsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculationOptionsG.ResumeLayout(False)
        CType(Me.eDHarmonicFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicFlyPanel.Panel1.ResumeLayout(False)
        Me.eDHarmonicFlyPanel.Panel1.PerformLayout()
        CType(Me.eDHarmonicFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDHarmonicFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicFlyPanel.ResumeLayout(False)
        CType(Me.TableGP.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableGP.Panel.ResumeLayout(False)
        Me.TableGP.Panel.PerformLayout()
        CType(Me.TableGP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableGP.ResumeLayout(False)
        CType(Me.HarmnicsLoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HarmnicsLoadDetailsG.Panel.ResumeLayout(False)
        Me.HarmnicsLoadDetailsG.Panel.PerformLayout()
        CType(Me.HarmnicsLoadDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HarmnicsLoadDetailsG.ResumeLayout(False)
        CType(Me.T3TabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T3TabT.ResumeLayout(False)
        CType(Me.eDCalculatedParemetersFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculatedParemetersFlyPanel.Panel1.ResumeLayout(False)
        Me.eDCalculatedParemetersFlyPanel.Panel1.PerformLayout()
        CType(Me.eDCalculatedParemetersFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculatedParemetersFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDCalculatedParemetersFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCalculatedParemetersFlyPanel.ResumeLayout(False)
        CType(Me.CalculatedHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedHG.Panel.ResumeLayout(False)
        Me.CalculatedHG.Panel.PerformLayout()
        CType(Me.CalculatedHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedHG.ResumeLayout(False)
        CType(Me.I2RLOSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2RLOSSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScreenedUnscreenedTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NominalThicknessofOuterSheathTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoresTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmourTypeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallWeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorSizeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReactanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapacitanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsulationTypeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorMaterialTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitWithstandCapacityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageRatingUnEarthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArmourTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorDCResistancTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageRatingEarthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpedanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingDuctTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingGroundTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentRatingAirTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallDiameterTT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
