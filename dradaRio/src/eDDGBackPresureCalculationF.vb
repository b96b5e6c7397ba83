' Windows Forms designer partial class for a Krypton form that holds header-group buttons, button
' specs and a grid with four text columns. It also declares eight Double fields and a DataTable.
' The constructor builds the controls, and Dispose releases the designer's component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDDGBackPresureCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

    Private C2, C3, C4, C5, C6, C7, C8, C9 As Double
    Private eDDataTable As DataTable

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent creates them, so
    ''' nothing should touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not from the finalizer
            ' path, and only when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form's cleanup still runs if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
