' Loads, lists and stores capacitor sizing calculations in the "Capacitor Sizing" table of the
' shared project-tools dataset, where one design is kept as one row per bank entry and all its
' rows share the same Design ID. Saving validates the header fields and upper-cases the Design ID.
' After the user confirms, it deletes any rows already stored under that ID, writes new rows and
' rebuilds the stored-calculation list. Opening takes the Design ID from the selected list row,
' clears the bank grid and passes each matching row to eDOpenProjectParameters. That method fills
' the form and appends one bank row unless it is given a negative index.
Partial Public Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


#Region "Variables"
#End Region


#Region "Open Data"
    ''' <summary>
    ''' Gets the Capacitor Sizing Project Parameters
    ''' </summary>
    ''' <param name="eDRow">Data Row that contains the project details</param>
    ''' <param name="eDi">Index of project parameters for multiple capacitor sizing</param>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow, ByVal eDi As Integer)

        '........Project Parameters..........
        ProjectNameT.Text = eDRow.Item("Project Name")
        ' Header text fields are assigned straight from the row, so a DBNull value in any of these
        ' columns relies on late-bound conversion to string.
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")
        SchemeT.Text = eDRow.Item("Scheme")

        '........Requirement Parameters.........
        If eDRow.Item("Scheme") = "Demand Load" Then
            ' Only the inputs of the stored scheme are restored, and only that scheme's panel is
            ' made visible; a scheme text matching none of the three branches leaves panels,
            ' harmonics button and selection as they were.
            AvgDemandForLoadT.Value = eDRow.Item("For Load Average Demand")
            LoadOperatingPFT.Value = eDRow.Item("For Load Operating PF")
            DesiredPFT.Value = eDRow.Item("For Load Desired PF")

            DemandLoadP.Visible = True
            TariffMeterP.Visible = False
            TrCompensationP.Visible = False
            ' Harmonics does not apply to the demand-load scheme, so the button is disabled here
            ' and enabled in the other two branches.
            HarmonicsCB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            SchemeT.SelectedIndex = 0
        ElseIf eDRow.Item("Scheme") = "Tariff Billing" Then
            AvgDemandForMetringT.Value = eDRow.Item("For Meter Average Demand")
            DesiredPFMetringT.Value = eDRow.Item("For Meter Desired PF")
            ReadingInkWhT.Value = eDRow.Item("For Meter Reading kWh")
            ReadingInkVARhT.Value = eDRow.Item("For Meter Reading kVARh")

            DemandLoadP.Visible = False
            TariffMeterP.Visible = True
            TrCompensationP.Visible = False
            HarmonicsCB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            ' SelectedIndex is set to the position of the matching scheme in the list (0, 1, 2),
            ' after the Text assignment above, so the selection agrees with the loaded scheme.
            SchemeT.SelectedIndex = 1
        ElseIf eDRow.Item("Scheme") = "Transformer NoLoad Loss Compensation" Then
            TRkVAForTransformerT.Value = eDRow.Item("For Transformer Rating")
            PerImpForTransformerT.Value = eDRow.Item("For Transformer % Impedance")

            DemandLoadP.Visible = False
            TariffMeterP.Visible = False
            TrCompensationP.Visible = True
            HarmonicsCB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            SchemeT.SelectedIndex = 2
        End If

        ' These common inputs are restored for every scheme, after the scheme branch.
        OperatingVoltageT.Value = eDRow.Item("Operating Voltage")
        RoundedToT.Value = eDRow.Item("Capacitor Rating Rounded To")
        ShortCircuitRatingT.Value = eDRow.Item("Short Circuit Rating")
        OperatingFrequencyT.Value = eDRow.Item("Operating Frequency")
        ProtectiveDeviceT.Text = eDRow.Item("Protective Device")
        CapacitorInputChargingCurrentT.Value = eDRow.Item("Capacitor Input Charging Current")
        ' The stored Boolean flag sets both the check state and the tick or cross image from the
        ' main form's image list, so the two stay consistent.
        If eDRow.Item("Detuned Series Factor CheckBox") = True Then
            DetunedSeriesFactorCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            DetunedSeriesFactorCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            DetunedSeriesFactorCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            DetunedSeriesFactorCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
        OperatingVoltageToleranceT.Value = eDRow.Item("Operating Voltage Tolerance")
        DetuningFactorT.Value = eDRow.Item("Detuning Factor")
        CapacitorVoltageRatingT.Value = eDRow.Item("Capacitor Voltage Rating")
        ' This runs after the scheme branch and overrides the Checked state set there, so the
        ' stored flag decides the final harmonics state.
        If eDRow.Item("Harmonics CheckBox") = True Then
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Else
            HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        End If
        ' From here on the computed results are restored as saved and are not recalculated.
        THDCurrentT.Value = eDRow.Item("% 3rd Harmonic Current")
        LoadOperatingPFTT.Value = eDRow.Item("Load Operating PF")
        TanPhi1TT.Value = eDRow.Item("TanPhi1")
        TanPhi2TT.Value = eDRow.Item("TanPhi2")
        CapacitorBankRatingBankTT.Value = eDRow.Item("Capacitor Bank Rating Required")
        MaxOperatingVoltageTT.Value = eDRow.Item("Max Op Voltage")
        CapacitorVoltageRatingRequiredTT.Value = eDRow.Item("Capacitor Voltage Required")
        CapaRatingAtRatedVoltageTT.Value = eDRow.Item("Capacitor Rating At Rated Voltage")
        ResonanceFrequencyTT.Value = eDRow.Item("Resonance Frequency")
        HarmonicsOrderTT.Value = eDRow.Item("Harmonics Order")
        CapacitorBankRatingDeTunedTT.Value = eDRow.Item("Capacitor Bank Rating Required Result")
        CapacitorBankRatingFinalTT.Value = eDRow.Item("Capacitor Back Rating Required")
        CapacitorBankInputCurrentTT.Value = eDRow.Item("Capacitor Bank Input Current")
        SwitchgearRatingTT.Value = eDRow.Item("Switchgear Rating Required")
        InrushCurrentTT.Value = eDRow.Item("Inrush Current")
        TotalBankRatingRVTT.Value = eDRow.Item("Total Bank Rating At Rated Voltage (kVAR)")
        TotalBankRatingOVTT.Value = eDRow.Item("Total Bank Rating At Operating Voltage (kVAR)")
        OverallBankPReducedTT.Value = eDRow.Item("Overall  Bank Reduction (%)")

        ' Convert.ToString turns a DBNull remark into an empty string instead of failing the
        ' assignment.
        RemarksT.Text = Convert.ToString(eDRow.Item("Remarks"))

        ' A negative index means the row carries no bank entry, so only the scalar fields are
        ' filled and the bank grid is left untouched.
        If eDi < 0 Then Exit Sub

        ' Each call adds a row at the end, so opening N stored rows for one design builds N bank
        ' rows in stored order.
        BankkVARGTTT.Rows.Add()
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatingRVGT").Value = eDRow.Item("Bank Rating At Rated Voltage (kVAR)")
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatedVGT").Value = eDRow.Item("Bank Rated Voltage (Volts)")
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankQuantityGT").Value = eDRow.Item("Quantity")
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatingOVGT").Value = eDRow.Item("Bank Rating At Operating Voltage (kVAR)")
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankPReducedGT").Value = eDRow.Item("Reduction (%)")

    End Sub
#End Region

#Region "Retrieve Capacitor Sizing Project Details"
    ''' <summary>
    ''' Rebuilds the stored-calculation list shown to the user and is called again after every save.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        'Clear Data Grid Values in Stored Calculation Tab
        SavedDataGridT.Rows.Clear()

        ' The list is built from distinct combinations of the four header columns, so a design
        ' saved as several bank rows shows only once as long as its header values match. The
        ' result is kept in the eDDataTable field.
        Dim eDTable As DataTable = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing")

        'Fill DataGrid
        'Retrieving Project, Design, Revision details 
        eDDataTable = eDTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        'Starts Counting Capacitor Sizing from 1, 2, 3....
        For eDi As Integer = 0 To eDDataTable.Rows.Count - 1 Step 1
            'Adds Rows in the Stored Calculation GridView
            SavedDataGridT.Rows.Add()
            ' Row headers count from 1, so the first design shows as "1".
            SavedDataGridT.Rows(eDi).HeaderCell.Value = Convert.ToString(eDi + 1)
            SavedDataGridT.Rows(eDi).Height = 20

            'Adds Data in the GridView
            SavedDataGridT.Rows(eDi).Cells("ProjectName").Value = eDDataTable.Rows(eDi).Item("Project Name")
            SavedDataGridT.Rows(eDi).Cells("DesignID").Value = eDDataTable.Rows(eDi).Item("Design ID")
            SavedDataGridT.Rows(eDi).Cells("RevisionNo").Value = eDDataTable.Rows(eDi).Item("Revision No")
            SavedDataGridT.Rows(eDi).Cells("RevisionDate").Value = eDDataTable.Rows(eDi).Item("Revision Date")
        Next
        ' Only the local reference is dropped; the dataset table itself is unaffected.
        eDTable = Nothing
    End Sub
#End Region

#Region "Save & Open Buttons"
    ''' <summary>
    ''' Saves all the data related to Capacitor Sizing 
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click

        'Input Validity Check
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details",
                                     New Control() {ProjectNameT,
                                     DesignIDT,
                                     RevisionNoT,
                                     RevisionDateT,
                                     DesignByT,
                                     EquipmentIDT}) = False Then Exit Sub

        'Design ID Text Field Is Assumed as Primary Key. Therefore Accepts Only Unique Key
        DesignIDT.Text = DesignIDT.Text.ToUpper

        'Check If a Capacitor Sizing with the Same Design ID Aleady Exists
        If dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' Only an explicit Yes goes on to replace the design; any other dialog result leaves
            ' the stored rows untouched and ends the save.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                'Replaces Old Data with Current Data
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                ' Every row of the design is deleted, one per bank. The new rows are added
                ' afterwards, so a design with three old banks and two new ones ends up with
                ' exactly two.
                For eDi As Integer = 0 To dradaRioRecordRow.Length - 1 Step 1
                    dradaRioRecordRow(eDi).Delete()
                Next
            Else
                ' Declining the overwrite keeps the old calculation and writes nothing.
                Exit Sub
            End If
        End If

        '......................Saving Data............
        'Creates DataRow in Table
        If BankkVARGTTT.Rows.Count = 0 Then
            ' With no bank rows a single record is still written with index 0. Opening then
            ' recognises it by a null or zero bank rating and skips adding a bank row.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Rows.Add()}
            'Adds Data in Table
            eDSaveProjectParameters(dradaRioRecordRow(0), 0)
        Else
            ' One record per bank row: for 3 grid rows, indices 0, 1 and 2 each write the shared
            ' scalar fields plus that bank's values.
            For eDi As Integer = 0 To BankkVARGTTT.Rows.Count - 1 Step 1
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Rows.Add()}
                'Adds Data in Table
                eDSaveProjectParameters(dradaRioRecordRow(0), eDi)
            Next
        End If

        Me.TextExtra = ""
        ' The Tag marks the form as having changed the dataset.
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Refreshes the stored list so the saved or overwritten design appears at once.
        eDProjectCalculationRetrieve()
    End Sub



    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' Requires a selected row, but the Design ID below is read from CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information) : Exit Sub

        ' The bank grid is cleared first because eDOpenProjectParameters only appends rows.
        BankkVARGTTT.Rows.Clear()

        ' Single quotes are doubled so a Design ID containing an apostrophe still forms a valid
        ' Select filter.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' A single stored row saved without banks (bank rating 0) is loaded with -1, so only the
        ' scalar fields are filled. With several rows, each one fills the form and adds its bank row,
        ' and the last row's scalar values remain.
        If dradaRioRecordRow.Count = 1 Then
            eDOpenProjectParameters(dradaRioRecordRow(0), If(IsDBNull(dradaRioRecordRow(0).Item("Bank Rating At Rated Voltage (kVAR)")) OrElse dradaRioRecordRow(0).Item("Bank Rating At Rated Voltage (kVAR)") = 0, -1, 0))
        Else
            ' If no rows match, this loop does not run and the form keeps its current values while
            ' the tabs are still enabled below.
            For eDi As Integer = 0 To dradaRioRecordRow.Count - 1 Step 1
                eDOpenProjectParameters(dradaRioRecordRow(eDi), eDi)
            Next
        End If

        Me.TextExtra = ""
        ' After a load the view returns to the first tab, and the saved and result tabs are
        ' enabled because their data has been filled.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True

    End Sub

#End Region

End Class
