' Declares the controls of a Krypton form as WithEvents fields so their events can be handled with
' Handles clauses, and owns their cleanup. The fields are a header group carrying four button
' specs, a grid with four text columns, six revision combo items, a revision-date label, two
' further button specs and a double-input box, plus a private DataTable. The constructor builds
' the layout, and Dispose releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDNGRSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents eDRevisionR5 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR6 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR7 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR8 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR9 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR10 As DevComponents.Editors.ComboItem
    Friend WithEvents eDKLRevisionDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents StoredCalculationG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' The four text-column fields that follow are the columns of this grid.
    ''' </summary>
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents AllowedFaultCurrentLVT As DevComponents.Editors.DoubleInput

    ''' <summary>
    ''' Declared with Dim at class level, so the table is private to this form.
    ''' </summary>
    Dim eDDataTable As System.Data.DataTable

    ''' <summary>
    ''' Setup beyond the designer layout belongs after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose, with disposing True, and only
            ' if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
