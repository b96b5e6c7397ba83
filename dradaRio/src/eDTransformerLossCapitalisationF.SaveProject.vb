' Saves the transformer loss capitalisation grid to a project file. A dialog helper supplies the
' path, read here from the main form's open dialog Tag; the file is recreated empty, each grid row
' is copied through eDSaveProjectParameters into a clone of the shared table, and the table is
' written as XML with its schema before the form is flagged and a confirmation shown.
Imports System.IO
Imports System
Imports Microsoft.VisualBasic
Imports System.XML
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ControlChars
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports eDGridViewFilterControl.eDGridViewFilterControl.eDGridViewFilterControl
Imports unvell.ReoGrid
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Navigator
Imports eDPropertyGrid.eDPropertyGrid
Imports ComponentFactory.Krypton.Docking
Imports System.Reflection.Assembly
Imports System.Reflection.Emit
Imports ComponentFactory.Krypton.Ribbon
Imports Telerik.WinControls.UI
Imports eDAnimations.eDAnimations
Imports ComponentFactory.Krypton.Workspace
Imports eDControlTreeView.eDControlTreeView
Imports DevComponents.AdvTree
Imports eDCrypt.eDCrypt
Imports Newtonsoft.Json
Imports eDTreeColumnView.eDTreeColumnView
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Utilities
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class eDTransformerLossCapitalisationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    Private Sub eDSaveProject_Click(sender As System.Object, e As System.EventArgs) Handles eDSaveProject.Click

        ' An empty string from the dialog helper ends the save before any file is touched.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Both branches leave an empty file, and Create's stream is closed at once so WriteXml can
        ' open the same path.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' One new row is added per grid row to an empty copy of the shared table and filled from
        ' grid row I. An empty grid adds none.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Clone()
        For I = 0 To LoadDataGT.Rows.Count - 1 Step 1
            ' The new row is held as a one-element array in the shared dradaRioRecordRow field,
            ' and its element 0 is filled.
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), I)
        Next

        ' WriteXml writes only the rows added above.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)
        ' These run only after WriteXml has finished.
        TextExtra = ""
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub


End Class
