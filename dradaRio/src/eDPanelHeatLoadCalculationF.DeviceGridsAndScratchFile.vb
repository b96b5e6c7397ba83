' Keeps a panel's device list and its total heat load, works out how many exhaust fans are needed,
' and saves or opens the calculation as an .eDx XML file. Devices are picked in a popup grid and
' copied into eDDeviceDataTable, the table behind the device grid. Each device's heat is quantity
' × power loss per phase × phase count. After any add, edit or delete, the panel total is cleared
' and summed again over every grid row. Saving writes one row per device into a table named "Panel
' Heat Load Calculations", and opening accepts only a file whose first table has that name.
Partial Public Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies only the first selected library device into the table. The record is found by its
    ''' PID, not by grid position.
    ''' </summary>
    Private Sub eDSelectB_Click()

        If (DeviceHeatLoadGD.SelectedRows.Count > 0) Then

            ' The PID filter may match several records, but only the first match at index 0 is
            ' imported.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Device Heat Load Data").Select("PID=" & DeviceHeatLoadGD.SelectedRows(0).Cells("PID").Value)
            eDDeviceDataTable.ImportRow(dradaRioRecordRow(0))
            ' ImportRow appends the record, so index Count - 1 is the row just added. Quantity and
            ' the total are written onto that copy, not onto the library record.
            eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Quantity") = QuantityT.Text
            ' For example, a quantity of 4 at 2.5 W per phase with 3 phases gives 4 × 2.5 × 3 = 30
            ' W.
            eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Total Heat Dissipated (Watt)") = QuantityT.Text * eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Power Loss / Phase (Watt)") * eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Phase")

        End If

        ' The total is rebuilt from zero over every row rather than adding the new device's watts,
        ' so it always matches the grid.
        If (DevicePowerLossCalculationGD.Rows.Count > 0) Then

            DevicePowerLossCalculationGD.Refresh()
            TotalPowerDissipatedInsidePanelT.Value = 0
            ' These formats show two decimals. They are set again on each add.
            DevicePowerLossCalculationGD.Columns("Resistance/Power Loss Per Phase").DefaultCellStyle.Format = "########0.00"
            DevicePowerLossCalculationGD.Columns("Power Loss / Phase (Watt)").DefaultCellStyle.Format = "########0.00"
            DevicePowerLossCalculationGD.Columns("Total Heat Dissipated (Watt)").DefaultCellStyle.Format = "### ### ##0.00"
            For eDDeviceIndex = 0 To DevicePowerLossCalculationGD.RowCount - 1
                TotalPowerDissipatedInsidePanelT.Value += DevicePowerLossCalculationGD.Rows(eDDeviceIndex).Cells("Total Heat Dissipated (Watt)").Value
            Next

            ' The popup closes after a device has been added, ready for the next Add or Select
            ' click.
            eDPowerLossPopUp.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Works out the edited device's total again. The row index comes from the first selected cell
    ''' and is used directly as a table row index, so grid rows and table rows must stay in the same
    ''' order.
    ''' </summary>
    Private Sub DevicePowerLossGrid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DevicePowerLossCalculationGD.CellValueChanged

        If (DevicePowerLossCalculationGD.Rows.Count > 0) Then

            ' An empty cell only brings up a prompt. The row total and the panel total keep their
            ' old values.
            If (DevicePowerLossCalculationGD.SelectedCells(0).Value Is Nothing) Then

                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter Data", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

            Else

                eDDeviceDataTable.Rows(DevicePowerLossCalculationGD.SelectedCells(0).RowIndex).Item("Total Heat Dissipated (Watt)") = (eDDeviceDataTable.Rows(DevicePowerLossCalculationGD.SelectedCells(0).RowIndex).Item("Quantity") * eDDeviceDataTable.Rows(DevicePowerLossCalculationGD.SelectedCells(0).RowIndex).Item("Power Loss / Phase (Watt)") * eDDeviceDataTable.Rows(DevicePowerLossCalculationGD.SelectedCells(0).RowIndex).Item("Phase"))

                ' Commits the new total before the grid is redrawn and summed.
                eDDeviceDataTable.AcceptChanges()
                DevicePowerLossCalculationGD.Refresh()
                TotalPowerDissipatedInsidePanelT.Value = 0

                ' Summing from zero means an edit replaces the old row value and is never counted
                ' twice.
                For eDDeviceIndex = 0 To DevicePowerLossCalculationGD.RowCount - 1
                    TotalPowerDissipatedInsidePanelT.Value += DevicePowerLossCalculationGD.Rows(eDDeviceIndex).Cells("Total Heat Dissipated (Watt)").Value
                Next

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the unit for the device picked in the library grid, so the user knows what the
    ''' quantity is counted in.
    ''' </summary>
    Private Sub eDDeviceHeatLoadData_SelectionChanged(sender As Object, e As EventArgs) Handles DeviceHeatLoadGD.SelectionChanged

        If (DeviceHeatLoadGD.SelectedRows.Count > 0) Then

            ' The unit is read from the selected grid row itself, so a sorted or filtered device
            ' list still shows the picked device's unit.
            QuantityUnitT.Text = DeviceHeatLoadGD.SelectedRows(0).Cells("Unit for Quantity").Value

        End If

    End Sub

    Private Sub DevicePowerLossGrid_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DevicePowerLossCalculationGD.UserDeletedRow

        ' AcceptChanges drops the row the user deleted from the table. Row counts and the loop
        ' below then see only the remaining rows. The Delete button calls this too, and the
        ' total goes to 0 when the last device is gone.
        eDDeviceDataTable.AcceptChanges()
        DevicePowerLossCalculationGD.Refresh()
        TotalPowerDissipatedInsidePanelT.Value = 0

        If (eDDeviceDataTable.Rows.Count > 0) Then

            ' The loop runs over the table's row count but reads grid cells, which relies on both
            ' holding the same rows after AcceptChanges.
            For eDDeviceIndex = 0 To eDDeviceDataTable.Rows.Count - 1
                TotalPowerDissipatedInsidePanelT.Value += DevicePowerLossCalculationGD.Rows(eDDeviceIndex).Cells("Total Heat Dissipated (Watt)").Value
            Next

        End If

    End Sub

    ''' <summary>
    ''' Removes only the grid's current row, and only when the grid has rows.
    ''' </summary>
    Private Sub eDDeleteB_Click(sender As Object, e As EventArgs) Handles eDDeleteB.Click

        If (DevicePowerLossCalculationGD.Rows.Count > 0) Then

            ' The device is deleted from the bound table. A removal made in code raises no
            ' UserDeletedRow, so its handler is called here to drop the row and total again.
            CType(DevicePowerLossCalculationGD.CurrentRow.DataBoundItem, DataRowView).Delete()
            DevicePowerLossGrid_UserDeletedRow(DevicePowerLossCalculationGD, Nothing)

        End If

    End Sub

    ''' <summary>
    ''' Updates the fan count each time a different fan is selected.
    ''' </summary>
    Private Sub ExhaustFanGD_SelectionChanged(sender As Object, e As EventArgs) Handles ExhaustFanGD.SelectionChanged

        If (ExhaustFanGD.SelectedRows.Count > 0) Then

            ' Fans needed is the required airflow divided by the selected fan's rated flow,
            ' rounded up. For example, 950 m³/h with a 400 m³/h fan gives 2.375, so 3 fans. The
            ' flow is read from the selected grid row itself, so a sorted or filtered fan list
            ' still gives the picked fan's flow.
            NoOfFansRequiredT.Text = Math.Ceiling(AirflowrateRequiredMtrTT.Value / ExhaustFanGD.SelectedRows(0).Cells("Rated Flow (m³/h)").Value)

        End If

    End Sub

    ''' <summary>
    ''' Both buttons open the same device popup. Show(Me) gives it this form as owner.
    ''' </summary>
    Private Sub eDSelectDataBB_Click(sender As Object, e As EventArgs) Handles eDSelectDataBB.Click, eDAddB.Click

        eDPowerLossPopUp.Show(Me)
        eDPowerLossPopUp.Refresh()

    End Sub

    ''' <summary>
    ''' The popup is also hidden when the focus leaves DevicePowerLossG.
    ''' </summary>
    Private Sub eDAddDevicePowerLossDataHG_Leave(sender As Object, e As EventArgs) Handles DevicePowerLossG.Leave

        eDPowerLossPopUp.Hide()

    End Sub

#Region "Save and Open Scratch Work Calculation Files, *.eDx"

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click

        Dim eDOpenDataSet As New DataSet

        ' An empty return means the dialog was cancelled. Otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then

            Exit Sub

        Else

            Try

                Using eDXReader As New System.Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                    ' With no resolver, external resources referenced in the XML are not fetched
                    ' while it is read.
                    eDXReader.XmlResolver = Nothing
                    eDOpenDataSet.ReadXml(eDXReader)
                End Using

                ' Only the first table is checked and loaded. Its name must match the table that
                ' save writes.
                If eDOpenDataSet.Tables.Item(0).TableName = "Panel Heat Load Calculations" Then

                    ' Clearing first means an opened file replaces the current device list and is
                    ' not appended to it.
                    eDDeviceDataTable.Rows.Clear()

                    For eDRowIndex = 0 To eDOpenDataSet.Tables.Item(0).Rows.Count - 1

                        eDOpenProjectParameters(eDOpenDataSet.Tables.Item(0).Rows(eDRowIndex))

                    Next
                    TextExtra = ""

                Else

                    dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub

                End If

            Catch ex As Exception

                ' Any failure while reading, such as bad XML or no tables, gives the same "not a
                ' calculation file" message.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub

            End Try

            dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            ' Only after a good load does the form move to the first tab and enable the results
            ' tab.
            eDTabControl.SelectedIndex = 0
            ResultsTabT.Enabled = True

        End If

    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click

        ' A save is refused unless an exhaust fan is selected.
        If ExhaustFanGD.SelectedRows.Count <= 0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Exhaust Fan To Save !!!", MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then

            Exit Sub

        Else

            ' Any earlier file at the chosen path is deleted and an empty one created before the
            ' XML is written.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then

                IO.File.Delete(eDMainF.eDOpenDlg.Tag)
                IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()

            Else

                IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()

            End If

            ' The device rows go into an empty clone of the shared table, so the file holds only
            ' this calculation and nothing is added to the project data.
            Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Clone()
            ' One saved row is added for each grid row. eDSaveProjectParameters fills it from that
            ' row's index.
            For eDRowIndex = 0 To DevicePowerLossCalculationGD.Rows.Count - 1
                dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
                eDSaveProjectParameters(dradaRioRecordRow(0), eDRowIndex)
            Next

            ' The clone keeps the name "Panel Heat Load Calculations", which is what the open
            ' check at load time looks for.
            eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
            TextExtra = ""
            Tag = "Data Modified"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub

#End Region

End Class
