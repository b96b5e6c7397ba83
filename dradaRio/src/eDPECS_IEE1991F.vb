' Designer-side declarations for a Krypton form. The form shows a header group whose buttons open,
' report, delete or copy entries in a grid of saved calculations, with columns for project name,
' design ID, revision number and revision date. It also has revision combo items, a size combo and
' save/open button specs. The constructor calls InitializeComponent, and Dispose releases the
' designer component container before the base form.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
Imports DevComponents
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDPECS_IEE1991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is Nothing when the designer added no components, and it is released
            ' only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base form is disposed even if container disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'eDH

    'TC

    Friend WithEvents eDRevisionR5 As Editors.ComboItem
    Friend WithEvents eDRevisionR6 As Editors.ComboItem
    Friend WithEvents eDRevisionR7 As Editors.ComboItem
    Friend WithEvents eDRevisionR8 As Editors.ComboItem
    Friend WithEvents eDRevisionR9 As Editors.ComboItem
    Friend WithEvents eDRevisionR10 As Editors.ComboItem
    Friend WithEvents eDKLRevisionDate As KryptonLabel
    Friend WithEvents StoredCalculationG As KryptonHeaderGroup
    Friend WithEvents OpenB As ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ButtonSpecHeaderGroup
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDAutoCB As ButtonSpecHeaderGroup
    Friend WithEvents PECSizeTT As DotNetBar.Controls.ComboBoxEx
    Friend WithEvents eDSaveProject As ButtonSpecAny
    Friend WithEvents eDOpenProject As ButtonSpecAny

    ''' <summary>
    ''' Both fields start as Nothing, so any code reading them has to run after they are assigned.
    ''' </summary>
    Private eDDataTable As DataTable
    Private eDDataTableView As DataView

End Class
