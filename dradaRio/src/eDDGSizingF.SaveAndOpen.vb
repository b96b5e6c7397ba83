' Saves and reopens DG set sizing calculations in the "DG Set Sizing" table of the shared data
' set, which stores one table row per row of the load grid. Each table row carries a copy of the
' project header fields. Saving validates the header and upper-cases the Design ID. If that ID
' already exists and the user confirms, its old rows are deleted first; then each grid row is
' written through eDSaveProjectParameters. Opening selects every row with the chosen Design ID and
' feeds each one to eDOpenProjectParameters. eDProjectCalculationRetrieve refreshes the list of
' saved designs after each save.
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.Data.OleDb
Imports eDCrypt.eDCryption

Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    '*****************************************************************************************
    '***************************** DG Sizing Form ********************************************
    '*****************************************************************************************

    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)
        '************* Saving Calculation ********************
        eDRow("VNo") = dradaRioVersionNo
        ' Together with VNo, this stamps each stored row with the version of the program that
        ' wrote it.
        eDRow("VDate") = dradaRioVersionDate
        '*****************************************************
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Duty") = DutyT.Text
        eDRow("Fuel") = FuelT.Text
        eDRow("Speed (RPM)") = SpeedT.Text
        eDRow("Operating Voltage") = OperatingVoltageT.Text
        eDRow("Phase") = PhaseT.Value
        eDRow("Frequency (Hz)") = FrequencyT.Value
        eDRow("Operating Temperature") = TempratureT.Text
        eDRow("Insulation") = InsulationT.Text
        eDRow("Humidity (Rh)") = HumidityT.Value
        eDRow("Altitude (Mtr)") = AltitudeT.Text
        eDRow("Encloser") = EncloserT.Text
        eDRow("Coupling Efficiency(%)") = CouplingEffT.Value
        eDRow("Fan HP") = FanHPT.Value
        eDRow("Net Engine HP Require") = EngineBHPTT.Value
        eDRow("Alternator Rating") = AlternatorRatingTT.Value
        eDRow("Remarks") = RemarksT.Text
        ' The rest of the fields come from the grid row at index eDi, so eDi must lie between 0
        ' and LoadDataGT.Rows.Count - 1. SaveB_Click calls this once for every index in that
        ' range.
        eDRow("Grid Load Name") = LoadDataGT.Rows(eDi).Cells("LoadNameGT").Value
        eDRow("Grid Load Type") = LoadDataGT.Rows(eDi).Cells("LoadTypeGT").Value
        eDRow("Grid Rating") = LoadDataGT.Rows(eDi).Cells("RatingGT").Value
        eDRow("Grid Unit") = LoadDataGT.Rows(eDi).Cells("UnitGT").Value
        eDRow("Grid Full Load PF") = LoadDataGT.Rows(eDi).Cells("FullLoadPFGT").Value
        eDRow("Grid Load QuantityT") = LoadDataGT.Rows(eDi).Cells("QuantityGT").Value
        eDRow("Grid Load Factor") = LoadDataGT.Rows(eDi).Cells("LoadFactorGT").Value
        eDRow("Grid Rated Output kVA") = LoadDataGT.Rows(eDi).Cells("RatedOutputkVAGT").Value
        eDRow("Grid Full Load Current") = LoadDataGT.Rows(eDi).Cells("FullLoadCurrentGT").Value
        eDRow("Grid VD Allowed") = LoadDataGT.Rows(eDi).Cells("VDPerGT").Value
        eDRow("Grid Starter") = LoadDataGT.Rows(eDi).Cells("StarterGT").Value
        eDRow("Grid Efficiency") = LoadDataGT.Rows(eDi).Cells("EfficiencyPerGT").Value
        eDRow("Grid NxFL Amp") = LoadDataGT.Rows(eDi).Cells("StartingCurrentnIflGT").Value
        eDRow("Grid Rated Input kVA") = LoadDataGT.Rows(eDi).Cells("RatedInputkVAGT").Value
        eDRow("Grid Starting Current") = LoadDataGT.Rows(eDi).Cells("StartingCurrentGT").Value
        eDRow("Grid Starting kVA") = LoadDataGT.Rows(eDi).Cells("StartingkVAGT").Value
        eDRow("Grid Xdd") = LoadDataGT.Rows(eDi).Cells("XddGT").Value
        eDRow("Grid Xdd pu") = LoadDataGT.Rows(eDi).Cells("XddPUGT").Value
        eDRow("Grid Full Load VD") = LoadDataGT.Rows(eDi).Cells("FullLoadVDGT").Value
        eDRow("Grid Full Load VD Perc") = LoadDataGT.Rows(eDi).Cells("FullLoadVDPercGT").Value
        eDRow("Grid Starting VD") = LoadDataGT.Rows(eDi).Cells("StartingVDGT").Value
        eDRow("Grid Starting VD Perc") = LoadDataGT.Rows(eDi).Cells("StartingVDPercGT").Value
        eDRow("Grid Record No") = LoadDataGT.Rows(eDi).Cells("RecordNoGT").Value
    End Sub

    ''' <summary>
    ''' Mirrors eDSaveProjectParameters using the same column names. It runs once per stored row, so
    ''' the header controls are overwritten on each call and end up holding the values of the last
    ''' row passed in. The grid gains exactly one row per call.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        DutyT.Text = eDRow("Duty")
        FuelT.Text = eDRow("Fuel")
        SpeedT.Text = eDRow("Speed (RPM)")
        OperatingVoltageT.Text = eDRow("Operating Voltage")
        PhaseT.Value = eDRow("Phase")
        FrequencyT.Value = eDRow("Frequency (Hz)")
        TempratureT.Text = eDRow("Operating Temperature")
        InsulationT.Text = eDRow("Insulation")
        HumidityT.Value = eDRow("Humidity (Rh)")
        AltitudeT.Text = eDRow("Altitude (Mtr)")
        EncloserT.Text = eDRow("Encloser")
        CouplingEffT.Value = eDRow("Coupling Efficiency(%)")
        FanHPT.Value = eDRow("Fan HP")
        EngineBHPTT.Value = eDRow("Net Engine HP Require")
        AlternatorRatingTT.Value = eDRow("Alternator Rating")
        ' Remarks is the only field tested for DBNull here, so a stored row with no remark shows
        ' as an empty text box.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
        '***********************************************************************
        '********** Load Data Grid *********************************************
        LoadDataGT.Rows.Add()
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadNameGT").Value = eDRow("Grid Load Name")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadTypeGT").Value = eDRow("Grid Load Type")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RatingGT").Value = eDRow("Grid Rating")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("UnitGT").Value = eDRow("Grid Unit")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadPFGT").Value = eDRow("Grid Full Load PF")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("QuantityGT").Value = eDRow("Grid Load QuantityT")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadFactorGT").Value = eDRow("Grid Load Factor")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RatedOutputkVAGT").Value = eDRow("Grid Rated Output kVA")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadCurrentGT").Value = eDRow("Grid Full Load Current")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("VDPerGT").Value = eDRow("Grid VD Allowed")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StarterGT").Value = eDRow("Grid Starter")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("EfficiencyPerGT").Value = eDRow("Grid Efficiency")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingCurrentnIflGT").Value = eDRow("Grid NxFL Amp")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RatedInputkVAGT").Value = eDRow("Grid Rated Input kVA")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingCurrentGT").Value = eDRow("Grid Starting Current")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingkVAGT").Value = eDRow("Grid Starting kVA")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("XddGT").Value = eDRow("Grid Xdd")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("XddPUGT").Value = eDRow("Grid Xdd pu")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadVDGT").Value = eDRow("Grid Full Load VD")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadVDPercGT").Value = eDRow("Grid Full Load VD Perc")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingVDGT").Value = eDRow("Grid Starting VD")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingVDPercGT").Value = eDRow("Grid Starting VD Perc")
        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RecordNoGT").Value = eDRow("Grid Record No")
    End Sub

    ''' <summary>
    ''' Rebuilds SavedDataGridT from scratch, clearing it first so repeated calls after each save do
    ''' not duplicate entries.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        Dim eDi As Integer
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("DG Set Sizing")
            ' The True argument makes ToTable return only distinct combinations of the four
            ' columns. A design saved with three load rows therefore appears as one list entry,
            ' because those columns are identical on all three. Rows marked deleted are left out,
            ' since the default view shows current rows only. The result replaces whatever
            ' eDDataTable held before.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
            For eDi = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' List rows are numbered from 1 in the row header, so the first design shows "1".
                SavedDataGridT.Rows(eDi).HeaderCell.Value = Convert.ToString(eDi + 1)
                SavedDataGridT.Rows(eDi).Height = 20
                SavedDataGridT.Rows(eDi).Cells("ProjectName").Value = eDDataTable.Rows(eDi).Item("Project Name")
                SavedDataGridT.Rows(eDi).Cells("DesignID").Value = eDDataTable.Rows(eDi).Item("Design ID")
                SavedDataGridT.Rows(eDi).Cells("RevisionNo").Value = eDDataTable.Rows(eDi).Item("Revision No")
                SavedDataGridT.Rows(eDi).Cells("RevisionDate").Value = eDDataTable.Rows(eDi).Item("Revision Date")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes the whole calculation as a unit: the header together with every grid row under one
    ''' Design ID. When the ID already exists and the user confirms, this replaces the earlier
    ''' calculation.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        Dim eDi As Integer
        '***************** Input Validity Check ************************************
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then
            Exit Sub
        End If
        '***************************************************************************
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Each single quote is doubled so the ID stays a single literal in the Select filter
        ' expression. For example, O'Neil becomes [Design ID]='O''Neil'.
        If dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' All rows of the old design are deleted before the new ones are added, so load
                ' rows removed from the grid since the last save do not survive the overwrite.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
                For eDi = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(eDi).Delete()
                Next
            Else
                ' Answering No leaves the stored design unchanged and saves nothing.
                Exit Sub
            End If
        End If
        '********************* Save Calculation ************************************
        For eDi = 0 To LoadDataGT.Rows.Count - 1
            ' Rows.Add puts the row into the table before its fields are filled, and the filling
            ' is done through dradaRioRecordRow(0).
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Rows.Add}
            ' Every grid row, including its own copy of the header fields, becomes a separate
            ' table row under the same Design ID.
            eDSaveProjectParameters(dradaRioRecordRow(0), eDi)
        Next eDi
        TextExtra = ""
        ' The form's Tag records that the table now differs from what was loaded.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                       Nothing, Nothing, MessageBoxIcon.None)
        '***************************************************************************
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        Dim eDi As Integer
        ' Nothing is cleared when no saved entry is selected, so the current grid survives a click
        ' made without a selection.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        '*************************************************************************
        LoadDataGT.Rows.Clear()
        ' The Design ID is read from the current row of the saved list and quoted the same way as
        ' in SaveB_Click. This picks up every load row stored for that design.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Select("[Design ID]='" & Replace(CStr(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")
        '************************* Set Calculation Parameters ******************************
        For eDi = 0 To dradaRioRecordRow.Count - 1
            ' Grid rows are rebuilt in the order Select returns them. The header controls keep the
            ' values of the final row.
            eDOpenProjectParameters(dradaRioRecordRow(eDi))
        Next eDi
        '***********************************************************************************
        TextExtra = ""
        ' Switches to the first tab so the reopened calculation is shown straight away.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub

End Class
