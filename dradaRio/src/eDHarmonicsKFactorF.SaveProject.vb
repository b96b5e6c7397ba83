Imports System.IO

Partial Public Class eDHarmonicsKFactorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click

        ' An empty result means the dialog was cancelled; otherwise the path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' Both branches leave an empty file at the chosen path before WriteXml writes to it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' Upper bound is the last row before the grid's empty new-entry row; an empty grid gives
        ' -1, so the loop is skipped.
        Dim iRows As Integer = Me.IThDDataGridOutput.Rows.Count - 2

        ' The rows go into a copy of the table's structure, so the file holds only this
        ' calculation and the shared table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Clone()
        Dim iRowsCounter As Integer
        For iRowsCounter = 0 To iRows
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add}
            eDSaveProjectParameters(dradaRioRecordRow(0), iRowsCounter)
        Next

        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok")
    End Sub
End Class
