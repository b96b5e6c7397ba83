' Copies, deletes, opens and saves busbar sizing calculations for this Krypton form. Copy and
' delete work on the "Panel Busbar Sizing Calculations - CU" table in the shared
' dradaRioProjectToolsDataSet. They find a row by the Design ID in the grid's current row, then
' set the form's Tag to "Data Modified". Open and save move one calculation to and from a
' standalone .eDx XML file. The dialog helper leaves that file's path in eDMainF.eDOpenDlg.Tag.
' Field values pass between the form and a row through eDOpenProjectParameters and
' eDSaveProjectParameters.
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator

Partial Public Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' The copy runs only when exactly one grid row is selected; the source is then found by
        ' the current row's Design ID.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value from 0 up to but not including 1, so this gives 100 to 999; for
            ' example 0.5 gives 550, turning ID "BB1" into "BB1550".
            Dim CopyNumber As Integer = Int(900 * Rnd() + 100)
            ' Draws a new suffix until no row has the candidate ID; single quotes are doubled
            ' because the ID sits inside a quoted Select filter.
            Do While dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & CopyNumber, "'", "''") & "'").Length > 0
                CopyNumber = Int(900 * Rnd() + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                ' The new row is added empty and filled afterwards; its empty Design ID keeps it
                ' out of the source lookup on the next line.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Rows.Add()}
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray
                ' The copied ItemArray still holds the source ID, so the ID must be replaced after
                ' the copy or both rows would share it.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & CopyNumber
                eDProjectCalculationRetrieve()

                Tag = "Data Modified"
            End If
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) _
                    = DialogResult.Yes Then
                ' Select returns an array, and element 0 is used, so the grid's ID must still
                ' exist in the table.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
                dradaRioRecordRow(0).Delete()
                ' Delete acts only on the data row, so the matching grid row is removed
                ' separately.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim ProjectToolsSet As New DataSet
        ' The helper returns an empty string when the user cancels; otherwise the chosen path is
        ' read from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDProjectFileReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver set, external references in the file are not fetched while reading.
            eDProjectFileReader.XmlResolver = Nothing
            ProjectToolsSet.ReadXml(eDProjectFileReader)
            End Using
            ' A file is accepted only if its first table has exactly this name, which the save
            ' handler's clone keeps; only row 0 is loaded.
            If ProjectToolsSet.Tables(0).TableName = "Panel Busbar Sizing Calculations - CU" Then
                eDOpenProjectParameters(ProjectToolsSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            ' Every failure, such as unreadable XML or a file with no tables or rows, shows the
            ' same message as a wrong table name.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        TextExtra = ""
        ' After a load, the first tab is shown and the results tab is enabled.
        eDTabControl.SelectedIndex = 0 : ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' The target file is emptied first, and the new file's handle is closed at once so
        ' WriteXml can open the path.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The file holds only this calculation, written from an empty copy of the table; the
        ' project's own table gets no row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Clone()
        Dim eDSaveRow As DataRow = eDSaveTable.Rows.Add() : eDSaveProjectParameters(eDSaveRow)
        ' Writing the table on its own gives the one-table file layout that the open handler
        ' checks.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = "" : Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub


End Class
