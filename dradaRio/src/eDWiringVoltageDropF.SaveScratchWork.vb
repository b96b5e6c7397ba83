Imports eDCrypt.Cryptography
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Imports System.Reflection.Assembly

Imports dradaRio.dradaRioGlobals
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb

Partial Public Class eDWiringVoltageDropF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


#Region "SAVE PROJECT CALCULATIONS"

    ''' <summary>
    ''' An empty result from the dialog means the user cancelled, and nothing is written.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click

        'Cancel Button Pressed
        If (dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "") Then Exit Sub
        ' Any existing file at the chosen path is deleted and an empty one created before the XML
        ' is written.
        If (System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        'Save Project Parameters
        ' The row is filled in an empty copy of the table, so the file holds only this calculation
        ' and the project's table is left as it is.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

#End Region

End Class
