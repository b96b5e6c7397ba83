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

        ' Each save appends a fresh row instead of reusing one.
        dradaRioRecordRow(0) = dradaRioProjectToolsDataSet.tables("NGR Sizing").rows.Add

        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' Writes every row in the table, so rows added by earlier saves land in this file too.
        dradaRioProjectToolsDataSet.tables("NGR Sizing").WriteXml(eDMainF.eDOpenDlg.Tag)

        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(07), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information)

    End Sub

End Class
