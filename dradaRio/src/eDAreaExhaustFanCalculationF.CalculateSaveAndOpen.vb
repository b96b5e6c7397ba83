' Sizes exhaust fans for a room and saves and reopens those calculations by Design ID.
' ResultB_Click first finds the air flow needed from room volume times air changes per hour, and
' then from heat load divided by the room-to-outdoor temperature rise. It then picks the first fan
' row whose rated flow, times a fan count rising from 1, covers the air-change flow. Once
' eDFormChangedEvents has wired the input controls, any edit marks the form unsaved through
' TextExtra ("*") and locks the Results and Saved tabs until a new calculation or an open. Save
' and open copy every field to or from a row of the "Area Exhaust Fan Calculation" table, and Tag
' carries the save outcome into FormClosing.
Partial Public Class eDAreaExhaustFanCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSelectB_Click(sender As Object, e As EventArgs) Handles SelectTM.Click
        ' With nothing picked in the air-change list, the popup just closes and the current value
        ' is kept.
        If AirChangeDataGridT.SelectedRows.Count = 0 Then
            eDDataPopUp.Hide()
            Return
        End If
        ' The "Min" column gives the air-change rate, and "Application Area" labels where that
        ' rate came from.
        NoOfAirChangeRequiredT.Value = AirChangeDataGridT.SelectedRows(0).Cells("Min").Value
        AirChangeAreaT.Text = AirChangeDataGridT.SelectedRows(0).Cells("Application Area").Value
        eDDataPopUp.Hide()
    End Sub

    Private Sub NoOfAirChangeRequiredT_ButtonCustomClick(sender As Object, e As EventArgs) Handles NoOfAirChangeRequiredT.ButtonCustomClick
        ' ShowDialog throws on a form that is already visible, so the popup is hidden before it is
        ' shown modally.
        If eDDataPopUp.Visible = True Then
            eDDataPopUp.Hide()
        End If
        eDDataPopUp.ShowDialog(Me)
    End Sub

    Private Sub NoOfAirChangeRequiredT_Leave(sender As Object, e As EventArgs) Handles NoOfAirChangeRequiredT.Leave
        eDDataPopUp.Hide()
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is offered only on the input page, because the other pages show
        ' results or stored data.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    Private Sub eDAreaExhaustFanCalculationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A "*" in TextExtra means there are edits or results that have not been saved since the
        ' last save or open.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                ' Cancelling the close keeps the form open so the user can still save.
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' SaveB_Click sets "Data Modified", so a clean close after at least one save reports
            ' "Modified" rather than "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each watched control of the input page gets eDFormChanged on its change event. The combo box
    ''' uses SelectionChangeCommitted, which fires only for user picks and not for values set in
    ''' code.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDControl As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDControl Is CheckBox Then
                AddHandler DirectCast(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler DirectCast(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler DirectCast(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any input change makes earlier results stale, so the results and saved tabs are locked until
    ''' ResultB_Click or OpenB_Click enables them again.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)

        If Not ResultB.Visible = True Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' The tabs are locked first, so every early return below leaves them disabled.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", RoomWidthT, RoomTemperatureT, RoomLengthT, RoomHeightT, OutdoorTemperatureT, NoOfAirChangeRequiredT, HeatLoadT) Then
            Return
        End If

        ' Example: a 10 × 5 × 3 m room gives 150 m³, and 6 air changes per hour give 900 m³/h.
        AreaVolumeTT.Value = (RoomLengthT.Value * RoomWidthT.Value * RoomHeightT.Value)
        AirFlowRequiredM3HRACTT.Value = (AreaVolumeTT.Value * NoOfAirChangeRequiredT.Value)
        ' A room no warmer than outdoors would make the temperature rise zero or negative, and the
        ' heat-load flow would divide by zero or turn negative. The air-change values above are
        ' already filled in when this check stops the calculation.
        If Not RoomTemperatureT.Value > OutdoorTemperatureT.Value Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "For Room Cooling >>> Outdoor Temperature Value Shall Be Less Than Room Temperature Value", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return
        End If
        ' 3412.142 BTU/h per kW, so a heat load of 2 gives 6824.284 BTU/h.
        BTUPerHourHLTT.Value = (HeatLoadT.Value * 3412.142)
        ' Celsius to Fahrenheit: a 35 °C room becomes 95 °F and a 30 °C outdoor reading becomes 86
        ' °F, giving a 9 °F (5 °C) difference.
        Dim eDRoomTemperatureT As Double = ((RoomTemperatureT.Value * 1.8) + 32)
        Dim eDOutdoorTemperatureT As Double = ((OutdoorTemperatureT.Value * 1.8) + 32)
        DeltaTDegreeHLFTT.Value = (eDRoomTemperatureT - eDOutdoorTemperatureT) 'In Fahrenheit
        DeltaTDegreeHLCTT.Value = (DeltaTDegreeHLFTT.Value * (5 / 9)) 'In Centigrade
        ' Sensible-heat relation CFM = BTU/h ÷ (1.08 × ΔT°F): 6824.284 ÷ (1.08 × 9) ≈ 702.1 CFM.
        AirFlowRequiredCFMHLTT.Value = (BTUPerHourHLTT.Value / (1.08 * DeltaTDegreeHLFTT.Value))
        ' 1 CFM ≈ 1.699 m³/h, so 702.1 CFM is about 1192.9 m³/h.
        AirFlowRequiredM3HLTT.Value = (1.69901082 * AirFlowRequiredCFMHLTT.Value) 'In m3/h
        If ExhaustFanDataGridT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Exhaust Fan Data Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Return
        End If
        ' The fan count starts at 1. Each pass of the loop scans every fan row in grid order and
        ' takes the first one whose rated flow times the count reaches the air-change flow.
        NosFanRequiredRACTT.Value = 1
        While True
            ' Example for 900 m³/h with fans rated 300 and 400: count 1 and count 2 both fall
            ' short, and count 3 matches the 300 row, since 3 × 300 = 900.
            For eDExhaustFanRowCounter = 0 To ExhaustFanDataGridT.RowCount - 1
                If (ExhaustFanDataGridT.Rows(eDExhaustFanRowCounter).Cells("Rated Flow (m³/h)").Value * NosFanRequiredRACTT.Value) >= AirFlowRequiredM3HRACTT.Value Then
                    ' The row index found in ExhaustFanDataGridT is used to select the row in
                    ' ExhaustFanDataGridTT, so both grids must list the fans in the same order.
                    ' Selecting the row and calling the SelectionChanged handler recomputes both fan counts.
                    ExhaustFanDataGridTT.Rows(ExhaustFanDataGridT.Rows(eDExhaustFanRowCounter).Index).Selected = True
                    ExhaustFanDataGridTT.FirstDisplayedScrollingRowIndex = (ExhaustFanDataGridTT.Rows(ExhaustFanDataGridT.Rows(eDExhaustFanRowCounter).Index).Index)
                    ' The handler is called directly so that the counts are recomputed even when
                    ' the chosen row was already selected and no selection event fires. Its
                    ' ceiling of required flow over rated flow equals the loop's count, because
                    ' the same row fell short at one fan fewer.
                    ExhaustFanGD_SelectionChanged(ExhaustFanDataGridTT, EventArgs.Empty)
                    GoTo ExhaustFanSelectionOK
                End If
            Next
            NosFanRequiredRACTT.Value = (NosFanRequiredRACTT.Value + 1)
            ' Counts up to 100 are tried, and reaching 101 stops the search with a message.
            If NosFanRequiredRACTT.Value > 100 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No of Fans Obtained Are More Than Impractical Limits (>100)", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Input Values", Nothing, MessageBoxIcon.Information)
                Return
            End If
        End While
ExhaustFanSelectionOK:

        ' New results are not saved yet, so the form stays marked unsaved while the results page
        ' is shown.
        Me.TextExtra = "*"
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 1

    End Sub

    Private Sub ExhaustFanGD_SelectionChanged(sender As Object, e As EventArgs) Handles ExhaustFanDataGridTT.SelectionChanged
        ' Both counts round up, so 1192.9 m³/h with 400 m³/h fans needs 3 fans.
        If ExhaustFanDataGridTT.SelectedRows.Count > 0 Then
            NosFanRequiredRACTT.Value = Math.Ceiling(AirFlowRequiredM3HRACTT.Value / ExhaustFanDataGridTT.SelectedRows(0).Cells("Rated Flow (m³/h)").Value)
            ' The heat-load count is updated only when the room is warmer than outdoors, matching
            ' the guard in ResultB_Click.
            If RoomTemperatureT.Value > OutdoorTemperatureT.Value Then
                NosFanRequiredHLTT.Value = Math.Ceiling(AirFlowRequiredM3HLTT.Value / ExhaustFanDataGridTT.SelectedRows(0).Cells("Rated Flow (m³/h)").Value)
            End If
        End If
    End Sub

    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        ' Each key must match the table's column name exactly as written there, including its
        ' spelling.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Room Length") = RoomLengthT.Value
        eDRow("Room Width") = RoomWidthT.Value
        eDRow("Room Height") = RoomHeightT.Value
        eDRow("No Of Air Change/Hour") = NoOfAirChangeRequiredT.Value
        eDRow("Heat Load") = HeatLoadT.Value
        eDRow("Room Temperature") = RoomTemperatureT.Value
        eDRow("Outdoor Temperature") = OutdoorTemperatureT.Value
        eDRow("Area Volume") = AreaVolumeTT.Value
        eDRow("Air Flow Required") = AirFlowRequiredM3HRACTT.Value
        eDRow("Fan Required in Air Change") = NosFanRequiredRACTT.Value
        eDRow("BTU / Hour") = BTUPerHourHLTT.Value
        ' Only the Celsius temperature difference is stored; the Fahrenheit value is not written
        ' to the row.
        eDRow("Tempurature Difference (DeltaT)") = DeltaTDegreeHLCTT.Value
        eDRow("Air Flow Required CFM") = AirFlowRequiredCFMHLTT.Value
        eDRow("Air Flow Required Per Hour") = AirFlowRequiredM3HLTT.Value
        eDRow("Fan Required in Room Heat Load") = NosFanRequiredHLTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub

    ''' <summary>
    ''' This writes every stored value back into the controls. That raises the change handlers wired
    ''' by eDFormChangedEvents, which OpenB_Click then undoes by clearing the flag and re-enabling
    ''' the tabs.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        RoomLengthT.Value = eDRow("Room Length")
        RoomWidthT.Value = eDRow("Room Width")
        RoomHeightT.Value = eDRow("Room Height")
        NoOfAirChangeRequiredT.Value = eDRow("No Of Air Change/Hour")
        HeatLoadT.Value = eDRow("Heat Load")
        RoomTemperatureT.Value = eDRow("Room Temperature")
        OutdoorTemperatureT.Value = eDRow("Outdoor Temperature")
        AreaVolumeTT.Value = eDRow("Area Volume")
        AirFlowRequiredM3HRACTT.Value = eDRow("Air Flow Required")
        NosFanRequiredRACTT.Value = eDRow("Fan Required in Air Change")
        BTUPerHourHLTT.Value = eDRow("BTU / Hour")
        DeltaTDegreeHLCTT.Value = eDRow("Tempurature Difference (DeltaT)")
        AirFlowRequiredCFMHLTT.Value = eDRow("Air Flow Required CFM")
        AirFlowRequiredM3HLTT.Value = eDRow("Air Flow Required Per Hour")
        NosFanRequiredHLTT.Value = eDRow("Fan Required in Room Heat Load")
        ' Remarks may hold DBNull, which cannot be assigned to Text directly, so it is turned into
        ' an empty string.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If

    End Sub

    Private Sub eDProjectCalculationRetrieve()

        SavedDataGridT.Rows.Clear()
        Dim eDDataTable1 As DataTable = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation")
        ' ToTable with distinct set to True lists each Design ID, project, revision and date
        ' combination once, even when the table holds duplicate rows. The result is kept in the
        ' shared eDDataTable field.
        eDDataTable = eDDataTable1.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For eDRowCounter = 0 To (eDDataTable.Rows.Count - 1)
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1 for display.
            SavedDataGridT.Rows(eDRowCounter).HeaderCell.Value = Convert.ToString(eDRowCounter + 1)
            SavedDataGridT.Rows(eDRowCounter).Height = 20
            SavedDataGridT.Rows(eDRowCounter).Cells("ProjectName").Value = eDDataTable.Rows(eDRowCounter)("Project Name")
            SavedDataGridT.Rows(eDRowCounter).Cells("DesignID").Value = eDDataTable.Rows(eDRowCounter)("Design ID")
            SavedDataGridT.Rows(eDRowCounter).Cells("RevisionNo").Value = eDDataTable.Rows(eDRowCounter)("Revision No")
            SavedDataGridT.Rows(eDRowCounter).Cells("RevisionDate").Value = eDDataTable.Rows(eDRowCounter)("Revision Date")
        Next
        eDDataTable1 = Nothing
    End Sub

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then
            Return
        End If

        ' Design IDs are stored upper-cased, so the same ID typed in a different case maps to one
        ' record.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes are doubled so that a quote in the ID does not end the string literal in
        ' the Select filter expression.
        If dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Exclamation, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Return
            End If
        Else
            ' Rows.Add with no values appends a row holding default values, and
            ' eDSaveProjectParameters fills it in next.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Rows.Add()}
        End If

        eDSaveProjectParameters(dradaRioRecordRow(0))

        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The saved list is rebuilt so the new or changed design shows up right away.
        eDProjectCalculationRetrieve()

    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Return
        End If

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Each row matching the ID is loaded in turn, so when there are duplicates the last one's
        ' values remain.
        For eDRowCounter = 0 To (dradaRioRecordRow.Count - 1)
            eDOpenProjectParameters((dradaRioRecordRow(eDRowCounter)))
        Next
        ' The load just raised the change handlers, so the unsaved flag is cleared here, after the
        ' load.
        Me.TextExtra = ""

        ' The view switches to the input page so the reopened values can be checked or edited.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub
End Class
