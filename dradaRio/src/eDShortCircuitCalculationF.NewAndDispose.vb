' Builds the form through its designer code and frees its components on disposal; each instance
' creates its own table, diagram objects, tree model, popup form and string list.
Imports Crainiate.Diagramming
Imports eDTreeColumnView.Controls.Tree

Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer

    Private eDDataTable As New DataTable
    Private eDModel As New Model
    Private eDElementShape As New Shape
    Private eDElementLinkTree As New TreeLine
    Private eDTreeModel As New TreeModel
    Private eDPopUpForm As New eDPopUpF
    Private eDList As List(Of String) = New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped on finalizer calls, where disposing is False, or when no designer components
            ' exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if component disposal throws, so the base cleanup still happens.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
