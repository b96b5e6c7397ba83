<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDExitF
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
        Me.eDQuestionL = New System.Windows.Forms.Label()
        Me.eDYesB = New System.Windows.Forms.Button()
        Me.eDNoB = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'eDQuestionL
        '
        Me.eDQuestionL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDQuestionL.Location = New System.Drawing.Point(12, 15)
        Me.eDQuestionL.Name = "eDQuestionL"
        Me.eDQuestionL.Size = New System.Drawing.Size(276, 40)
        Me.eDQuestionL.TabIndex = 0
        Me.eDQuestionL.Text = "Exit dradaRio?"
        Me.eDQuestionL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eDYesB
        '
        Me.eDYesB.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.eDYesB.Location = New System.Drawing.Point(62, 70)
        Me.eDYesB.Name = "eDYesB"
        Me.eDYesB.Size = New System.Drawing.Size(80, 28)
        Me.eDYesB.TabIndex = 1
        Me.eDYesB.Text = "Yes"
        '
        'eDNoB
        '
        Me.eDNoB.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.eDNoB.Location = New System.Drawing.Point(158, 70)
        Me.eDNoB.Name = "eDNoB"
        Me.eDNoB.Size = New System.Drawing.Size(80, 28)
        Me.eDNoB.TabIndex = 2
        Me.eDNoB.Text = "No"
        '
        'eDExitF
        '
        Me.AcceptButton = Me.eDYesB
        Me.CancelButton = Me.eDNoB
        Me.ClientSize = New System.Drawing.Size(300, 112)
        Me.Controls.Add(Me.eDQuestionL)
        Me.Controls.Add(Me.eDYesB)
        Me.Controls.Add(Me.eDNoB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDExitF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dradaRio"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eDQuestionL As System.Windows.Forms.Label
    Friend WithEvents eDYesB As System.Windows.Forms.Button
    Friend WithEvents eDNoB As System.Windows.Forms.Button
End Class
