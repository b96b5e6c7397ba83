' Stand-in for Krypton's ComponentFactory.Krypton.Docking, written from this project's calls.
' The dockable workspace and navigator are the workspace and navigator of this stand-in; the
' docking manager holds its settings (no floating or auto-hidden windows are made).
Option Strict On
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Workspace

Namespace ComponentFactory.Krypton.Docking

    Public Enum DockingCloseRequest
        None
        RemovePage
        RemovePageAndDispose
        HidePage
    End Enum

    Public Class KryptonDockingManager
        Inherits Component
        Public Property DefaultCloseRequest As DockingCloseRequest = DockingCloseRequest.HidePage

        Private _floatingOwner As Form

        ''' <summary>Takes the form that would own floating windows; no floating windows are made here.</summary>
        Public Sub ManageFloating(owner As Form)
            _floatingOwner = owner
        End Sub
    End Class

    Public Class KryptonDockableWorkspace
        Inherits KryptonWorkspace
        Public Property AutoHiddenHost As Boolean
    End Class

    Public Class KryptonDockableNavigator
        Inherits KryptonNavigator
    End Class

End Namespace
