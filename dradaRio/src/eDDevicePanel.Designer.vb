<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDDevicePanel
    Inherits eDControlTreeView.NodeControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDevicePanel))
        Me.eDKL = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDPB = New System.Windows.Forms.PictureBox()
        Me.eDKCM = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.eDKCMPanel = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.eDPLF = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDKL
        '
        Me.eDKL.AutoSize = False
        Me.eDKL.Location = New System.Drawing.Point(64, 0)
        Me.eDKL.Name = "eDKL"
        Me.eDKL.Size = New System.Drawing.Size(93, 32)
        Me.eDKL.StateNormal.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL.StateNormal.LongText.Color2 = System.Drawing.Color.Transparent
        Me.eDKL.StateNormal.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.eDKL.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL.StateNormal.ShortText.Color2 = System.Drawing.Color.Transparent
        Me.eDKL.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL.StateNormal.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.eDKL.TabIndex = 2
        Me.eDKL.Values.Text = "Panel1"
        '
        'eDPB
        '
        Me.eDPB.BackColor = System.Drawing.Color.White
        Me.eDPB.Enabled = False
        Me.eDPB.ErrorImage = Nothing
        Me.eDPB.Image = CType(resources.GetObject("eDPB.Image"), System.Drawing.Image)
        Me.eDPB.InitialImage = Nothing
        Me.eDPB.Location = New System.Drawing.Point(3, 3)
        Me.eDPB.Name = "eDPB"
        Me.eDPB.Size = New System.Drawing.Size(45, 45)
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eDPB.TabIndex = 3
        Me.eDPB.TabStop = False
        '
        'eDKCM
        '
        Me.eDKCM.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.eDKCMPanel})
        '
        'eDKCMPanel
        '
        Me.eDKCMPanel.ExtraText = ""
        Me.eDKCMPanel.Text = "Panel1"
        '
        'eDPLF
        '
        Me.eDPLF.Location = New System.Drawing.Point(64, 22)
        Me.eDPLF.Name = "eDPLF"
        Me.eDPLF.Size = New System.Drawing.Size(74, 18)
        Me.eDPLF.StateNormal.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDPLF.StateNormal.LongText.Color2 = System.Drawing.Color.Transparent
        Me.eDPLF.StateNormal.LongText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.eDPLF.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDPLF.StateNormal.ShortText.Color2 = System.Drawing.Color.Transparent
        Me.eDPLF.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPLF.StateNormal.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.eDPLF.TabIndex = 4
        Me.eDPLF.Values.Text = "Load Factor"
        '
        'eDDevicePanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.eDPB)
        Me.Controls.Add(Me.eDKL)
        Me.Controls.Add(Me.eDPLF)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "eDDevicePanel"
        Me.Size = New System.Drawing.Size(52, 52)
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eDKCM As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents eDKCMPanel As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Public WithEvents eDPB As System.Windows.Forms.PictureBox
    Public WithEvents eDKL As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents eDPLF As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
