<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDLogInManagerF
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
        Me.eDUsersDGV = New System.Windows.Forms.DataGridView()
        Me.eDButtonsP = New System.Windows.Forms.Panel()
        Me.eDSaveB = New System.Windows.Forms.Button()
        Me.eDCancelB = New System.Windows.Forms.Button()
        CType(Me.eDUsersDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDButtonsP.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDUsersDGV
        '
        Me.eDUsersDGV.AllowUserToAddRows = True
        Me.eDUsersDGV.AllowUserToDeleteRows = True
        Me.eDUsersDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eDUsersDGV.BackgroundColor = System.Drawing.Color.White
        Me.eDUsersDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDUsersDGV.Location = New System.Drawing.Point(0, 0)
        Me.eDUsersDGV.Name = "eDUsersDGV"
        Me.eDUsersDGV.Size = New System.Drawing.Size(484, 221)
        Me.eDUsersDGV.TabIndex = 0
        '
        'eDButtonsP
        '
        Me.eDButtonsP.Controls.Add(Me.eDSaveB)
        Me.eDButtonsP.Controls.Add(Me.eDCancelB)
        Me.eDButtonsP.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDButtonsP.Location = New System.Drawing.Point(0, 221)
        Me.eDButtonsP.Name = "eDButtonsP"
        Me.eDButtonsP.Size = New System.Drawing.Size(484, 40)
        Me.eDButtonsP.TabIndex = 1
        '
        'eDSaveB
        '
        Me.eDSaveB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eDSaveB.Location = New System.Drawing.Point(302, 6)
        Me.eDSaveB.Name = "eDSaveB"
        Me.eDSaveB.Size = New System.Drawing.Size(80, 28)
        Me.eDSaveB.TabIndex = 0
        Me.eDSaveB.Text = "Save"
        '
        'eDCancelB
        '
        Me.eDCancelB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eDCancelB.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.eDCancelB.Location = New System.Drawing.Point(392, 6)
        Me.eDCancelB.Name = "eDCancelB"
        Me.eDCancelB.Size = New System.Drawing.Size(80, 28)
        Me.eDCancelB.TabIndex = 1
        Me.eDCancelB.Text = "Cancel"
        '
        'eDLogInManagerF
        '
        Me.CancelButton = Me.eDCancelB
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.eDUsersDGV)
        Me.Controls.Add(Me.eDButtonsP)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "eDLogInManagerF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - LogIn Manager"
        CType(Me.eDUsersDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDButtonsP.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eDUsersDGV As System.Windows.Forms.DataGridView
    Friend WithEvents eDButtonsP As System.Windows.Forms.Panel
    Friend WithEvents eDSaveB As System.Windows.Forms.Button
    Friend WithEvents eDCancelB As System.Windows.Forms.Button
End Class
