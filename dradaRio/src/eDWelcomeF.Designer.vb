<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDWelcomeF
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
        Me.eDLoadingL = New System.Windows.Forms.Label()
        CType(Me.eDLogoPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDLogoPB
        '
        Me.eDLogoPB.Location = New System.Drawing.Point(20, 20)
        Me.eDLogoPB.Name = "eDLogoPB"
        Me.eDLogoPB.Size = New System.Drawing.Size(96, 96)
        Me.eDLogoPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eDLogoPB.TabIndex = 0
        Me.eDLogoPB.TabStop = False
        '
        'eDProductL
        '
        Me.eDProductL.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDProductL.ForeColor = System.Drawing.Color.Maroon
        Me.eDProductL.Location = New System.Drawing.Point(130, 30)
        Me.eDProductL.Name = "eDProductL"
        Me.eDProductL.Size = New System.Drawing.Size(250, 36)
        Me.eDProductL.TabIndex = 1
        Me.eDProductL.Text = "dradaRio"
        '
        'eDVersionL
        '
        Me.eDVersionL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDVersionL.Location = New System.Drawing.Point(132, 70)
        Me.eDVersionL.Name = "eDVersionL"
        Me.eDVersionL.Size = New System.Drawing.Size(248, 18)
        Me.eDVersionL.TabIndex = 2
        '
        'eDLoadingL
        '
        Me.eDLoadingL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDLoadingL.Location = New System.Drawing.Point(132, 96)
        Me.eDLoadingL.Name = "eDLoadingL"
        Me.eDLoadingL.Size = New System.Drawing.Size(248, 18)
        Me.eDLoadingL.TabIndex = 3
        Me.eDLoadingL.Text = "Loading..."
        '
        'eDWelcomeF
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.eDLogoPB)
        Me.Controls.Add(Me.eDProductL)
        Me.Controls.Add(Me.eDVersionL)
        Me.Controls.Add(Me.eDLoadingL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "eDWelcomeF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dradaRio"
        CType(Me.eDLogoPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eDLogoPB As System.Windows.Forms.PictureBox
    Friend WithEvents eDProductL As System.Windows.Forms.Label
    Friend WithEvents eDVersionL As System.Windows.Forms.Label
    Friend WithEvents eDLoadingL As System.Windows.Forms.Label
End Class
