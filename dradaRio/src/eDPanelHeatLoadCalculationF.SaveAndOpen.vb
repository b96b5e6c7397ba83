' Saves a panel heat-load calculation into the shared dataset's "Panel Heat Load Calculations"
' table and reopens it by Design ID. A save writes one table row per device grid row, and each of
' those rows repeats the same project inputs, results and selected exhaust fan. SaveB_Click
' validates the form, optionally deletes rows already stored under the Design ID, fills new rows
' through eDSaveProjectParameters, then rebuilds the saved-calculations list with
' eDProjectCalculationRetrieve. OpenB_Click collects every row of the chosen Design ID, clears
' eDDeviceDataTable and passes each row to eDOpenProjectParameters, which refills the form
' controls and appends one device row.
Partial Public Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Fills a row that the caller has already added to the table. Project fields come from form
    ''' controls, device fields from grid row eDi and fan fields from the selected fan. Grid and
    ''' table column names differ in several places ("Watt" against "Watts", "Phase" against "Fan
    ''' Phase", "IP Category" against "IP Rating", "°C" against "Degree Cent"), so a rename on
    ''' either side must be matched here and in eDOpenProjectParameters.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)

        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Panel ID") = PanelIDT.Text
        eDRow.Item("Panel Height") = PanelHeightT.Value
        eDRow.Item("Panel Depth") = PanelDepthT.Value
        eDRow.Item("Panel Width") = PanelWidthT.Value
        eDRow.Item("Panel Position") = PanelPositionT.Text
        eDRow.Item("Panel Installation Altitude") = PanelInstallationAltitudeT.Text
        eDRow.Item("Total Power Dissipated Inside Panel") = TotalPowerDissipatedInsidePanelT.Value

        eDRow.Item("Ambient temperature") = AmbienttemperatureT.Value
        eDRow.Item("Max Temp Inside Enclosure Allowed") = DesiredMaximumtemperatureinsidetheenclosureT.Value

        eDRow.Item("Panel Installation Location") = PanelInstallationLocationT.Text
        eDRow.Item("Constant for Panel Material") = ConstantforPanelMaterialT.Value
        eDRow.Item("Power Loss Co Efficient For  Enclosure") = PowerLossCoEfficientforWholePanelTT.Value
        eDRow.Item("Open Surface Area Of Panel") = OpenSurfaceAreaPanelTT.Value
        eDRow.Item("Co efficient Of Altitude") = AltitudeCoefficientTT.Value
        eDRow.Item("Air Flow Rate Required") = AirflowrateRequiredMtrTT.Value
        eDRow.Item("Air Flow Rate Required CMF") = AirflowrateRequiredCFMTT.Value
        eDRow.Item("Panel Temperature Rise") = PanelTemperatureRiseTT.Value
        eDRow.Item("No Of Fans Required") = NoOfFansRequiredT.Value

        ' eDi must be a valid index into DevicePowerLossCalculationGD.Rows; SaveB_Click passes
        ' every index from 0 to Count - 1.
        eDRow.Item("Device Type") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Device Type").Value
        eDRow.Item("Device Rating") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Device Rating").Value
        eDRow.Item("Unit") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Unit").Value
        eDRow.Item("Resistance/Power Loss Per Phase") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Resistance/Power Loss Per Phase").Value
        eDRow.Item("Unit for Resistance/Power Loss Per Phase") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Unit for Resistance/Power Loss Per Phase").Value

        ' The table uses "(Watts)" while the grid uses "(Watt)", which is why
        ' eDOpenProjectParameters copies these two values back by hand.
        eDRow.Item("Power Loss / Phase (Watts)") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Power Loss / Phase (Watt)").Value
        eDRow.Item("Phase") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Phase").Value
        eDRow.Item("Quantity") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Quantity").Value
        eDRow.Item("Unit for Quantity") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Unit for Quantity").Value
        eDRow.Item("Total Heat Dissipated (Watts)") = DevicePowerLossCalculationGD.Rows(eDi).Cells("Total Heat Dissipated (Watt)").Value

        ' Requires a selected row in ExhaustFanGD, which Save checks before it changes the table.
        ' The same fan is written into every device row.
        eDRow.Item("Fan Size LxH(mmxmm) OR Dia (mm)") = ExhaustFanGD.SelectedRows(0).Cells("Fan Size LxH(mmxmm) OR Dia (mm)").Value
        eDRow.Item("Rated Flow (m³/h)") = ExhaustFanGD.SelectedRows(0).Cells("Rated Flow (m³/h)").Value
        eDRow.Item("Fan Shape") = ExhaustFanGD.SelectedRows(0).Cells("Fan Shape").Value
        eDRow.Item("Protection Grill") = ExhaustFanGD.SelectedRows(0).Cells("Protection Grill").Value
        eDRow.Item("Gravity Shutter") = ExhaustFanGD.SelectedRows(0).Cells("Gravity Shutter").Value
        eDRow.Item("Number of Speeds") = ExhaustFanGD.SelectedRows(0).Cells("Number of Speeds").Value
        eDRow.Item("Power Supply") = ExhaustFanGD.SelectedRows(0).Cells("Power Supply").Value
        ' The fan's "Phase" is stored as "Fan Phase" so it does not overwrite the device's "Phase"
        ' column written above.
        eDRow.Item("Fan Phase") = ExhaustFanGD.SelectedRows(0).Cells("Phase").Value
        eDRow.Item("Rated Frequency (Hz)") = ExhaustFanGD.SelectedRows(0).Cells("Rated Frequency (Hz)").Value
        eDRow.Item("Power Rating (Watts)") = ExhaustFanGD.SelectedRows(0).Cells("Power Rating (Watt)").Value
        eDRow.Item("Rated Voltage (Volts)") = ExhaustFanGD.SelectedRows(0).Cells("Rated Voltage (Volt)").Value
        eDRow.Item("Current Rating (Amp)") = ExhaustFanGD.SelectedRows(0).Cells("Current Rating (Amp)").Value
        eDRow.Item("Motor type") = ExhaustFanGD.SelectedRows(0).Cells("Motor type").Value
        eDRow.Item("Speed (rpm)") = ExhaustFanGD.SelectedRows(0).Cells("Speed (rpm)").Value
        eDRow.Item("Noise Level at 3 Mtr (dB)") = ExhaustFanGD.SelectedRows(0).Cells("Noise Level at 3 Mtr (dB)").Value
        eDRow.Item("Max Operating Temp (Degree Cent)") = ExhaustFanGD.SelectedRows(0).Cells("Max Operating Temp (°C)").Value
        eDRow.Item("IP Rating") = ExhaustFanGD.SelectedRows(0).Cells("IP Category").Value
        eDRow.Item("Supplier") = ExhaustFanGD.SelectedRows(0).Cells("Supplier").Value

        eDRow.Item("Remarks") = RemarksT.Text

    End Sub


    ''' <summary>
    ''' Restores one stored row. The project controls are overwritten on each call, so when Open
    ''' passes several rows of one design, the last row's values remain; a single save writes the
    ''' same values into all of them. The fan columns are not restored to any control here.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)

        ' These assignments convert the stored Object implicitly. Only Remarks is checked for
        ' DBNull below, so the other columns must hold values, because assigning DBNull to Text or
        ' Value throws.
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")

        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")

        DesignByT.Text = eDRow.Item("Design By")
        PanelIDT.Text = eDRow.Item("Panel ID")
        PanelHeightT.Value = eDRow.Item("Panel Height")
        PanelDepthT.Value = eDRow.Item("Panel Depth")
        PanelWidthT.Value = eDRow.Item("Panel Width")
        PanelPositionT.Text = eDRow.Item("Panel Position")
        PanelInstallationAltitudeT.Text = eDRow.Item("Panel Installation Altitude")
        TotalPowerDissipatedInsidePanelT.Value = eDRow.Item("Total Power Dissipated Inside Panel")


        AmbienttemperatureT.Value = eDRow.Item("Ambient temperature")
        DesiredMaximumtemperatureinsidetheenclosureT.Value = eDRow.Item("Max Temp Inside Enclosure Allowed")

        PanelInstallationLocationT.Text = eDRow.Item("Panel Installation Location")

        ConstantforPanelMaterialT.Value = eDRow.Item("Constant for Panel Material")
        PowerLossCoEfficientforWholePanelTT.Value = eDRow.Item("Power Loss Co Efficient For  Enclosure")
        OpenSurfaceAreaPanelTT.Value = eDRow.Item("Open Surface Area Of Panel")
        AltitudeCoefficientTT.Value = eDRow.Item("Co efficient Of Altitude")
        AirflowrateRequiredMtrTT.Value = eDRow.Item("Air Flow Rate Required")
        AirflowrateRequiredCFMTT.Value = eDRow.Item("Air Flow Rate Required CMF")
        PanelTemperatureRiseTT.Value = eDRow.Item("Panel Temperature Rise")
        NoOfFansRequiredT.Value = eDRow.Item("No Of Fans Required")

        ' ImportRow copies values by column name into the device table, so each stored row becomes
        ' one device row there. Columns the device table does not have are dropped, so the two
        ' stored "(Watts)" columns are copied into the device table's "(Watt)" columns by hand.
        eDDeviceDataTable.ImportRow(eDRow)
        eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Power Loss / Phase (Watt)") = eDRow.Item("Power Loss / Phase (Watts)")
        eDDeviceDataTable.Rows(eDDeviceDataTable.Rows.Count - 1).Item("Total Heat Dissipated (Watt)") = eDRow.Item("Total Heat Dissipated (Watts)")

        ' A DBNull Remarks value is shown as an empty box.
        If IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculations grid. ToTable(True, ...) keeps distinct combinations of the
    ''' four columns, so a design saved with five device rows is listed once. DefaultView leaves out
    ''' rows marked Deleted by an overwrite.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        ' The grid is cleared first so that grid row eDi lines up with eDDataTable row eDi and
        ' repeated calls do not add duplicates.
        SavedDataGridT.Rows.Clear()
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For eDi = 0 To eDDataTable.Rows.Count - 1

            SavedDataGridT.Rows.Add()
            ' Row headers count from 1, so eDi = 0 shows "1".
            SavedDataGridT.Rows(eDi).HeaderCell.Value = Convert.ToString(eDi + 1)
            SavedDataGridT.Rows(eDi).Height = 20

            SavedDataGridT.Rows(eDi).Cells("ProjectName").Value = eDDataTable.Rows(eDi).Item("Project Name")
            SavedDataGridT.Rows(eDi).Cells("DesignID").Value = eDDataTable.Rows(eDi).Item("Design ID")
            SavedDataGridT.Rows(eDi).Cells("RevisionNo").Value = eDDataTable.Rows(eDi).Item("Revision No")
            SavedDataGridT.Rows(eDi).Cells("RevisionDate").Value = eDDataTable.Rows(eDi).Item("Revision Date")

        Next
    End Sub

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' Without device rows the save loop would add nothing.
        If DevicePowerLossCalculationGD.Rows.Count <= 0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Save !!!", MessageBoxIcon.Information)
            Exit Sub

        End If

        ' Checked before the table is touched, because eDSaveProjectParameters reads
        ' SelectedRows(0) for every device row.
        If ExhaustFanGD.SelectedRows.Count <= 0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Exhaust Fan To Save !!!", MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, PanelIDT) = False Then
            Exit Sub
        End If
        ' The ID is upper-cased before the duplicate check and the save, so IDs are stored in
        ' upper case.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes are doubled for the filter expression; for example, O'B becomes [Design
        ' ID]='O''B'.
        If dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", , , , , , , , "Overwrite Will Replace Old Calculation", , MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On Yes, every row with this ID is deleted before the new rows are added, so an
                ' overwrite replaces the whole old device list rather than merging with it.
                eDDataView = New DataView(dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations"))
                eDDataView.RowFilter = "[Design ID] ='" & DesignIDT.Text.Replace("'", "''") & "'"
                For Each eDRow As DataRowView In eDDataView
                    eDRow.Delete()
                Next
            Else
                ' On No the save is abandoned and the table is unchanged.
                Exit Sub
            End If
        End If


        ' One table row is added per device grid row. Rows.Add() with no values adds a row of
        ' defaults and returns it for filling in place.
        For eDRowct = 0 To DevicePowerLossCalculationGD.Rows.Count - 1

            eDSaveProjectParameters(dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Rows.Add(), eDRowct)

        Next

        TextExtra = ""
        ' The form's Tag is set to "Data Modified" after the table has changed.
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information)

        ' Refreshes the list so the new or overwritten design appears.
        eDProjectCalculationRetrieve()

    End Sub

    ''' <summary>
    ''' Loads the design chosen in the saved list back into the form and the device table.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, , , , , , , , , , , "Check Stored Calculation Location", , MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The ID comes from CurrentRow, not SelectedRows(0), and is quoted the same way as in
        ' Save. The result holds every stored row of that design, one per device.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Cleared so that opening a design replaces the device list instead of adding to the one
        ' already shown.
        eDDeviceDataTable.Rows.Clear()

        For eDrowct = 0 To dradaRioRecordRow.Count - 1

            eDOpenProjectParameters(dradaRioRecordRow(eDrowct))

        Next
        TextExtra = ""

        ' Switches to the first tab and enables the Results and Saved tabs once the data is
        ' loaded.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True


    End Sub


End Class
