Imports System.Data.OleDb
Imports System.IO
Imports eDTreeColumnView
Imports Crainiate.Diagramming
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDNGRSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click

        ' An empty name means the dialog was cancelled; nothing is written.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The file gets a copy of the table's columns only, so it holds this calculation alone and
        ' the project's table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.tables("NGR Sizing").Clone()
        dradaRioRecordRow(0) = eDSaveTable.rows.Add

        eDSaveProjectParameters(dradaRioRecordRow(0))

        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(07), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information)

    End Sub

End Class
