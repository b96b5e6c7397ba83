' Builds the main ribbon form by running designer initialization in the constructor, and tears it
' down by disposing the designer's component container before base disposal. It also holds
' form-wide ribbon, list and context-menu helper objects, plus a recent-entry string list with its
' length limit.
Imports System.Security

Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Ribbon

Imports DevComponents.DotNetBar
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.Themes
Imports Telerik.WinControls.UI

Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Imports eDCrypt

Partial Public Class eDMainF
    Inherits KryptonForm

    'Required by the Windows Form Designer

    Dim eDii As Integer = Nothing, eDKGroup As New KryptonRibbonGroup, eDKGroupTripple As New KryptonRibbonGroupTriple, eDKGroupButton As New KryptonRibbonGroupButton, eDContextMenuStrip As New System.Windows.Forms.ContextMenuStrip, eDListItem As New DevComponents.DotNetBar.ListBoxItem
    ''' <summary>
    ''' Assigning Nothing to a Long gives 0.
    ''' </summary>
    Dim eDProjectRecDoc As New KryptonRibbonRecentDoc, eDProjectRecDocI As Long = Nothing
    Private eDMRU As New List(Of String)
    ''' <summary>
    ''' Limit value of 10 paired with eDMRU.
    ''' </summary>
    Private eDMRUMaxLength As Integer = 10

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees base disposal runs even if disposing the components throws.
        Try
            ' Managed components are released only on explicit disposal, not from the finalizer
            ' path where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
