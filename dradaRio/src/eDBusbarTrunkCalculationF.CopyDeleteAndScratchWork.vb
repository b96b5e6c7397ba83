#Region " dradaRio Busbar Trunk Calculation "

Partial Public Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click

        '// Create Copy Of Project Calculation Data From SavedDataGridT 

        '// Check If Record Selected 
        If SavedDataGridT.SelectedRows.Count = 1 Then

            '// Copy Only Selected Calculation (Row) 
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, _
                        "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                        "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                        False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                '// Find Rows 
                Dim FoundRows As DataRow()
                ' A calculation can span several rows with the same Design ID, so every matching
                ' row is copied, not just the grid row.
                FoundRows = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' One random suffix from 100 to 999 is shared by every copied row, so all rows of
                ' the copy stay grouped under one new Design ID. For example, Rnd() = 0.5 gives
                ' 550, and ID "B1" becomes "B1550".
                Randomize()
                Dim ONum As Integer = Int(900 * Rnd() + 100)
                Do While dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & ONum & "'").Length > 0
                    ONum = Int(900 * Rnd() + 100)
                Loop
                ' Rows.Add() with no values appends a default row first. Its ItemArray is then
                ' overwritten with the source values, and only the Design ID is changed.
                For Each FoundRow In FoundRows

                    '// Save Project Parameters To Data Set 
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Rows.Add()}

                    '// Update Row Array 
                    dradaRioRecordRow(0).ItemArray = FoundRow.ItemArray.ToArray()

                    '// Update ID Number 
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & ONum

                Next

                '// Refresh Saved Data Grid 
                eDProjectCalculationRetrieve()

                '// Update Change On MainForm If Not All Data Is Saved 
                Me.Tag = "Data Modified"

            End If

        End If 'SavedDataGridT.SelectedRows.Count 


    End Sub

    ''' <summary>
    ''' Delete() marks rows that were already accepted as Deleted, and removes rows still in Added
    ''' state outright. The grid row is removed by hand because the grid is not re-read here.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        '// Check If Record Selected 
        If SavedDataGridT.SelectedRows.Count = 1 Then

            '// Ask Confirmation Before Project Deletion 
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, _
                        "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                        "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                        False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                '// Delete Row 
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

                '// Remove Calculation Rows 
                For I As Integer = 0 To dradaRioRecordRow.Length - 1

                    '// Remove Calculation Data From Data Set 
                    dradaRioRecordRow(I).Delete()

                Next

                '// Remove Calculation Row 
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))

                '// Update Project Update 
                Me.Tag = "Data Modified"

            End If

        Else

            '// No Calculation Selected 
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), _
                        "No Calculation To Delete !!!", _
                        MessageBoxIcon.Information, "Ok", _
                        "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub

    ''' <summary>
    ''' Only the first table is read; each of its rows is one load of the calculation. An empty file
    ''' or a missing table throws, and the Catch reports that as an invalid file.
    ''' </summary>
    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        '// New Data Set For Loaded File 
        Dim eDData As New System.Data.DataSet

        '// Get File Name From Open Project DLG 
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        '// Read Xml File Into DataSet To Populate Elements Into Project 
        Try

            '// Open Selected Project (Scratch Work) File. 
            Using eDXmlDataReader As New System.Xml.XmlTextReader(My.Forms.eDMainF.eDOpenDlg.Tag.ToString())
            ' Clearing the resolver stops the reader from fetching any external DTD or entity that
            ' the chosen file refers to, so loading reads only the file itself.
            eDXmlDataReader.XmlResolver = Nothing

            '// Load XML File Into DataSet 
            eDData.ReadXml(eDXmlDataReader)
            End Using

            '// Check If Loaded External Project File Table Name Is "Busbar Trunking Calculations" 
            If eDData.Tables(0).TableName = "Busbar Trunking Calculations" Then

                '// Open Project Properties: every stored load row, into an emptied load grid 
                LoadDataGridT.Rows.Clear()
                For Each eDDataRow As System.Data.DataRow In eDData.Tables(0).Rows
                    eDOpenProjectParameters(eDDataRow)
                Next

            Else 'eDData.Tables(0).TableName <> "Busbar Trunking Calculations"

                '// Not Supported Export Project File 
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, _
                                        "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                        "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                        False, Nothing, Nothing, MessageBoxIcon.None)
                ' Leaving here skips the success message and the tab switch, which must run only
                ' after a good load.
                Exit Sub

            End If 'eDData.Tables(0).TableName = 

        Catch ex As Exception

            '// Not Supported Export Project File 
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, _
                                    "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                    "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                    False, Nothing, Nothing, MessageBoxIcon.None)

            ' Same as above: a failed read must not fall through to the success message.
            Exit Sub

        End Try

        '// File Open Successfully 
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, _
                                "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                False, Nothing, Nothing, MessageBoxIcon.None)

        Me.TextExtra = ""
        '// Select "Filter" Tab Page 
        eDTabControl.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' An empty result from the dialog means it was cancelled. Otherwise the chosen path is kept in
    ''' the open dialog's Tag.
    ''' </summary>
    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        '// Save Project To External File 
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        '// Delete File If Exists 
        If IO.File.Exists(CType(My.Forms.eDMainF.eDOpenDlg.Tag, String)) = True Then

            '// Delete Existing File 
            IO.File.Delete(CType(My.Forms.eDMainF.eDOpenDlg.Tag, String))

            '// Create New File 
            IO.File.Create(CType(My.Forms.eDMainF.eDOpenDlg.Tag, String)).Close()

        Else

            '// Create New File 
            IO.File.Create(CType(My.Forms.eDMainF.eDOpenDlg.Tag, String)).Close()

        End If

        '// Rows Count 
        Dim RowCount As Integer = LoadDataGridT.Rows.Count - 1

        '// Separate Table For Scratch Work Rows 
        Dim eDSaveTable As System.Data.DataTable = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Clone()
        Dim eDSaveSet As New System.Data.DataSet(dradaRioProjectToolsDataSet.DataSetName)
        eDSaveSet.Tables.Add(eDSaveTable)

        '// Populate Project Title Block Information 
        For I As Integer = 0 To RowCount

            '// Save Project Parameters To Data Set 
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}

            '// Save Project Title Block 
            eDSaveProjectParameters(dradaRioRecordRow(0), I)

        Next 'Rows 

        '// Write External Calculation File 
        eDSaveTable.WriteXml(My.Forms.eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema, True)

        '// Update Change On MainForm If Not All Data Is Saved 
        Me.TextExtra = "" : Me.Tag = "Data Modified"

        '// Project Saved Successfully 
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, _
                         "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                         "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                         False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
#End Region
