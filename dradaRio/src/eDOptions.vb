''' <summary>
''' The default folders of the Options table (library, project, report and back-up). A blank
''' folder means the program folder, as the start-up reads them.
''' </summary>
Public Class eDOptions

    ''' <summary>
    ''' Reads the four folders from the first row of the directory table, so that table must already
    ''' hold at least one row.
    ''' </summary>
    Private Sub eDOptions_Load(sender As Object, e As EventArgs) Handles Me.Load
        eDLibraryDirT.Text = dradaRioDirectoryTable.Rows(0)("DefaultLibraryDirectory").ToString()
        eDProjectDirT.Text = dradaRioDirectoryTable.Rows(0)("DefaultProjectDirectory").ToString()
        eDReportDirT.Text = dradaRioDirectoryTable.Rows(0)("DefaultReportDirectory").ToString()
        eDBackUpDirT.Text = dradaRioDirectoryTable.Rows(0)("UserBackupDirectory").ToString()
    End Sub

    Private Sub eDBrowse_Click(sender As Object, e As EventArgs) Handles eDLibraryDirB.Click, eDProjectDirB.Click, eDReportDirB.Click, eDBackUpDirB.Click
        ' Derives the text box from the button name: eDReportDirB loses its trailing B and gains
        ' T, giving eDReportDirT. The lookup searches only the form's own Controls collection.
        Dim eDTextBox = CType(Controls(CType(sender, Control).Name.TrimEnd("B"c) & "T"), TextBox)
        eDFolderDLG.SelectedPath = eDTextBox.Text
        If eDFolderDLG.ShowDialog(Me) = DialogResult.OK Then eDTextBox.Text = eDFolderDLG.SelectedPath
    End Sub

    Private Sub eDSaveB_Click(sender As Object, e As EventArgs) Handles eDSaveB.Click
        dradaRioDirectoryTable.Rows(0)("DefaultLibraryDirectory") = eDLibraryDirT.Text
        dradaRioDirectoryTable.Rows(0)("DefaultProjectDirectory") = eDProjectDirT.Text
        dradaRioDirectoryTable.Rows(0)("DefaultReportDirectory") = eDReportDirT.Text
        dradaRioDirectoryTable.Rows(0)("UserBackupDirectory") = eDBackUpDirT.Text
        ' The program database stays split between runs; it is joined only to store the folders.
        dradaRioJoinDataBase()
        ' The split on the next line runs whether or not the store succeeded.
        Dim eDStored As Boolean = dradaRioDataTableStore(dradaRioDirectoryTable, dradaRioMDBConnection)
        dradaRioSplitDataBase()
        ' On a failed store the running folders stay unchanged and the dialog stays open.
        If Not eDStored Then Exit Sub
        ' An empty box falls back to the program folder.
        dradaRioDefaultLibraryDir = If(eDLibraryDirT.Text = "", dradaRioDefaultProgramDir, eDLibraryDirT.Text)
        dradaRioDefaultProjectDir = If(eDProjectDirT.Text = "", dradaRioDefaultProgramDir, eDProjectDirT.Text)
        dradaRioDefaultReportDir = If(eDReportDirT.Text = "", dradaRioDefaultProgramDir, eDReportDirT.Text)
        dradaRioDefaultBackUpDir = If(eDBackUpDirT.Text = "", dradaRioDefaultProgramDir, eDBackUpDirT.Text)
        ' Setting DialogResult closes the modal dialog with OK.
        DialogResult = DialogResult.OK
    End Sub

End Class
