Option Strict Off

Public Class eDPopUpF

    'Handles form close.
    Private Sub eDPopUpF_Leave(sender As Object, e As EventArgs) Handles Me.Leave

        Me.Close()

    End Sub

    ' A modal pop-up that its caller hides ends as a close does, so the windows it disabled come
    ' back (Mono leaves them disabled after a Hide).
    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Me.Modal AndAlso Not Me.Visible Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Me_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Tag = ""

    End Sub

    'Handles form close.
    Private Sub Me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' ChrW(27) is Escape; KeyPreview lets the form see it even when a child control has focus.
        If e.KeyChar = ChrW(27) Then Me.Close()
    End Sub

    Private eDFocusedFlag As Boolean = True
    Private eDWindowsStateFlag As Boolean = True
    Private eDLeft, eDWidth, eDTop, eDHeight As Double

    'Captures the left, width, top and height of the popped out Window, sets popout window to the size of the main dradaRio window and then moves it.
    Private Sub eDMaxB_Click(sender As System.Object, e As System.EventArgs) Handles eDMaxB.Click

        ' The first click saves the current bounds and fills the main window 150 pixels below its
        ' top; for example, a main window 1000 high at top 50 gives 850 high at top 200. The next
        ' click restores the saved bounds.
        If eDWindowsStateFlag Then
            eDLeft = Me.Left
            eDWidth = Me.Width
            eDTop = Me.Top
            eDHeight = Me.Height

            Me.Height = eDMainF.Height - 150
            Me.Width = eDMainF.Width
            Me.Left = eDMainF.Left
            Me.Top = eDMainF.Top + 150
            eDWindowsStateFlag = False

        Else
            Me.Height = eDHeight
            Me.Width = eDWidth
            Me.Left = eDLeft
            Me.Top = eDTop
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            eDWindowsStateFlag = True
        End If

    End Sub

    'Handles form close.
    Private Sub eDCloseB_Click(sender As System.Object, e As System.EventArgs) Handles eDCloseB.Click

        Me.Close()

    End Sub

    'Populate Child controls with deactivate procedure so that popout window does not close if there is focus on child controls.
    Private Sub eDPopUpF_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Assume nothing is focused; the search clears this flag when it finds a focused child, so
        ' only a true deactivation closes the window.
        eDFocusedFlag = True
        eDPopulateChildControls(Me)
        If eDFocusedFlag = True Then Me.Close()

    End Sub

    'Populate Child controls with deactivate procedure so that popout window does not close if there is focus on child controls.
    Private Sub eDPopulateChildControls(ByVal eDControl As Windows.Forms.Control)

        ' Checks every direct child before recursing, so a focused control on this level stops the
        ' search here.
        For Each eDFormControl As Windows.Forms.Control In eDControl.Controls
            If eDFormControl.Focused Then
                eDFocusedFlag = False
                Exit Sub
            End If
        Next

        For Each eDFormControl As Windows.Forms.Control In eDControl.Controls
            eDPopulateChildControls(eDFormControl)
        Next
    End Sub

End Class
