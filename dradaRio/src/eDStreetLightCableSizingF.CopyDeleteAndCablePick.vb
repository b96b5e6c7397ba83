' Handles copying and deleting saved calculations, picking a cable from the library, and saving or
' opening scratch-work calculation files for the street light cable sizing form. Copy and delete
' act on every row of the shared "Street Light Cable Selection" table whose Design ID matches the
' selected row of the saved grid, then set the form Tag to "Data Modified". Cable picking copies
' the selected library row into the cable fields and closes the popup. Save and open read the
' chosen path from eDMainF.eDOpenDlg.Tag after dradaRioOpenSaveDLG returns a non-empty result,
' writing or replaying one table row per pole.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.Data.OleDb
Imports System.Xml
Imports System.Data.DataTable
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports eDGridViewFilterControl
Imports System.IO


Partial Public Class eDStreetLightCableSizingF
    Inherits KryptonForm

    ''' <summary>
    ''' Duplicates every table row of the selected design under a new ID made by appending a random
    ''' three-digit number to the old one, so "D7" with 482 becomes "D7482".
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As System.EventArgs) Handles CreateCopyB.Click

        If (SavedDataGridT.SelectedRows.Count = 1) Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                ' Single quotes are doubled so the ID can sit inside the quoted literal of the
                ' DataTable Select filter.
                Dim eCopySelect = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

                Randomize()
                ' Rnd gives a value in [0,1), so 900 * Rnd + 100 truncates to 100 through 999; for
                ' example, Rnd = 0.5 gives 550.
                Dim eDesignID As Integer = Int((999 - 100 + 1) * Rnd() + 100)
                ' A new number is drawn until the combined ID matches no existing row, so a copy
                ' never merges into another design.
                Do While dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDesignID).Replace("'", "''") & "'").Length > 0
                    eDesignID = Int((999 - 100 + 1) * Rnd() + 100)
                Loop

                ' eCopySelect is a fixed array taken before the loop, so rows added here are not
                ' copied again.
                For Each Rows As DataRow In eCopySelect
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Rows.Add()}
                    ' The blank added row takes all column values of the source, and then only its
                    ' Design ID is replaced.
                    dradaRioRecordRow(0).ItemArray = Rows.ItemArray
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDesignID
                Next
                ' Runs only after all copies are in the table.
                eDProjectCalculationRetrieve()
                Me.Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes every table row of the selected design, then removes that row from the saved grid
    ''' directly.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As System.EventArgs) Handles DeleteB.Click
        If (SavedDataGridT.SelectedRows.Count = 1) Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Select returned an array, so calling Delete on its rows does not change the
                ' collection being walked.
                For nDeleteRow As Integer = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(nDeleteRow).Delete()
                Next
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows.Item(0))
                Me.Tag = "Data Modified"
            End If
        Else
            ' Reached when no row, or more than one row, is selected in the saved grid.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Copies the first selected library row into the cable fields. DBNull text columns become
    ''' Nothing, and DBNull resistance, reactance or impedance become 0.001 Ohm/km instead of zero.
    ''' </summary>
    Private Sub eDSelectB_Click()
        If CableDataGridT.RowCount > 0 Then
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Phase Conductor Size (sq mm)").Value) Then
                CableSizeT = CableDataGridT.SelectedRows(0).Cells.Item("Phase Conductor Size (sq mm)").Value
            Else
                CableSizeT = Nothing
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Insulation Type").Value) Then
                CableTypeT = CableDataGridT.SelectedRows(0).Cells.Item("Insulation Type").Value
            Else
                CableTypeT = Nothing
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Phase Conductor Material").Value) Then
                CableMaterialT = CableDataGridT.SelectedRows(0).Cells.Item("Phase Conductor Material").Value
            Else
                CableMaterialT = Nothing
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Cores").Value) Then
                CableCoreT = CableDataGridT.SelectedRows(0).Cells.Item("Cores").Value
            Else
                CableCoreT = Nothing
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("ARMOUR").Value) Then
                CableArmouredT = CableDataGridT.SelectedRows(0).Cells.Item("ARMOUR").Value
            Else
                CableArmouredT = Nothing
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Voltage Rating (kV)").Value) Then
                CableVoltageT = CableDataGridT.SelectedRows(0).Cells.Item("Voltage Rating (kV)").Value
            Else
                CableVoltageT = Nothing
            End If

            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value) Then
                CableResistanceT.Value = CableDataGridT.SelectedRows(0).Cells.Item("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value
            Else
                CableResistanceT.Value = 0.001
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value) Then
                CableReactanceT.Value = CableDataGridT.SelectedRows(0).Cells.Item("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value
            Else
                CableReactanceT.Value = 0.001
            End If
            If Not IsDBNull(CableDataGridT.SelectedRows(0).Cells.Item("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value) Then
                CableImpedanceT.Value = CableDataGridT.SelectedRows(0).Cells.Item("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value
            Else
                CableImpedanceT.Value = 0.001
            End If
            ' For example, voltage 1.1, cores 4, size 16, material Cu, type XLPE and armour SWA
            ' give "1.1 Volts 4 x 16 sqmm Cu(XLPE)(SWA)".
            CableSelectionG.ValuesPrimary.Description = CableVoltageT & " Volts " & CableCoreT & " x " & CableSizeT & " sqmm " & CableMaterialT & "(" & CableTypeT & ")(" & CableArmouredT & ")"
            ' Closes the popup through its own close button, so whatever that button's handler
            ' does also runs.
            eDSelectCablePopUp.eDCloseB.PerformClick()
        Else
            CableSelectionG.ValuesPrimary.Description = "[Cable Not Selected]"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Configuration", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select From Library", Nothing, MessageBoxIcon.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons, so only the text box of the checked mode is enabled and the
    ''' other button is cleared. Clearing it raises this handler again, but by then only one button
    ''' is checked, so nothing changes further.
    ''' </summary>
    Private Sub VoltageDropRoadLengthRB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VoltageDropRoadLengthRB.CheckedChanged, RoadLengthForVoltDropRB.CheckedChanged
        If VoltageDropRoadLengthRB.Checked Then
            RoadLengthForVoltDropRB.Checked = False
            RoadLengthForVoltageDropTT.Enabled = False
            VoltDropForRoadLengthTT.Enabled = True
        End If
        If RoadLengthForVoltDropRB.Checked Then
            VoltageDropRoadLengthRB.Checked = False
            VoltDropForRoadLengthTT.Enabled = False
            RoadLengthForVoltageDropTT.Enabled = True
        End If
    End Sub

    Private Sub eDSelectCableB_Click(sender As Object, e As System.EventArgs) Handles eDSelectCableB.Click
        ' ShowDialog throws on a form that is already visible, so the popup is hidden first.
        If eDSelectCablePopUp.Visible Then eDSelectCablePopUp.Hide()
        eDSelectCablePopUp.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Clears both the grid's column filter and the library table's view filter, so the full LV
    ''' cable list shows again.
    ''' </summary>
    Private Sub eDFilterB_Click()
        CableDataGridT.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = String.Empty
    End Sub


    Private Sub eDOpenProject_Click(sender As Object, e As System.EventArgs) Handles eDOpenProject.Click

        Dim eDCalculationSet As New DataSet
        ' An empty result means the dialog was cancelled.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using ProjectReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, external resources the file refers to are not fetched while it is
            ' read.
            ProjectReader.XmlResolver = Nothing
            eDCalculationSet.ReadXml(ProjectReader)
            End Using
            ' A file is accepted only when its first table is named "Street Light Cable
            ' Selection". Unreadable XML, or a file with no tables, fails at ReadXml or Tables(0)
            ' and is reported by the Catch block with the same message.
            If Not eDCalculationSet.Tables(0).TableName = "Street Light Cable Selection" Then
                Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            Else
                ' Cleared first so that poles already shown are not mixed with the rows of the
                ' file being loaded.
                PoleDataGridTT.Rows.Clear()
                For nCount = 0 To (eDCalculationSet.Tables(0).Rows.Count - 1)
                    Call eDOpenProjectParameters(eDCalculationSet.Tables(0).Rows(nCount))
                Next
            End If
        Catch ex As Exception
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' Reached only after a successful load. It then returns the form to the first tab and
        ' enables the results tab.
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' An existing file is deleted and recreated empty, so the target exists and holds nothing
        ' before WriteXml fills it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' One new row per pole grid row is added to an empty copy of the table, so the file holds
        ' only this calculation and the project's table is left as it is.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Clone()
        ' Each pole grid row gets its own table row, and its index tells eDSaveProjectParameters
        ' which pole to record.
        For nCount = 0 To PoleDataGridTT.Rows.Count - 1
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            Call eDSaveProjectParameters(dradaRioRecordRow(0), nCount)
        Next
        ' WriteXml writes the cloned table under the name "Street Light Cable Selection", which is
        ' the name the open routine checks for.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        ' The Tag is set to "Data Modified" after saving, just as it is after a copy or a delete.
        Me.Tag = "Data Modified"
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub


End Class
