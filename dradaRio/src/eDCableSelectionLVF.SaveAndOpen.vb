' Saves and reopens low-voltage cable selection calculations, each stored as a row of the "Cable
' Selection - LV System" table and keyed by Design ID. Saving runs only once ResultB.Tag reads
' "Calculated". It validates the project fields, then finds the matching row or adds a new one. It
' writes the form into that row through eDSaveProjectParameters, stores the table over the project
' connection and refreshes the saved list. Opening looks up the grid's current Design ID and loads
' that row back. Both handlers share dradaRioRecordRow as the row they work on.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports dradaRio.dradaRioGlobals
Imports dradaRio.dradaRioProjectManagement
Imports dradaRio.dradaRioModules
Imports dradaRio.dradaRioLicenseKey
Imports dradaRio.dradaRioMathLibrary
Imports dradaRio.dradaRioCustomFunctions
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports dradaRio.dradaRioSingleLineToGroundFaultF

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Main Tab: Project Operations & Data"
#Region "Project: Save Calculation - Main Tab"
    Private Sub SaveB_Click(sender As System.Object, e As System.EventArgs) Handles SaveB.Click
        ' Any tag other than "Calculated" means nothing new was calculated, so the save stops
        ' here.
        If ResultB.Tag <> "Calculated" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "No Change In Calculation. Data Is Already Saved !!!", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, FromLocationT, ToLocationT) = False Then
            Exit Sub
        End If
        ' The ID is upper-cased before the lookup, so the duplicate check and the stored row both
        ' use the upper-case form.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled for the filter syntax, so an ID such as A'1 becomes [Design
        ' ID]='A''1'.
        If dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?",
                              MessageBoxIcon.Question,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On overwrite the existing matching rows become the target, and only the first of
                ' them is written below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' dradaRioRecordRow is replaced by a one-element array holding the new row, which
            ' becomes the target.
            dradaRioRecordRow = New System.Data.DataRow() {dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Rows.Add()}
        End If
        ' Element 0 is either the first existing match or the newly added row.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        CableConfigurationG.ValuesPrimary.Description = "Design ID: " & DesignIDT.Text
        ' The row is filled before the table is stored, so the store includes the new values.
        dradaRioDataTableStore(dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System"), dradaRioProjectMDBConnection)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                       Nothing, Nothing, MessageBoxIcon.None)
        ' Retrieval runs after the store, so the saved list shows the new or overwritten design.
        eDProjectCalculationRetrieve()
    End Sub

#End Region
#Region "Project: Open Calculation - Main Tab"
    Private Sub OpenB_Click(sender As System.Object, e As System.EventArgs) Handles OpenB.Click
        If Not SavedDataGridT.SelectedRows.Count > 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The lookup uses CurrentRow, which the check above does not ensure is the same row as the
        ' selection.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' When no row matches, nothing is loaded, but the tab switch and enabling below still run.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub
#End Region
#End Region
End Class
