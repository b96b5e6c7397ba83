Partial Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Last part of the designer layout: the inrush-current unit, the tick image list, the scratch-work
    'buttons, form settings and the end of the initialisation that InitializeComponent began.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDMotorStartingF))
        Me.ShapeContainer2.Size = New System.Drawing.Size(588, 417)
        Me.KryptonPanel1.Controls.Add(Me.ShapeContainer2)
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel59.Location = New System.Drawing.Point(550, 40)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.TabIndex = 901
        Me.KryptonLabel59.Values.Text = "x FLC"
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel59)
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "eDTick-Right.ico")
        Me.eDImageList.Images.SetKeyName(1, "eDTick-Wrong.ico")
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
        'eDMotorStartingF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(658, 460)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDMotorStartingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Motor Starting"
        CType(Me.TRImpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRkVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultantParametersG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultantParametersG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultantParametersG.Panel.ResumeLayout(False)
        Me.ResultantParametersG.ResumeLayout(False)
        CType(Me.CableReactTotalTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableResiTotalTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarVoltPhTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarVBeforeMotorStartTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarRatedVphTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorRatedVT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorStPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorkWT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorFLPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorEffT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorInrushAmpT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRBaseLoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableSizeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableResiT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableReactT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableLT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorTerminalVLimitT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceSCMVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarVLimitT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorTVoltPhTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRBaseLoadPFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRBaseLoadTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRkVATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorkWTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableSizeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableLTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorRatedVTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.TransformerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CableGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.CablePHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CablePHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CablePHG.Panel.ResumeLayout(False)
        Me.CablePHG.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        CType(Me.MotorFLPFSINT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRParametersG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRParametersG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TRParametersG.Panel.ResumeLayout(False)
        Me.TRParametersG.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup8.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup8.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup8.ResumeLayout(False)
        CType(Me.BusbarVoltLineTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorTVoltLineTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorTVDPhPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarVDPhPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorTVoltPhPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarVoltPhPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup7.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup7.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup7.ResumeLayout(False)
        CType(Me.TotalImpOhmTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorFLAmpTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorImpOhmTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup5.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup5.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup5.ResumeLayout(False)
        CType(Me.TrSizecheckTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRFLAmpTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRConnLoadTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRImpOhmTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRBaseLoadFLAmpTT, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
