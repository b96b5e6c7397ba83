''' <summary>
''' The users and passwords of the PW table (User, PW, Type, AutoLogIn), edited in a grid and
''' saved back to the program database. The sign-in reads them at the next start.
''' </summary>
Public Class eDLogInManagerF

    Private Sub eDLogInManagerF_Load(sender As Object, e As EventArgs) Handles Me.Load
        eDUsersDGV.DataSource = dradaRioPWTable
        For Each eDColumn As DataGridViewColumn In eDUsersDGV.Columns
            eDColumn.Visible = {"User", "PW", "Type", "AutoLogIn"}.Contains(eDColumn.DataPropertyName)
        Next
    End Sub

    Private Sub eDSaveB_Click(sender As Object, e As EventArgs) Handles eDSaveB.Click
        eDUsersDGV.EndEdit()
        ' The program database stays split between runs; it is joined only to store the users.
        dradaRioJoinDataBase()
        Dim eDStored As Boolean = dradaRioDataTableStore(dradaRioPWTable, dradaRioMDBConnection)
        dradaRioSplitDataBase()
        If eDStored Then DialogResult = DialogResult.OK
    End Sub

    Private Sub eDCancelB_Click(sender As Object, e As EventArgs) Handles eDCancelB.Click
        dradaRioPWTable.RejectChanges()
    End Sub

End Class
