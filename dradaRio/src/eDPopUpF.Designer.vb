<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDPopUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPopUpF))
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDCloseB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDCaptionB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDMaxB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDFilterB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSelectB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDExportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDColumnsB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDColumnNameCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDCloseB
        '
        Me.eDCloseB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDCloseB.Image = CType(resources.GetObject("eDCloseB.Image"), System.Drawing.Image)
        Me.eDCloseB.ToolTipBody = "Close Window"
        Me.eDCloseB.ToolTipImage = CType(resources.GetObject("eDCloseB.ToolTipImage"), System.Drawing.Image)
        Me.eDCloseB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDCloseB.ToolTipTitle = "dradaRio"
        Me.eDCloseB.UniqueName = "E0414A7B17AB401D1B86951BA0BF04D6"
        '
        'eDCaptionB
        '
        Me.eDCaptionB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.[Near]
        Me.eDCaptionB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDCaptionB.Image = CType(resources.GetObject("eDCaptionB.Image"), System.Drawing.Image)
        Me.eDCaptionB.Style = CType(12, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.eDCaptionB.Text = "dradaRio"
        Me.eDCaptionB.UniqueName = "7DB0A54B2CD94321A09C730674A2152D"
        '
        'eDMaxB
        '
        Me.eDMaxB.ToolTipBody = "Maximize Window"
        Me.eDMaxB.ToolTipImage = CType(resources.GetObject("eDMaxB.ToolTipImage"), System.Drawing.Image)
        Me.eDMaxB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDMaxB.ToolTipTitle = "dradaRio"
        Me.eDMaxB.Type = CType(14, ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle)
        Me.eDMaxB.UniqueName = "118A0CF66194421126B9A41E7EB7ADD7"
        '
        'eDFilterB
        '
        Me.eDFilterB.Image = CType(resources.GetObject("eDFilterB.Image"), System.Drawing.Image)
        Me.eDFilterB.ToolTipBody = "Clear Filter"
        Me.eDFilterB.ToolTipImage = CType(resources.GetObject("eDFilterB.ToolTipImage"), System.Drawing.Image)
        Me.eDFilterB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDFilterB.ToolTipTitle = "dradaRio"
        Me.eDFilterB.UniqueName = "BB328FC5C4AC4F7E8DADCF4A72C23272"
        Me.eDFilterB.Visible = False
        '
        'eDSelectB
        '
        Me.eDSelectB.Image = CType(resources.GetObject("eDSelectB.Image"), System.Drawing.Image)
        Me.eDSelectB.ToolTipBody = "Select Data"
        Me.eDSelectB.ToolTipImage = CType(resources.GetObject("eDSelectB.ToolTipImage"), System.Drawing.Image)
        Me.eDSelectB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSelectB.ToolTipTitle = "dradaRio"
        Me.eDSelectB.UniqueName = "F40569F79A324E2FBCAEF3BF337E182E"
        Me.eDSelectB.Visible = False
        '
        'eDExportB
        '
        Me.eDExportB.Image = CType(resources.GetObject("eDExportB.Image"), System.Drawing.Image)
        Me.eDExportB.ToolTipBody = "Export Data"
        Me.eDExportB.ToolTipImage = CType(resources.GetObject("eDExportB.ToolTipImage"), System.Drawing.Image)
        Me.eDExportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDExportB.ToolTipTitle = "dradaRio"
        Me.eDExportB.UniqueName = "51F3E1E0450B405D36B7EEBB4AD0EC1B"
        Me.eDExportB.Visible = False
        '
        'eDColumnsB
        '
        Me.eDColumnsB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDColumnsB.ContextMenuStrip = Me.eDColumnNameCM
        Me.eDColumnsB.Image = CType(resources.GetObject("eDColumnsB.Image"), System.Drawing.Image)
        Me.eDColumnsB.ToolTipBody = "Display Columns (Toggle)"
        Me.eDColumnsB.ToolTipImage = CType(resources.GetObject("eDColumnsB.ToolTipImage"), System.Drawing.Image)
        Me.eDColumnsB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDColumnsB.ToolTipTitle = "dradaRio"
        Me.eDColumnsB.UniqueName = "613F4C68C9D847F9F2A84B1D42ED8B64"
        Me.eDColumnsB.Visible = False
        '
        'eDColumnNameCM
        '
        Me.eDColumnNameCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDColumnNameCM.Name = "eDColumnNameCM"
        Me.eDColumnNameCM.Size = New System.Drawing.Size(61, 4)
        '
        'eDPopUpF
        '
        Me.AllowButtonSpecToolTips = True
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDCaptionB, Me.eDColumnsB, Me.eDFilterB, Me.eDSelectB, Me.eDExportB, Me.eDMaxB, Me.eDCloseB})
        Me.ClientSize = New System.Drawing.Size(804, 421)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPopUpF"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 5
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Header.Border.Color1 = System.Drawing.Color.White
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Border.Rounding = 0
        Me.StateCommon.Header.Border.Width = 3
        Me.StateCommon.Header.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "- "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents eDCloseB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDCaptionB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDMaxB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDFilterB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDSelectB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDExportB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDColumnsB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDColumnNameCM As System.Windows.Forms.ContextMenuStrip
End Class
