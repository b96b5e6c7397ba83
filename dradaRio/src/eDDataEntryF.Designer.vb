<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDDataEntryF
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
        Me.eDProperties = New eDPropertyGrid()
        Me.eDOkB = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'eDProperties
        '
        Me.eDProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDProperties.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDProperties.Location = New System.Drawing.Point(0, 0)
        Me.eDProperties.Name = "eDProperties"
        Me.eDProperties.Size = New System.Drawing.Size(434, 473)
        Me.eDProperties.TabIndex = 0
        Me.eDProperties.ToolbarVisible = False
        '
        'eDOkB
        '
        Me.eDOkB.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.eDOkB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDOkB.Location = New System.Drawing.Point(0, 473)
        Me.eDOkB.Name = "eDOkB"
        Me.eDOkB.Size = New System.Drawing.Size(434, 28)
        Me.eDOkB.TabIndex = 1
        Me.eDOkB.Text = "Ok"
        '
        'eDDataEntryF
        '
        Me.AcceptButton = Me.eDOkB
        Me.ClientSize = New System.Drawing.Size(434, 501)
        Me.Controls.Add(Me.eDProperties)
        Me.Controls.Add(Me.eDOkB)
        Me.MinimizeBox = False
        Me.Name = "eDDataEntryF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eDProperties As eDPropertyGrid
    Friend WithEvents eDOkB As System.Windows.Forms.Button
End Class
