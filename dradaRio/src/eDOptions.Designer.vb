<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDOptions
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
        Me.eDLibraryDirL = New System.Windows.Forms.Label()
        Me.eDLibraryDirT = New System.Windows.Forms.TextBox()
        Me.eDLibraryDirB = New System.Windows.Forms.Button()
        Me.eDProjectDirL = New System.Windows.Forms.Label()
        Me.eDProjectDirT = New System.Windows.Forms.TextBox()
        Me.eDProjectDirB = New System.Windows.Forms.Button()
        Me.eDReportDirL = New System.Windows.Forms.Label()
        Me.eDReportDirT = New System.Windows.Forms.TextBox()
        Me.eDReportDirB = New System.Windows.Forms.Button()
        Me.eDBackUpDirL = New System.Windows.Forms.Label()
        Me.eDBackUpDirT = New System.Windows.Forms.TextBox()
        Me.eDBackUpDirB = New System.Windows.Forms.Button()
        Me.eDSaveB = New System.Windows.Forms.Button()
        Me.eDCancelB = New System.Windows.Forms.Button()
        Me.eDFolderDLG = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'eDLibraryDirL
        '
        Me.eDLibraryDirL.Location = New System.Drawing.Point(12, 15)
        Me.eDLibraryDirL.Name = "eDLibraryDirL"
        Me.eDLibraryDirL.Size = New System.Drawing.Size(150, 18)
        Me.eDLibraryDirL.TabIndex = 0
        Me.eDLibraryDirL.Text = "Default Library Folder"
        '
        'eDLibraryDirT
        '
        Me.eDLibraryDirT.Location = New System.Drawing.Point(165, 12)
        Me.eDLibraryDirT.Name = "eDLibraryDirT"
        Me.eDLibraryDirT.Size = New System.Drawing.Size(320, 22)
        Me.eDLibraryDirT.TabIndex = 1
        '
        'eDLibraryDirB
        '
        Me.eDLibraryDirB.Location = New System.Drawing.Point(490, 11)
        Me.eDLibraryDirB.Name = "eDLibraryDirB"
        Me.eDLibraryDirB.Size = New System.Drawing.Size(32, 24)
        Me.eDLibraryDirB.TabIndex = 2
        Me.eDLibraryDirB.Text = "..."
        '
        'eDProjectDirL
        '
        Me.eDProjectDirL.Location = New System.Drawing.Point(12, 47)
        Me.eDProjectDirL.Name = "eDProjectDirL"
        Me.eDProjectDirL.Size = New System.Drawing.Size(150, 18)
        Me.eDProjectDirL.TabIndex = 3
        Me.eDProjectDirL.Text = "Default Project Folder"
        '
        'eDProjectDirT
        '
        Me.eDProjectDirT.Location = New System.Drawing.Point(165, 44)
        Me.eDProjectDirT.Name = "eDProjectDirT"
        Me.eDProjectDirT.Size = New System.Drawing.Size(320, 22)
        Me.eDProjectDirT.TabIndex = 4
        '
        'eDProjectDirB
        '
        Me.eDProjectDirB.Location = New System.Drawing.Point(490, 43)
        Me.eDProjectDirB.Name = "eDProjectDirB"
        Me.eDProjectDirB.Size = New System.Drawing.Size(32, 24)
        Me.eDProjectDirB.TabIndex = 5
        Me.eDProjectDirB.Text = "..."
        '
        'eDReportDirL
        '
        Me.eDReportDirL.Location = New System.Drawing.Point(12, 79)
        Me.eDReportDirL.Name = "eDReportDirL"
        Me.eDReportDirL.Size = New System.Drawing.Size(150, 18)
        Me.eDReportDirL.TabIndex = 6
        Me.eDReportDirL.Text = "Default Report Folder"
        '
        'eDReportDirT
        '
        Me.eDReportDirT.Location = New System.Drawing.Point(165, 76)
        Me.eDReportDirT.Name = "eDReportDirT"
        Me.eDReportDirT.Size = New System.Drawing.Size(320, 22)
        Me.eDReportDirT.TabIndex = 7
        '
        'eDReportDirB
        '
        Me.eDReportDirB.Location = New System.Drawing.Point(490, 75)
        Me.eDReportDirB.Name = "eDReportDirB"
        Me.eDReportDirB.Size = New System.Drawing.Size(32, 24)
        Me.eDReportDirB.TabIndex = 8
        Me.eDReportDirB.Text = "..."
        '
        'eDBackUpDirL
        '
        Me.eDBackUpDirL.Location = New System.Drawing.Point(12, 111)
        Me.eDBackUpDirL.Name = "eDBackUpDirL"
        Me.eDBackUpDirL.Size = New System.Drawing.Size(150, 18)
        Me.eDBackUpDirL.TabIndex = 9
        Me.eDBackUpDirL.Text = "User Back-Up Folder"
        '
        'eDBackUpDirT
        '
        Me.eDBackUpDirT.Location = New System.Drawing.Point(165, 108)
        Me.eDBackUpDirT.Name = "eDBackUpDirT"
        Me.eDBackUpDirT.Size = New System.Drawing.Size(320, 22)
        Me.eDBackUpDirT.TabIndex = 10
        '
        'eDBackUpDirB
        '
        Me.eDBackUpDirB.Location = New System.Drawing.Point(490, 107)
        Me.eDBackUpDirB.Name = "eDBackUpDirB"
        Me.eDBackUpDirB.Size = New System.Drawing.Size(32, 24)
        Me.eDBackUpDirB.TabIndex = 11
        Me.eDBackUpDirB.Text = "..."
        '
        'eDSaveB
        '
        Me.eDSaveB.Location = New System.Drawing.Point(352, 148)
        Me.eDSaveB.Name = "eDSaveB"
        Me.eDSaveB.Size = New System.Drawing.Size(80, 28)
        Me.eDSaveB.TabIndex = 12
        Me.eDSaveB.Text = "Save"
        '
        'eDCancelB
        '
        Me.eDCancelB.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.eDCancelB.Location = New System.Drawing.Point(442, 148)
        Me.eDCancelB.Name = "eDCancelB"
        Me.eDCancelB.Size = New System.Drawing.Size(80, 28)
        Me.eDCancelB.TabIndex = 13
        Me.eDCancelB.Text = "Cancel"
        '
        'eDOptions
        '
        Me.AcceptButton = Me.eDSaveB
        Me.CancelButton = Me.eDCancelB
        Me.ClientSize = New System.Drawing.Size(534, 188)
        Me.Controls.Add(Me.eDLibraryDirL)
        Me.Controls.Add(Me.eDLibraryDirT)
        Me.Controls.Add(Me.eDLibraryDirB)
        Me.Controls.Add(Me.eDProjectDirL)
        Me.Controls.Add(Me.eDProjectDirT)
        Me.Controls.Add(Me.eDProjectDirB)
        Me.Controls.Add(Me.eDReportDirL)
        Me.Controls.Add(Me.eDReportDirT)
        Me.Controls.Add(Me.eDReportDirB)
        Me.Controls.Add(Me.eDBackUpDirL)
        Me.Controls.Add(Me.eDBackUpDirT)
        Me.Controls.Add(Me.eDBackUpDirB)
        Me.Controls.Add(Me.eDSaveB)
        Me.Controls.Add(Me.eDCancelB)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents eDLibraryDirL As System.Windows.Forms.Label
    Friend WithEvents eDLibraryDirT As System.Windows.Forms.TextBox
    Friend WithEvents eDLibraryDirB As System.Windows.Forms.Button
    Friend WithEvents eDProjectDirL As System.Windows.Forms.Label
    Friend WithEvents eDProjectDirT As System.Windows.Forms.TextBox
    Friend WithEvents eDProjectDirB As System.Windows.Forms.Button
    Friend WithEvents eDReportDirL As System.Windows.Forms.Label
    Friend WithEvents eDReportDirT As System.Windows.Forms.TextBox
    Friend WithEvents eDReportDirB As System.Windows.Forms.Button
    Friend WithEvents eDBackUpDirL As System.Windows.Forms.Label
    Friend WithEvents eDBackUpDirT As System.Windows.Forms.TextBox
    Friend WithEvents eDBackUpDirB As System.Windows.Forms.Button
    Friend WithEvents eDSaveB As System.Windows.Forms.Button
    Friend WithEvents eDCancelB As System.Windows.Forms.Button
    Friend WithEvents eDFolderDLG As System.Windows.Forms.FolderBrowserDialog
End Class
