Partial Public Class eDMainF

    Private Sub eDKRGBOptionB_Click(sender As Object, e As EventArgs) Handles eDKRGBOptionB.Click
        eDOptions.ShowDialog(Me)
    End Sub

    Private Sub eDKRGBLogInManagerB_Click(sender As Object, e As EventArgs) Handles eDKRGBLogInManagerB.Click
        eDLogInManagerF.ShowDialog(Me)
    End Sub

End Class
