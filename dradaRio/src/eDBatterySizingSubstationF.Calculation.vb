' Sizes a battery from a table of timed loads, and stores or restores the form's inputs through
' data rows. ResultB_Click first calls DutyTime, which turns the overlapping loads in
' BatteryDataGrid into consecutive constant-current steps in DutyDataGrid. It then reads those
' steps back, computes a capacity for every section made of the first p steps, keeps the largest,
' adds an optional random load and scales the result by design, aging and temperature factors. The
' factors come from the "Battery kT Factors" and "Batttery Temperature" tables in
' dradaRioLibraryDataSet. eDSaveProjectParameters and eDOpenProjectParameters map the same fields
' between the controls and a DataRow, spreading the load and duty grids one grid row per data row.
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports System
Imports System.Runtime.InteropServices

Imports Microsoft
Imports Microsoft.VisualBasic

Imports eDCrypt.eDCryptography
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Imports Telerik.WinControls.UI
Imports unvell.ReoGrid
Imports Newtonsoft.Json
Imports System.Reflection.Emit
Imports System.Linq

Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' The result is cleared and the tabs locked first, so any early exit below leaves a zero
        ' size and disabled saved and results tabs rather than a stale size.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        BatterySizeT.Value = 0

        If BatteryDataGrid.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter Load Data To Calculate", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Load Details Are Used For Calculations", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' DutyTime rebuilds DutyDataGrid from the load grid; the arrays below are sized from its
        ' row count, so it must run first.
        Call DutyTime()

        ' Periods are numbered from 1, as the section sums below count them.
        Dim eDDutyAMP(DutyDataGrid.Rows.Count) As Double
        Dim eDDutyMinute(DutyDataGrid.Rows.Count) As Double

        Dim eDTotal As Double = DutyDataGrid.Rows.Count
        ' eDTotal, the number of duty steps, is the upper bound, so these arrays also run from 0
        ' to eDTotal with slot 0 left empty.
        Dim eDArea(eDTotal) As Object
        Dim eDDutyTime(eDTotal) As Object
        Dim CapacityTotal(eDTotal) As Object

        Dim eDi As Integer
        For eDi = 0 To DutyDataGrid.Rows.Count - 1

            eDDutyAMP(eDi + 1) = DutyDataGrid.Rows(eDi).Cells("AMP").Value
            eDDutyMinute(eDi + 1) = DutyDataGrid.Rows(eDi).Cells("DURATION").Value

        Next

        Dim eDp As Double
        ' Pass p sizes the section of steps 1 to p as the sum over j of (change in current at step
        ' j) times (kT factor for the time from the start of step j to the end of step p).
        ' Example: 100 A for 60 min then 50 A for 30 min gives p=1: 100·k(60), and p=2: 100·k(90)
        ' − 50·k(30).
        For eDp = 1 To eDTotal
            CapacityTotal(eDp) = 0
            ' eDArea(1) is the first step's full current; later entries are the change from the
            ' step before, and are negative when the current falls.
            eDArea(1) = eDDutyAMP(1)

            For eDi = 2 To eDp
                eDArea(eDi) = eDDutyAMP(eDi) - eDDutyAMP(eDi - 1)

            Next
            ' eDDutyTime(i) sums the minutes of steps i through p, which is the time from the
            ' start of step i to the end of the section.
            For eDi = 1 To eDp
                eDDutyTime(eDi) = 0
                For eDj = eDi To eDp
                    eDDutyTime(eDi) += eDDutyMinute(eDj)
                Next
            Next

            For eDj = 1 To eDp
                ' Select without a sort order returns matches in table order, so the factor comes
                ' from the first row whose Minutes is at least the needed time, and the table's
                ' row order decides which row that is. InvariantCulture keeps a decimal point in
                ' the filter text whatever the user's locale.
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Battery kT Factors").Select("[Minutes]>=" & Convert.ToString(eDDutyTime(eDj), System.Globalization.CultureInfo.InvariantCulture))

                ' A time longer than any in the table stops the run here, before any size is set.
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Data Is Not Available In Library !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)

                    Exit Sub
                End If

                ' Only the three listed texts pick their own column; any other end-of-cell voltage
                ' text uses the V169 factors.
                Select Case EndofCellVoltT.Text

                    Case "1.69"
                        CapacityTotal(eDp) += eDArea(eDj) * dradaRioRecordRow(0)("V169")

                    Case "1.75"
                        CapacityTotal(eDp) += eDArea(eDj) * dradaRioRecordRow(0)("V175")

                    Case "1.81"
                        CapacityTotal(eDp) += eDArea(eDj) * dradaRioRecordRow(0)("V181")
                    Case Else
                        CapacityTotal(eDp) += eDArea(eDj) * dradaRioRecordRow(0)("V169")

                End Select

            Next

        Next

        ' Slot 0 is never filled and sorts first, so after the ascending sort the largest section
        ' total sits at index eDTotal and becomes the size before the random load and correction
        ' factors.
        Array.Sort(CapacityTotal)
        BatterySizeT.Value = CapacityTotal(eDTotal)

        ' The random load adds its capacity times the kT factor for its own duration, with the
        ' column chosen by the same voltage rule, on top of the largest section.
        If RandomLoadCB.Checked = ButtonCheckState.Checked Then
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Battery kT Factors").Select("[Minutes]>=" & RandomDurationT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))

            If dradaRioRecordRow.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Data Is Not Available In Library !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim X As Double
            Select Case EndofCellVoltT.Text
                Case "1.69"
                    X = RandomCapacityT.Value * dradaRioRecordRow(0)("V169")
                Case "1.75"
                    X = RandomCapacityT.Value * dradaRioRecordRow(0)("V175")
                Case "1.81"
                    X = RandomCapacityT.Value * dradaRioRecordRow(0)("V181")
                Case Else
                    X = RandomCapacityT.Value * dradaRioRecordRow(0)("V169")

            End Select

            BatterySizeT.Value = BatterySizeT.Value + X

        End If

        ' The temperature correction factor comes from the first row in table order whose TEMP is
        ' at or above the room temperature; the design and aging factors are multiplied in at the
        ' same step.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Batttery Temperature").Select("[TEMP]>=" & RoomTempT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture))

        If dradaRioRecordRow.Count > 0 Then
            BatterySizeT.Value = (BatterySizeT.Value * DesignFactorT.Value * AgingFactorT.Value) * dradaRioRecordRow(0)("CF")
        Else
            ' A room temperature above every row falls back to the CF of the table's last row.
            BatterySizeT.Value = (BatterySizeT.Value * DesignFactorT.Value * AgingFactorT.Value) * dradaRioLibraryDataSet.Tables("Batttery Temperature").Rows(dradaRioLibraryDataSet.Tables("Batttery Temperature").Rows.Count - 1)("CF")

        End If


        ' ENABLING SAVED & GRAPH TAB SELECTED AFTER CALCULATION IS OVER

        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        GraphTabT.Enabled = True


        ' AFTER CALCULATION IS OVER GRAPH IS GENERATED AUTOMATICALLY

        GraphGenerateB.PerformClick()

        ' To Save The Project For ReSave & Same Save
        MyBase.TextExtra = "*"
        Refresh()

        ' Switches the tab control to its second page once the run finishes.
        eDTabControl.SelectedIndex = 1

    End Sub
    ''' <summary>
    ''' Walks the timeline one minute at a time from the earliest start to the latest end, sums the
    ''' currents of the loads active in each minute, and opens a new duty step whenever that sum
    ''' changes.
    ''' </summary>
    Private Sub DutyTime()        'REORDERING DUTY CURVE ON TIME AXIS

        ' The duty grid is rebuilt from scratch on every call.
        DutyDataGrid.Rows.Clear()

        Dim eDEndMinutes(BatteryDataGrid.Rows.Count) As Double
        Dim eDStartMinutes(BatteryDataGrid.Rows.Count) As Double

        Dim eDMaxTime, eDFirstMinute As Integer
        Dim eDPreviousAmp As Double = 0
        Dim eDDurationTime As Integer = 0
        Dim eDLRatingStep As Integer = 1

        ' These step arrays have indices 0 to 50, which bounds both the number of load rows that
        ' get labels and the number of steps recorded.
        Dim eDDutyLabels(50) As String
        Dim eDStepDuties(50) As String
        Dim eDStepAmps(50) As Double
        Dim eDStepMinutes(50) As Double
        Dim eDStepDuty As String = ""

        Dim eDStepAmp As Double = 0

        Dim eDi As Integer
        For eDi = 0 To BatteryDataGrid.Rows.Count - 1

            ' eDEndMinutes gets ToMinute and eDStartMinutes gets FromMinute. So eDMaxTime comes
            ' from the end minutes and eDFirstMinute from the start minutes.
            eDEndMinutes(eDi) = BatteryDataGrid.Rows(eDi).Cells("ToMinute").Value
            eDStartMinutes(eDi) = BatteryDataGrid.Rows(eDi).Cells("FromMinute").Value

        Next

        ' Sorting by start minute makes DUTY1, DUTY2 and so on follow start order, because labels
        ' are assigned by row position below; the min and max taken from the arrays do not depend
        ' on row order.
        BatteryDataGrid.Sort(BatteryDataGrid.Columns("FromMinute"), System.ComponentModel.ListSortDirection.Ascending)

        Array.Sort(eDEndMinutes)
        ' Assigning to Integer rounds fractional minutes, so the walk covers whole minutes only.
        eDMaxTime = eDEndMinutes.Max
        eDFirstMinute = eDStartMinutes.Min

        For eDi = 0 To BatteryDataGrid.Rows.Count - 1

            eDDutyLabels(eDi) = "DUTY" & eDi + 1
            eDStepDuties(eDi) = ""
            eDStepAmps(eDi) = 0
            eDStepMinutes(eDi) = 0

        Next

        For eDi = eDFirstMinute To eDMaxTime

            eDStepDuty = ""
            eDStepAmp = 0

            For eDj = 0 To BatteryDataGrid.Rows.Count - 1
                ' A load counts for minute i only when both i and i+1 lie in its From–To range, so
                ' a load from 0 to 60 covers minutes 0 to 59 but not 60.
                If eDi >= BatteryDataGrid.Rows(eDj).Cells("FromMinute").Value And eDi <= BatteryDataGrid.Rows(eDj).Cells("ToMinute").Value And eDi + 1 >= BatteryDataGrid.Rows(eDj).Cells("FromMinute").Value And eDi + 1 <= BatteryDataGrid.Rows(eDj).Cells("ToMinute").Value Then
                    eDStepDuty = eDStepDuty & eDDutyLabels(eDj) & " + "
                    eDStepAmp += BatteryDataGrid.Rows(eDj).Cells("CurrentAmp").Value
                End If
            Next
            ' In VB an empty string equals Nothing, so a minute with no active loads skips the
            ' trim.
            If eDStepDuty = Nothing Then


            Else
                ' Drops the final "+" and the space after it from the joined labels.
                eDStepDuty = Microsoft.VisualBasic.Left(eDStepDuty, eDStepDuty.Length - 2)
            End If

            eDDurationTime = eDDurationTime + 1
            ' A step is closed when the summed current changes. eDDurationTime then holds the
            ' minutes of the step just ended, so each step's length lands in eDStepMinutes one
            ' slot after its own eDStepDuties and eDStepAmps. The minute after the latest end
            ' always sums to zero, which closes the last load step.
            If eDStepAmp <> eDPreviousAmp Then

                eDStepDuties(eDLRatingStep) = eDStepDuty
                eDStepAmps(eDLRatingStep) = eDStepAmp
                eDStepMinutes(eDLRatingStep) = eDDurationTime
                eDLRatingStep = eDLRatingStep + 1

                eDPreviousAmp = eDStepAmp
                eDDurationTime = 0

            End If

        Next
        For eDi = 0 To eDLRatingStep - 1
            ' Slot 0 and any step where no load is active, such as a zero-current gap, have empty
            ' duty text and are left out; Srno is taken from the row count so the numbering stays
            ' consecutive.
            If eDStepDuties(eDi) = Nothing Then Continue For
            DutyDataGrid.Rows.Add()

            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("Srno").Value = DutyDataGrid.Rows.Count
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("DUTY").Value = eDStepDuties(eDi)
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("AMP").Value = eDStepAmps(eDi)
            ' Because of that offset, the duration is read from eDStepMinutes(eDi + 1). Example:
            ' 100 A over 0–60 and 50 A over 60–90 give DUTY1 at 100 A for 60 minutes and DUTY2
            ' at 50 A for 30 minutes.
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("DURATION").Value = eDStepMinutes(eDi + 1)
        Next

    End Sub
    ''' <summary>
    ''' Writes every form input and result into eDRow; the scalar fields are the same on each call,
    ''' while eDi picks which load-grid row and duty-grid row fill the grid columns.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text

        eDRow("Battery ID") = BatteryIDT.Text
        eDRow("Battery Size") = BatterySizeT.Value

        ' Once eDi passes the end of a grid, that grid's columns are set to DBNull, so one set of
        ' rows can carry two grids of different lengths.
        If eDi >= BatteryDataGrid.Rows.Count Then
            eDRow("Load ID") = DBNull.Value
            eDRow("Current (Amp)") = DBNull.Value
            ' Column names are used exactly as the table defines them, including spellings such as
            ' "Minite" and "Duretion" and the double space in "To  (Minite)"; a mismatch makes the
            ' DataRow indexer throw.
            eDRow("From (Minite)") = DBNull.Value
            eDRow("To  (Minite)") = DBNull.Value

        Else
            eDRow("Load ID") = BatteryDataGrid.Rows(eDi).Cells("LoadID").Value
            eDRow("Current (Amp)") = BatteryDataGrid.Rows(eDi).Cells("CurrentAmp").Value
            eDRow("From (Minite)") = BatteryDataGrid.Rows(eDi).Cells("FromMinute").Value
            eDRow("To  (Minite)") = BatteryDataGrid.Rows(eDi).Cells("ToMinute").Value

        End If


        If RandomLoadCB.Checked = ButtonCheckState.Checked Then
            eDRow("Random Load") = True
        Else
            eDRow("Random Load") = False
        End If

        eDRow("Capacity") = RandomCapacityT.Value
        eDRow("Duretion") = RandomDurationT.Value
        eDRow("End of Cell Volt") = EndofCellVoltT.Text

        eDRow("Room Temp") = RoomTempT.Value
        eDRow("Design Factor") = DesignFactorT.Value
        eDRow("Aging Factor") = AgingFactorT.Value

        If eDi >= DutyDataGrid.Rows.Count Then
            eDRow("Sr no") = DBNull.Value
            eDRow("Duty") = DBNull.Value
            eDRow("Duty Amp") = DBNull.Value
            eDRow("Duty Duration") = DBNull.Value
        Else
            eDRow("Sr no") = DutyDataGrid.Rows(eDi).Cells("Srno").Value
            eDRow("Duty") = DutyDataGrid.Rows(eDi).Cells("DUTY").Value
            eDRow("Duty Amp") = DutyDataGrid.Rows(eDi).Cells("AMP").Value
            eDRow("Duty Duration") = DutyDataGrid.Rows(eDi).Cells("DURATION").Value
        End If

        If TitleCB.Checked = True Then
            eDRow("Title text") = True
        Else
            eDRow("Title text") = False
        End If

        eDRow("Title Text of Graph") = TitleTextT.Text

        eDRow("X Scale Max") = XMaxScaleT.Value
        eDRow("X Scale Min") = XMinScaleT.Value
        eDRow("Y scale Max") = YMaxScaleT.Value
        eDRow("Y scale Min") = YMinScaleT.Value

        If LegendsCB.Checked = True Then
            eDRow("Legend") = True
        Else
            eDRow("Legend") = False
        End If

        eDRow("Horizontal") = HorizontalT.Text
        eDRow("Vertical") = VerticalT.Text

        If HorizontalGridLineCB.Checked = True Then
            eDRow("Horizontal Grid") = True
        Else
            eDRow("Horizontal Grid") = False
        End If

        If VerticalGridLineCB.Checked = True Then
            eDRow("Vertical Grid") = True
        Else
            eDRow("Vertical Grid") = False
        End If

        eDRow("Remarks") = RemarksT.Text


    End Sub
    ''' <summary>
    ''' Restores the form from one saved row. Scalar fields are overwritten on each call, so the
    ''' last row read wins, while each non-null load or duty entry is appended as a new grid row
    ''' without clearing existing ones.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")

        BatteryIDT.Text = eDRow("Battery ID")
        BatterySizeT.Value = eDRow("Battery Size")

        ' A DBNull Load ID marks a row past the end of the saved load grid, so no load row is
        ' added.
        If IsDBNull(eDRow("Load ID")) Then
        Else
            BatteryDataGrid.Rows.Add()
            BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("LoadID").Value = eDRow("Load ID")
            BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("CurrentAmp").Value = eDRow("Current (Amp)")
            BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("FromMinute").Value = eDRow("From (Minite)")
            BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("ToMinute").Value = eDRow("To  (Minite)")

        End If

        ' The stored flags are compared to True through late binding and mapped back onto the
        ' check states.
        If eDRow("Random Load") = True Then
            RandomLoadCB.Checked = ButtonCheckState.Checked
        Else
            RandomLoadCB.Checked = ButtonCheckState.Unchecked
        End If

        RandomCapacityT.Value = eDRow("Capacity")
        RandomDurationT.Value = eDRow("Duretion")
        EndofCellVoltT.Text = eDRow("End of Cell Volt")

        RoomTempT.Value = eDRow("Room Temp")
        DesignFactorT.Value = eDRow("Design Factor")
        AgingFactorT.Value = eDRow("Aging Factor")

        ' A DBNull Duty marks a row past the end of the saved duty grid, so no duty row is added.
        If IsDBNull(eDRow("Duty")) Then
        Else
            DutyDataGrid.Rows.Add()
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("Srno").Value = eDRow("Sr no")
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("DUTY").Value = eDRow("Duty")
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("AMP").Value = eDRow("Duty Amp")
            DutyDataGrid.Rows(DutyDataGrid.Rows.Count - 1).Cells("DURATION").Value = eDRow("Duty Duration")
        End If
        If eDRow("Title text") = True Then
            TitleCB.Checked = True
        Else
            TitleCB.Checked = False
        End If


        TitleTextT.Text = eDRow("Title Text of Graph")

        XMaxScaleT.Value = eDRow("X Scale Max")
        XMinScaleT.Value = eDRow("X Scale Min")
        YMaxScaleT.Value = eDRow("Y scale Max")
        YMinScaleT.Value = eDRow("Y scale Min")

        If eDRow("Legend") = True Then
            LegendsCB.Checked = True
        Else
            LegendsCB.Checked = False
        End If

        HorizontalT.Text = eDRow("Horizontal")
        VerticalT.Text = eDRow("Vertical")

        If eDRow("Horizontal Grid") = True Then
            HorizontalGridLineCB.Checked = True
        Else
            HorizontalGridLineCB.Checked = False
        End If

        If eDRow("Vertical Grid") = True Then
            VerticalGridLineCB.Checked = True
        Else
            VerticalGridLineCB.Checked = False
        End If

        ' Remarks is the only text field checked for DBNull before use; a null clears the box.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If


    End Sub

End Class
