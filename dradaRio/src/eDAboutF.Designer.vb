<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDAboutF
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.eDLogoPB = New System.Windows.Forms.PictureBox()
        Me.eDProductL = New System.Windows.Forms.Label()
        Me.eDVersionL = New System.Windows.Forms.Label()
        Me.eDCopyrightL = New System.Windows.Forms.Label()
        Me.eDOkB = New System.Windows.Forms.Button()
        CType(Me.eDLogoPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDLogoPB
        '
        Me.eDLogoPB.Location = New System.Drawing.Point(12, 12)
        Me.eDLogoPB.Name = "eDLogoPB"
        Me.eDLogoPB.Size = New System.Drawing.Size(64, 64)
        Me.eDLogoPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eDLogoPB.TabIndex = 0
        Me.eDLogoPB.TabStop = False
        '
        'eDProductL
        '
        Me.eDProductL.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDProductL.Location = New System.Drawing.Point(90, 12)
        Me.eDProductL.Name = "eDProductL"
        Me.eDProductL.Size = New System.Drawing.Size(240, 24)
        Me.eDProductL.TabIndex = 1
        Me.eDProductL.Text = "dradaRio"
        '
        'eDVersionL
        '
        Me.eDVersionL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDVersionL.Location = New System.Drawing.Point(90, 40)
        Me.eDVersionL.Name = "eDVersionL"
        Me.eDVersionL.Size = New System.Drawing.Size(240, 18)
        Me.eDVersionL.TabIndex = 2
        '
        'eDCopyrightL
        '
        Me.eDCopyrightL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCopyrightL.Location = New System.Drawing.Point(90, 60)
        Me.eDCopyrightL.Name = "eDCopyrightL"
        Me.eDCopyrightL.Size = New System.Drawing.Size(240, 18)
        Me.eDCopyrightL.TabIndex = 3
        '
        'eDOkB
        '
        Me.eDOkB.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.eDOkB.Location = New System.Drawing.Point(250, 92)
        Me.eDOkB.Name = "eDOkB"
        Me.eDOkB.Size = New System.Drawing.Size(80, 28)
        Me.eDOkB.TabIndex = 4
        Me.eDOkB.Text = "Ok"
        '
        'eDAboutF
        '
        Me.AcceptButton = Me.eDOkB
        Me.CancelButton = Me.eDOkB
        Me.ClientSize = New System.Drawing.Size(344, 132)
        Me.Controls.Add(Me.eDLogoPB)
        Me.Controls.Add(Me.eDProductL)
        Me.Controls.Add(Me.eDVersionL)
        Me.Controls.Add(Me.eDCopyrightL)
        Me.Controls.Add(Me.eDOkB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDAboutF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About dradaRio"
        CType(Me.eDLogoPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eDLogoPB As System.Windows.Forms.PictureBox
    Friend WithEvents eDProductL As System.Windows.Forms.Label
    Friend WithEvents eDVersionL As System.Windows.Forms.Label
    Friend WithEvents eDCopyrightL As System.Windows.Forms.Label
    Friend WithEvents eDOkB As System.Windows.Forms.Button
End Class
