' Tree-view node control that shows a name in eDKL and a second string in eDPLF; moving the mouse
' over it or eDPB pops up eDKCM at eDPB.
Imports ComponentFactory.Krypton.Toolkit

Public Class eDDevicePanel
    Inherits eDControlTreeView.NodeControl
    Public Sub New(ByVal eDPName As String)
        InitializeComponent()
        eDKL.Text = eDPName
        eDKCMPanel.Text = eDPName
    End Sub
    Public Property eDPanelName As String
        Get
            Return eDKL.Text
        End Get
        Set(ByVal value As String)
            ' Only eDKL changes here; eDKCMPanel catches up on the next mouse move.
            eDKL.Text = value
        End Set
    End Property
    Public Property eDPanelLF As String
        Get
            Return eDPLF.Text
        End Get
        Set(ByVal value As String)
            eDPLF.Text = value
        End Set
    End Property

    Private Sub eDKL_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, eDPB.MouseMove
        eDKCMPanel.Text = eDKL.Text
        ' Show runs again on every mouse move event, each time placed at eDPB's screen bounds.
        eDKCM.Show(eDPB.RectangleToScreen(eDPB.ClientRectangle))
    End Sub
End Class
