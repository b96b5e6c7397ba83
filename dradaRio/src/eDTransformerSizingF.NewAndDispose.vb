' Holds the form's per-instance data tables, panel name lists, panel count, tree model and node
' limit, builds the designer controls on construction, and on disposal frees designer components
' before the base form.
Partial Public Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer

    Dim eDDataTable As New DataTable
    Dim eDPanelDataTable As New DataTable
    Dim eDFeederDataTable As New DataTable

    Dim eDPanelNames As New List(Of String)
    Dim eDPanelNodeNames As New List(Of String)

    Dim eDPanelCount As Integer = 0

    Dim eDTreeModel As New eDTreeColumnView.Controls.Tree.TreeModel

    Dim eDMaxNodes As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
