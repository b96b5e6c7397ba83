' Copies, deletes, opens and saves lightning risk assessment records that live in the shared
' dataset table "Lightning Protection Risk Assessment IEC:62305". Copy and delete act on the one
' row selected in SavedDataGridT, find the matching table row by its Design ID, and mark the form
' Tag as "Data Modified". Open and save move a single row to or from an .eDx XML file. They go
' ahead only if dradaRioOpenSaveDLG returns a non-empty result, and they take the file path from
' eDMainF.eDOpenDlg.Tag. Field values are mapped by eDOpenProjectParameters and
' eDSaveProjectParameters.
Imports System.Windows.Forms
Imports System.Xml
Imports unvell.ReoGrid

Partial Public Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If (SavedDataGridT.SelectedRows.Count = 1) Then

            Randomize()
            ' Rnd gives a value in [0,1), so 900*Rnd()+100 lies in [100,1000) and Int truncates it
            ' to 100..999; for example, 0.5 gives 550.
            Dim dradaRioDuplicateID As Integer = Int((999 - 100 + 1) * Rnd() + 100)
            ' Draws new suffixes until the Design ID with the suffix appended (for example "A1"
            ' and 550 giving "A1550") is not already in the table; single quotes are doubled so
            ' the Select filter string stays valid.
            Do While dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioDuplicateID, "'", "''") & "'").Length > 0
                dradaRioDuplicateID = Int((999 - 100 + 1) * Rnd() + 100)
            Loop

            If (dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes) Then
                ' Adds an empty row first and wraps it in a one-element array, because
                ' dradaRioRecordRow is the shared DataRow array that the other handlers also fill.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Rows.Add()}
                ' The new row's Design ID is still empty, so this filter matches the original row,
                ' and all of its values are copied into the new row.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray.ToArray()
                ' Overwrites only the Design ID, so the copy differs from its source by the random
                ' suffix.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioDuplicateID
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If (SavedDataGridT.SelectedRows.Count = 1) Then
            If (dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes) Then
                ' Finds the table row with the selected Design ID; the first match is the one
                ' deleted.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed separately from the table row deletion.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            ' Reached whenever the selection is not exactly one row.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDOpenData As New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try

            ' Setting XmlResolver to Nothing stops the reader from resolving external resources
            ' named in the file.
            Using eDXmlDoc As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            eDXmlDoc.XmlResolver = Nothing
            eDOpenData.ReadXml(eDXmlDoc)
            End Using

            ' Only the first table and its first row are used; a missing file, bad XML, no tables
            ' or no rows all throw, and the Catch shows the same message as a wrong table name.
            If eDOpenData.Tables(0).TableName = "Lightning Protection Risk Assessment IEC:62305" Then
                eDOpenProjectParameters((eDOpenData.Tables(0).Rows(0)))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

        Catch ex As Exception

            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub

        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' These UI resets run only after a successful load, because every failure path exits
        ' early.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Either branch leaves an empty file at the path; Close releases the stream that Create
        ' returns so WriteXml can open the file.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If


        ' Clone copies only the schema, so the file holds just the current parameters and no
        ' stored records.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters((dradaRioRecordRow(0)))
        ' WriteXml writes only the row just added to the copy of the table.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
