' Fills two cable slots on a parallel-cable form and saves or opens that form's inputs as an XML
' scratch-work file. A pick copies the selected grid row's conductor size, impedance and one
' current rating into slot 1 or slot 2, depending on which toggle is checked; the rating column
' depends on the installation method. Both the pick handler and the close handler clear the grid
' filter and the "Cable Data LV" view filter and uncheck both toggles. Opening reads a file into a
' fresh DataSet and loads its first row. Saving clones the project table's schema, fills one row
' and writes it out.
Imports System.Xml
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Needs at least one selected grid row, since SelectedRows(0) is read with no check. Slot 1
    ''' wins if both toggles are checked. If neither is checked, nothing is copied, but both toggles
    ''' are still reset at the end.
    ''' </summary>
    Private Sub eDSelectCableB_Click(sender As Object, e As EventArgs)
        If SelectCable1BS.Checked = ButtonCheckState.Checked Then
            CB1CablesizeT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value
            ' Only "Ground", "Duct" and "Air" are matched; any other text leaves the slot's rated
            ' current at its previous value while size and impedance still change.
            Select Case InstalationMethodT.Text
                Case "Ground"
                    CB1RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating in Ground (Amp)").Value
                Case "Duct"
                    CB1RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating in Duct (Amp)").Value
                Case "Air"
                    CB1RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating In Air (Amp)").Value
            End Select
            CB1CableImpedanceT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value

            ' Clearing both the grid filter and the view's RowFilter means the next pick starts
            ' from the full cable list.
            eDSelectDataGrid.ClearFilter(True, Nothing)
            dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = String.Empty
            eDPopUpForm.Hide()
        ElseIf SelectCable2BS.Checked = ButtonCheckState.Checked Then
            CB2CablesizeT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value
            Select Case InstalationMethodT.Text
                Case "Ground"
                    CB2RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating in Ground (Amp)").Value
                Case "Duct"
                    CB2RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating in Duct (Amp)").Value
                Case "Air"
                    CB2RatedCurrentT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Current Rating In Air (Amp)").Value
            End Select
            CB2CableImpedanceT.Value = eDSelectDataGrid.SelectedRows(0).Cells("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value

            eDSelectDataGrid.ClearFilter(True, Nothing)
            dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = String.Empty
            eDPopUpForm.Hide()
        End If
        ' Both toggles are reset unconditionally, so the next pick must check one again before a
        ' slot is filled.
        SelectCable1BS.Checked = ButtonCheckState.Unchecked
        SelectCable2BS.Checked = ButtonCheckState.Unchecked

    End Sub

    ''' <summary>
    ''' Leaves slot values untouched and only restores the unfiltered list and unchecked toggles,
    ''' matching the reset the pick handler does.
    ''' </summary>
    Private Sub eDCloseB_Click(sender As Object, e As EventArgs)
        SelectCable1BS.Checked = ButtonCheckState.Unchecked
        SelectCable2BS.Checked = ButtonCheckState.Unchecked
        eDSelectDataGrid.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = String.Empty
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDDataSet As New DataSet
        ' An empty return means the dialog was cancelled; otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDStreamReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external DTDs or entities referenced by
            ' the file.
            eDStreamReader.XmlResolver = Nothing
            eDDataSet.ReadXml(eDStreamReader)
            End Using
            ' Any failure inside the Try, such as no table, no row or malformed XML, reaches the
            ' Catch and shows the same not-a-calculation message. So the success message below
            ' appears only after a row was loaded.
            If eDDataSet.Tables(0).TableName = "Parallel Operation Of Cables" Then
                eDOpenProjectParameters(eDDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' An existing file is deleted and recreated empty, so WriteXml replaces its contents
        ' rather than mixing with old data.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The row is filled in an empty copy of the table, so the file holds only this calculation
        ' and the project's table is left as it is.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Clone()
        ' The new row is kept in dradaRioRecordRow as a one-element array, and element 0 is what
        ' eDSaveProjectParameters fills.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

End Class
