' Handles the busbar selection form's actions: choosing a configuration, resetting the grid
' filter, closing flyouts, and saving or opening scratch-work calculation files. Choosing a row
' copies its values into the display controls and builds a one-line summary. It then refills the
' temperature lists from the "Busbar Temperature DF" table and looks up a derating factor. Saving
' and opening both need dradaRioOpenSaveDLG to leave the chosen path in eDMainF.eDOpenDlg.Tag.
' Saving writes one row through eDSaveProjectParameters, and opening hands a row to
' eDOpenProjectParameters.
Imports eDGridViewFilterControl

Partial Public Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSelectB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSelectB.Click

        ' An empty grid resets the group description and shows an error, and the popup stays open.
        ' Otherwise the code reads SelectedRows(0), so a row must be selected.
        If eDSelectBusbarDGT.RowCount <= 0 Then
            BusbarConfigurationsG.ValuesPrimary.Description = "[Not Selected]"

            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Busbar Configuration To Calculate", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select From Database", Nothing, MessageBoxIcon.Asterisk)
        Else
            ' Null text columns show as "None" and null numeric columns as 0, so the summary
            ' string never contains DBNull.
            PhaseConductorMaterialTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Material").Value),
                "None", eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Material").Value)

            InsulationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Insulation").Value),
                "None", eDSelectBusbarDGT.SelectedRows(0).Cells("Insulation").Value)

            PoleConfigurationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Pole Configuration").Value),
                "None", eDSelectBusbarDGT.SelectedRows(0).Cells("Pole Configuration").Value)

            IPRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("IP Category").Value),
                0, eDSelectBusbarDGT.SelectedRows(0).Cells("IP Category").Value)

            VoltageRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Voltage Rating (kV)").Value),
                0, eDSelectBusbarDGT.SelectedRows(0).Cells("Voltage Rating (kV)").Value)

            ShortCktWCTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value),
                0, eDSelectBusbarDGT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value)

            SupplierTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Supplier").Value),
                "None", eDSelectBusbarDGT.SelectedRows(0).Cells("Supplier").Value)

            ' For example, PhaseT "3", voltage 1.1, IP 54, short circuit 50 and no supplier give
            ' "3 Phase, …, 1.1 kV, IP:54, 50 kA, Supplier: None".
            BusbarConfigurationsG.ValuesPrimary.Description = PhaseT.Text & " Phase, " & PoleConfigurationTT.WatermarkText & ", " & PhaseConductorMaterialTT.WatermarkText & ", " & InsulationTT.WatermarkText &
            ", " & CStr(VoltageRatingTT.Value) & " kV, IP:" & CStr(IPRatingTT.Value) & ", " & CStr(ShortCktWCTT.Value) & " kA, Supplier: " & SupplierTT.WatermarkText

            ' Both lists are emptied first so that they hold only temperatures for the current
            ' material.
            AmbientTempT.Items.Clear()
            FinalTempT.Items.Clear()

            ' The material comes from the PhaseConductorMaterialT filter control, not the grid
            ' row. CopyToDataTable below needs at least one matching row.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='" & PhaseConductorMaterialT.Text & "'")

            dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (°C)")
            dradaRioGetDistinctTableColumnData(FinalTempT, dradaRioRecordRow.CopyToDataTable, "Bubar Final Temperature (°C)")

            ' Selects the second distinct ambient temperature, so the material must have at least
            ' two. The final temperature defaults to the first entry.
            AmbientTempT.SelectedIndex = 1

            FinalTempT.SelectedIndex = 0

            ' Only the first row matching this material, ambient and final temperature is used. If none
            ' match, the derating factor keeps its previous value.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (°C)] =" & AmbientTempT.SelectedItem.ToString & "And [Bubar Final Temperature (°C)]=" & FinalTempT.SelectedItem.ToString & "And [Conductor Material]='" & PhaseConductorMaterialT.Text & "'")
            If dradaRioRecordRow.Count > 0 Then DeratingFactorT.Value = dradaRioRecordRow(0).Item("Derating Factor")

            ' The popup hides only after a configuration has been applied.
            eDPopUpForm.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Drops both the grid's filter and the view's RowFilter, then applies the default filter built
    ''' from the form inputs.
    ''' </summary>
    Private Sub eDClearFilterB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDClearFilterB.Click
        eDSelectBusbarDGT.ClearFilter(True, Nothing)

        eDDataTable.DefaultView.RowFilter = String.Empty

        ' The voltage text is in volts and the column is in kV: "415" becomes 0.415, giving
        ' "[Voltage Rating (kV)] >= 0.415". InvariantCulture keeps a decimal point that the filter
        ' expression can parse.
        eDSelectBusbarDGT.LoadFilter("[Insulation]= '" & InsulationT.Text & "' And [Voltage Rating (kV)] >= " & (OperatingVoltageT.Text / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) & " And [Phase Conductor Material]='" & PhaseConductorMaterialT.Text & "' And [Phase]='" & PhaseT.Text & "' And [Pole Configuration]='" & PoleConfigurationT.Text & "'", Nothing)
    End Sub

    ''' <summary>
    ''' Each flyout has its own close button, and each handler closes only its own flyout.
    ''' </summary>
    Private Sub eDResultantParametersFlyCloseB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDResultantParametersFlyCloseB.Click

        eDBusbarParametersFlyout.Close()

    End Sub

    Private Sub eDHarmonicFlyoutCloseB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDHarmonicFlyoutCloseB.Click

        eDHarmonicFlyout.Close()

    End Sub

    Private Sub eDProtectedDeviceFlyOutCloseB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDProtectedDeviceFlyOutCloseB.Click

        eDProtectedDeviceFlyOut.Close()

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        Dim XMLDataSet As New DataSet

        ' An empty return means the dialog was cancelled, so nothing is read.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try

            Using XMLStreamReader As New System.Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external resources that the file refers
            ' to.
            XMLStreamReader.XmlResolver = Nothing

            XMLDataSet.ReadXml(XMLStreamReader)
            End Using

            ' The first table's name identifies the file type, matching the table that saving
            ' writes. Only its last row, the latest save, is loaded.
            If XMLDataSet.Tables(0).TableName = "Busbar Selection" Then

                ' A file whose table has no rows gives index -1. That throws and falls through to
                ' the Catch below.
                eDOpenProjectParameters(XMLDataSet.Tables(0).Rows(XMLDataSet.Tables(0).Rows.Count - 1))

            Else

                Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

                Exit Sub

            End If

        Catch ex As Exception

            ' Any failure while reading or loading, including one from eDOpenProjectParameters, is
            ' reported as an invalid file.
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

            Exit Sub

        End Try

        ' Reached only after a successful load. The form then resets TextExtra, returns to the
        ' first tab and enables the results tab.
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        TextExtra = ""
        eDTabControl.SelectedIndex = 0

        ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        ' As when opening, a cancelled dialog ends the save before any file is touched.
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' An existing file is deleted and recreated empty. File.Create returns an open stream,
        ' which is closed so that WriteXml can open the path.
        If System.IO.File.Exists(CStr(eDMainF.eDOpenDlg.Tag)) Then

            System.IO.File.Delete(CStr(eDMainF.eDOpenDlg.Tag))

            System.IO.File.Create(CStr(eDMainF.eDOpenDlg.Tag)).Close()

        Else

            System.IO.File.Create(CStr(eDMainF.eDOpenDlg.Tag)).Close()

        End If

        ' The file holds only this calculation, written from an empty copy of the table; the
        ' project's own table gets no row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Clone()
        ' Rows.Add with no arguments appends a row with default values and returns it, and
        ' eDSaveProjectParameters fills that row.
        Call eDSaveProjectParameters(eDSaveTable.Rows.Add())

        ' Writes the cloned table with its single row to the chosen path.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        TextExtra = ""

        ' The form's own Tag is set to "Data Modified" once the file is written.
        Tag = "Data Modified"

        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
