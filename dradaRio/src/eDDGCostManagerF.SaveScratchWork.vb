' Writes the form's current operating-cost calculation to a scratch-work file the user picks. The
' save dialog helper leaves the path in the main form's open dialog Tag; the file is then emptied,
' one row handed to eDSaveProjectParameters is written as XML, and a confirmation is shown.
Imports System.IO
Imports System.Windows.Forms.Design
Imports Newtonsoft.Json
Partial Public Class eDDGCostManagerF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        ' An empty return from the dialog helper ends the handler before any file is created or
        ' written.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The row is added to a copy of the table's structure, so WriteXml writes only this
        ' calculation and the shared table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        ' The new row reaches eDSaveProjectParameters before WriteXml runs, so whatever that call
        ' sets is what gets saved.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
