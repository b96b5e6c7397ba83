' Saves and reopens medium-voltage cable selection calculations as rows of the "Cable Selection -
' MV System" table, keyed by Design ID. Saving needs a fresh result and valid project details. It
' then overwrites the matching row after confirmation, or adds a new row, fills it, stores the
' table through the project database connection and calls eDProjectCalculationRetrieve. Opening
' loads the row whose Design ID is in the grid's current row. Both handlers share
' dradaRioRecordRow as the row holder.
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports System.Linq
Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Save and Open Calculations"
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' Any Tag other than "Calculated" means there is no new result to save, so nothing is
        ' written.
        If ResultB.Tag <> "Calculated" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "No Change In Calculation. Data Is Already Saved !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, FromLocationT, ToLocationT) Then Exit Sub
        ' Upper-casing before the lookup means the stored key and the duplicate check use the same
        ' text; "mv-01" is saved as "MV-01".
        DesignIDT.Text = DesignIDT.Text.ToUpper()

        ' Single quotes are doubled so an ID such as A'1 becomes A''1 and does not break the
        ' filter expression.
        If dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID " & " [" & DesignIDT.Text & "] " & " Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add with no values appends an empty row. Wrapping it in an array lets the code
            ' below take element 0 just as it does with a Select result.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Rows.Add}
        End If

        eDSaveProjectParameters(dradaRioRecordRow(0))
        CableConfigurationG.ValuesPrimary.Description = "Design ID: " & DesignIDT.Text
        dradaRioDataTableStore(dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System"), dradaRioProjectMDBConnection)
        TextExtra = "" : Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        eDProjectCalculationRetrieve()
    End Sub
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The key comes from CurrentRow, not from the selected rows counted above.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' When no row matches, nothing is loaded, but the tab switch below still runs.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))

        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True : SavedTabT.Enabled = True

    End Sub
#End Region
End Class
