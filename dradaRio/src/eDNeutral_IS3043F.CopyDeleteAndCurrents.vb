' Copies and deletes saved calculations in the project dataset's "Neutral Earthing Conductor
' Sizing IS:3043" table, works out short-circuit and neutral currents for a pop-up picker, and
' opens or saves one calculation as an XML file. Copy, delete and save all pass rows through the
' shared dradaRioRecordRow array and set the form's Tag to "Data Modified". Picking a current runs
' from ShortCircuitCurrentT's button to CalculateBS and then the pop-up, whose two menu items
' write a result back into ShortCircuitCurrentT. Open and save both read the chosen path from
' eDMainF.eDOpenDlg.Tag, which dradaRioOpenSaveDLG is expected to set.
Partial Public Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click

        ' Copying needs exactly one selected grid row; otherwise it returns without any message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then

            Return

        End If

        ' The suffix is Int(900 * Rnd() + 100), so it is 100 to 999; for example, Rnd() = 0.5
        ' gives 550. The loop draws again while the source ID with that suffix already exists, and
        ' single quotes are doubled so an apostrophe in the ID cannot break the Select filter.
        Randomize()
        Dim eDCopySuffix As Integer = CInt(Int((900 * Rnd()) + 100))
        Do While dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDCopySuffix & "'").Length > 0
            eDCopySuffix = CInt(Int((900 * Rnd()) + 100))
        Loop

        ' The user confirms only after a free suffix is found; any answer other than Yes leaves
        ' the table unchanged.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> Windows.Forms.DialogResult.Yes Then Return

        ' Rows.Add() first appends an empty row. ItemArray then copies every column from the
        ' source row, and Design ID is overwritten, so "T1" with suffix 427 becomes "T1427".
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Rows.Add()}
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
        dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDCopySuffix

        eDProjectCalculationRetrieve()

        Tag = "Data Modified"

    End Sub

    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click

        ' Delete, unlike copy, tells the user when no single row is selected.
        If SavedDataGridT.SelectedRows.Count <> 1 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ElseIf dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

            ' The row is marked deleted in the dataset table, and the grid row is removed on its
            ' own at the next step, so the grid and the table stay in step.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            dradaRioRecordRow(0).Delete()

            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))

            Tag = "Data Modified"

        End If

    End Sub

    Private Sub ShortCircuitCurrentT_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortCircuitCurrentT.ButtonCustomClick

        ' ShowDialog throws on a form that is already visible, so the pop-up is hidden first.
        If eDPopUpForm.Visible = True Then eDPopUpForm.Hide()
        ' If the validity check fails, CalculateBS_Click returns early and the pop-up shows the
        ' values from the previous calculation.
        CalculateBS.PerformClick()
        eDPopUpForm.ShowDialog()

    End Sub

    Private Sub ShortCircuitCurrentT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortCircuitCurrentT.Leave

        eDPopUpForm.Hide()

    End Sub

    Private Sub CalculateBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateBS.Click

        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {TrkVARatingT, PercentageimpedanceT, PrimaryvoltageT, SecondaryvoltageT, UnbalancedAllowedT}) = False Then Return

        Dim A, AA, BB As Double
        ' A = kVA × 100 / (√3 × %Z). With 1000 and 5 this gives A ≈ 11547; divided by a voltage of
        ' 0.415 and by 1000, SCCurrentT is about 27.8.
        A = TrkVARatingT.Value * 100 / (Math.Sqrt(3) * PercentageimpedanceT.Value)
        ' AA and BB are rated currents on each side; with 1000 and 0.415, BB ≈ 1391, and 20
        ' percent unbalance gives a NeutralCurrentT of about 0.278.
        AA = TrkVARatingT.Value / (Math.Sqrt(3) * PrimaryvoltageT.Value)
        BB = TrkVARatingT.Value / (Math.Sqrt(3) * SecondaryvoltageT.Value)

        ' Only the exact text "Primary Voltage" selects the primary side; any other text uses the
        ' secondary voltage.
        If NeutralLoadOnT.Text = "Primary Voltage" Then
            SCCurrentT.Value = A / (PrimaryvoltageT.Value) / 1000
            NeutralCurrentT.Value = UnbalancedAllowedT.Value / 100 * AA / 1000
        Else
            SCCurrentT.Value = A / (SecondaryvoltageT.Value) / 1000
            NeutralCurrentT.Value = UnbalancedAllowedT.Value / 100 * BB / 1000
        End If

    End Sub

    Private Sub SCCurentTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCCurentTM.Click

        ' Both menu items write into ShortCircuitCurrentT, so that field takes either the fault
        ' current or the neutral current.
        ShortCircuitCurrentT.Value = SCCurrentT.Value
        eDPopUpForm.Hide()

    End Sub

    Private Sub NeutralCurrentTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeutralCurrentTM.Click

        ShortCircuitCurrentT.Value = NeutralCurrentT.Value
        eDPopUpForm.Hide()

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        Dim eDDataSet As New DataSet
        Dim eDXMLFileReader As Xml.XmlTextReader = Nothing

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Return

        Try
            eDXMLFileReader = New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external resources that the file refers
            ' to.
            eDXMLFileReader.XmlResolver = Nothing
            eDDataSet.ReadXml(eDXMLFileReader)
            ' Only the first table's name is checked. The last row is the one saved last; a file
            ' with no rows throws at Rows(...), and the Catch reports it as a wrong file.
            If eDDataSet.Tables(0).TableName = "Neutral Earthing Conductor Sizing IS:3043" Then
                eDOpenProjectParameters(eDDataSet.Tables(0).Rows(eDDataSet.Tables(0).Rows.Count - 1))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Return
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return
        Finally
            ' The Finally block closes the reader on every path, including the Returns inside Try
            ' and Catch.
            If eDXMLFileReader IsNot Nothing Then eDXMLFileReader.Close()
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' TextExtra is cleared and the first tab is shown only after a successful load.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Return

        ' The target ends up as an empty file before WriteXml writes to it, whether or not it
        ' existed.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The file gets a copy of the table's columns only, so it holds this calculation alone and
        ' the project's table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Clone()
        ' The clone holds this single row, which eDSaveProjectParameters fills. WriteXml stores
        ' the table name, which the open handler checks.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}

        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        TextExtra = ""
        ' Saving to a file still sets the form as modified, the same as copy and delete do.
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
