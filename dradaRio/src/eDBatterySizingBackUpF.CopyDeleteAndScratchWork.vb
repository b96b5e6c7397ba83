' Handles the copy, delete, open and save buttons for battery sizing backups. Copy and delete act
' on the rows of the shared "Battery Sizing-BackUp" table whose Design ID matches the one row
' selected in SavedDataGridT, and both set the form's Tag to "Data Modified". Open and save move
' one calculation between BatteryDataGridT and an .eDx XML file, with eDOpenProjectParameters and
' eDSaveProjectParameters handling each data row. Both file handlers read the chosen path from the
' Tag of eDMainF.eDOpenDlg once dradaRioOpenSaveDLG returns a non-empty result.
Imports eDGridViewFilterControl
Imports eDGridViewFilterControl.eDDataGridViewFilterControl

Partial Public Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click

        ' Runs only when exactly one grid row is selected, but the Design ID itself is read from
        ' CurrentRow.
        If SavedDataGridT.SelectedRows.Count = 1 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" &
                           SavedDataGridT.CurrentRow.Cells("DesignID").Value,
                                  MessageBoxIcon.Information, "NoOk", "Yes", "No",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                ' Single quotes are doubled so an ID such as A'1 stays a valid filter literal, and
                ' every backup row under that Design ID is collected, since the filter may match
                ' several rows.
                Dim dradaRioCopyRow As DataRow() = dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Rnd() returns a value in [0, 1), so this gives 100 to 999; for example, 0.5
                ' gives 900 * 0.5 + 100 = 550. It is drawn once, so every copied row shares one
                ' new ID; it is drawn again while that ID already exists.
                Randomize()
                Dim dradaRioRandomNumber As Integer = Int((999 - 100 + 1) * Rnd() + 100)
                ' The candidate ID is the old ID with the number appended as text, so Design ID
                ' "B7" with 550 tests "B7550".
                Do While dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & dradaRioRandomNumber).Replace("'", "''") & "'").Length > 0
                    dradaRioRandomNumber = Int((999 - 100 + 1) * Rnd() + 100)
                Loop
                ' Select returned a fixed array, so the rows added inside this loop are never
                ' visited by it.
                For Each dradaRioRow As DataRow In dradaRioCopyRow

                    ' Rows.Add() with no values appends a blank row; its fields are then
                    ' overwritten with the source row's values before the Design ID is replaced.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Rows.Add()}
                    dradaRioRecordRow(0).ItemArray = dradaRioRow.ItemArray.ToArray
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioRandomNumber
                Next

                eDProjectCalculationRetrieve()

                Me.Tag = "Data Modified"
            End If
        End If


    End Sub

    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click

        ' Any selection other than exactly one row, including several rows, falls through to the
        ' message in the Else branch.
        If SavedDataGridT.SelectedRows.Count = 1 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?",
                                  MessageBoxIcon.Question, "NoOk", "Yes", "No",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                ' The matching rows are kept in the shared dradaRioRecordRow field, using the same
                ' quote escaping as the copy handler.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

                For inty As Integer = 0 To dradaRioRecordRow.Length - 1
                    ' DataRow.Delete marks each row as deleted, or removes it at once if it was
                    ' added and never accepted. A default Select no longer returns such rows.
                    dradaRioRecordRow(inty).Delete()
                Next

                ' The grid row is removed separately from the table rows, so the view matches the
                ' table without a reload.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"

            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!",
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None)
        End If


    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDOpenProjectDataSet As New DataSet
        ' An empty return ends the handler before any file is touched.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |",
                         "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            Using fs As New System.Xml.XmlTextReader(My.Forms.eDMainF.eDOpenDlg.Tag.ToString)
                ' With no resolver, external DTDs and entities named in the file are not fetched
                ' while parsing.
                fs.XmlResolver = Nothing
                eDOpenProjectDataSet.ReadXml(fs)
            End Using

            ' Only the first table's name is checked. A file that yields no tables makes Tables(0)
            ' throw, which the Catch below turns into the same message.
            If eDOpenProjectDataSet.Tables(0).TableName = "Battery Sizing-BackUp" Then
                ' The grid is cleared before eDOpenProjectParameters is given each row of the file
                ' in order.
                BatteryDataGridT.Rows.Clear()

                For Y As Integer = 0 To eDOpenProjectDataSet.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(eDOpenProjectDataSet.Tables(0).Rows(Y))
                Next
                Me.TextExtra = ""
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!",
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

        Catch ex As Exception
            ' Any read or parse failure, including one raised while rows are being loaded, shows
            ' the same message as a wrong table name.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!",
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        ' Reached only on success, since both failure paths exit above.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!",
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None)

        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True


    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |",
                         "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' An existing file is deleted and recreated empty. Close releases the stream that
        ' File.Create returns, so WriteXml can open the path afterwards.
        If System.IO.File.Exists(My.Forms.eDMainF.eDOpenDlg.Tag) Then
            System.IO.File.Delete(My.Forms.eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(My.Forms.eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(My.Forms.eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' Adds one backup row per sizing row to an empty clone of the shared table, so the file
        ' holds only this calculation and nothing is added to the project data.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp").Clone()
        ' Each new row is passed, with the index of its grid row, to eDSaveProjectParameters.
        For Creationpoint As Integer = 0 To BatteryDataGridT.Rows.Count - 1

            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), Creationpoint)
        Next

        ' The clone keeps the table name "Battery Sizing-BackUp", which is the name
        ' eDOpenProject_Click checks when the file is read back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!",
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo",
                                  "NoCancel", "NoClose", "NoRetry",
                                  "NoRadioButton",
                                  "NoCommandButton",
                                  "NoCheckBox", False,
                                  Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
