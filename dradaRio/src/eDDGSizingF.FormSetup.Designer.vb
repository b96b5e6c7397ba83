Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Navigator
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDDGSizingF
    Inherits Global.ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGSizingF))
        Me.eDFlyOutLoad.DisplayMode = CType(0, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDFlyOutLoad.DropShadow = False
        Me.eDFlyOutLoad.TargetControl = Me.LoadDetailsAndSequenceHG
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        Me.eDFlyOutMoreOutputs.BackColor = System.Drawing.SystemColors.Control
        Me.eDFlyOutMoreOutputs.CloseMode = CType(3, DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDFlyOutMoreOutputs.Content = Me.eDFlyPanelMoreOutputs
        Me.eDFlyOutMoreOutputs.DisplayMode = CType(0, DevComponents.DotNetBar.Controls.eFlyoutDisplayMode)
        Me.eDFlyOutMoreOutputs.DropShadow = False
        Me.eDFlyOutMoreOutputs.TargetControl = Me.OutputG
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipBody = "Display ToolTip (Toggle)"
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTooltip
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipTitle = "dradaRio"
        CType(Me.eDSuperToolTipB, ComponentFactory.Krypton.Toolkit.ButtonSpec).UniqueName = "48AA0C3B883A4424BFB02C83C95B7A20"
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipBody = "Open Support"
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipImage = My.Resources.Resources.dradaRio16
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTooltip
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipTitle = "dradaRio"
        CType(Me.eDSupportB, ComponentFactory.Krypton.Toolkit.ButtonSpec).UniqueName = "798003A4EF1644457AAE7DB4E0225FCA"
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipBody = "Save Project Data (Scratch Work)"
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTooltip
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipTitle = "dradaRio"
        CType(Me.eDSaveProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).UniqueName = "D7E81785D62F44926E9962169D6970D9"
        Me.eDSaveProject.Visible = False
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipBody = "Open Project Data (Scratch Work)"
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTooltip
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).ToolTipTitle = "dradaRio"
        CType(Me.eDOpenProject, ComponentFactory.Krypton.Toolkit.ButtonSpec).UniqueName = "19E5A5CEC3154A70FDAD6BDE7DBEEC23"
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(749, 631)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDDGSizingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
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
        Me.Text = "dradaRio -Dg Set Sizing Calculation"
        CType(Me.HumidityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrequencyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CouplingEffT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadDataGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsCM.ResumeLayout(False)
        CType(Me.FanHPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTAltitudeDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTEnclosureDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTOverallDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTAmbientTempDFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NxFLAmpExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfficiencyExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllowedVoltageExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullLoadPFExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatingExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EngineAmbientTempDFMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EngineOverallDFMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EngineAltitudeDFMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EngineEnclosureDFMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadFactorExpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadDetailsAndSequenceHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsAndSequenceHG.Panel.ResumeLayout(False)
        CType(Me.LoadDetailsAndSequenceHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsAndSequenceHG.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.Panel.ResumeLayout(False)
        Me.OutputG.Panel.PerformLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.ResumeLayout(False)
        CType(Me.AlternatorRatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EngineBHPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.DGSetDerationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DGSetDerationG.Panel.ResumeLayout(False)
        Me.DGSetDerationG.Panel.PerformLayout()
        CType(Me.DGSetDerationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DGSetDerationG.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.eDFlyPanelLoad.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelLoad.Panel1.ResumeLayout(False)
        Me.eDFlyPanelLoad.Panel1.PerformLayout()
        CType(Me.eDFlyPanelLoad.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelLoad.Panel2.ResumeLayout(False)
        CType(Me.eDFlyPanelLoad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelLoad.ResumeLayout(False)
        CType(Me.LoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsG.Panel.ResumeLayout(False)
        Me.LoadDetailsG.Panel.PerformLayout()
        CType(Me.LoadDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsG.ResumeLayout(False)
        CType(Me.eDFlyPanelMoreOutputs.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelMoreOutputs.Panel1.ResumeLayout(False)
        Me.eDFlyPanelMoreOutputs.Panel1.PerformLayout()
        CType(Me.eDFlyPanelMoreOutputs.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelMoreOutputs.Panel2.ResumeLayout(False)
        CType(Me.eDFlyPanelMoreOutputs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanelMoreOutputs.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.EncloserMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbientTempMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTEfficiencyMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MechanicalkWMT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
