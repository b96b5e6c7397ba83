' Handles three buttons on this earthing conductor sizing form: deleting a saved calculation from
' the project table, and opening or saving one calculation as a standalone scratch-work file.
' Delete and save both use the shared dradaRioRecordRow array and set the form's Tag to "Data
' Modified". Open and save call dradaRioOpenSaveDLG first and then read the file path from
' eDMainF.eDOpenDlg.Tag. They pass a row to eDOpenProjectParameters or eDSaveProjectParameters to
' move values between that row and the form.
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDPECS_IEE1991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Deleteb_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        ' The delete goes ahead only when exactly one grid row is selected. No selection or
        ' several selected rows both show the same message.
        If SavedDataGridT.SelectedRows.Count = 1 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = System.Windows.Forms.DialogResult.Yes Then

                ' Single quotes in the Design ID are doubled so that an ID such as O'Neil does not
                ' break the quoted Select filter expression.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                ' The table row is marked deleted and the grid row is removed as well, so the grid
                ' and the data set stay in step.
                dradaRioRecordRow(0).Delete()
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"

            End If
        Else

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDOpenProjectDataSet As New DataSet

        ' An empty return from the dialog means no file was picked, so nothing is read.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            Using eDXmlTextReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' DTD processing is turned off and the resolver is cleared, so reading the file does
            ' not fetch external resources.
            eDXmlTextReader.DtdProcessing = Xml.DtdProcessing.Prohibit
            eDXmlTextReader.XmlResolver = Nothing
            eDOpenProjectDataSet.ReadXml(eDXmlTextReader)
            End Using
            ' Only the first table's name is checked, and only its last row, the one added by the
            ' save, is loaded. Any earlier rows in the file are ignored.
            If eDOpenProjectDataSet.Tables(0).TableName = "Protective Earthing Conductor Sizing IEE" Then
                ' If the table has no rows, Rows.Count - 1 is -1 and the lookup throws. The Catch
                ' below then reports the file as invalid.
                eDOpenProjectParameters(eDOpenProjectDataSet.Tables(0).Rows(eDOpenProjectDataSet.Tables(0).Rows.Count - 1))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any read or load failure shows the same message as a file with the wrong table.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' After a successful load, TextExtra is cleared and the first tab is shown.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' Any existing file at the path is replaced by an empty one before the table is written.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The row goes into a copy of the table's layout, so the file holds this calculation alone
        ' and the project's table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Clone()
        ' Rows.Add with no arguments adds a default row. It is wrapped in a one-element array so
        ' the helper sees it as dradaRioRecordRow(0), as the delete path does.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' The open handler accepts this file only if its first table has this table name.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
