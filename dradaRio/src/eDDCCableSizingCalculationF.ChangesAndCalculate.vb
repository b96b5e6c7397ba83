' Drives a DC cable sizing form: it tracks unsaved input, prepares an embedded spreadsheet, and
' picks a conductor size and a number of parallel runs from a cable table. eDFormChangedEvents
' wires the input controls on the input tab to eDFormChanged. eDFormChanged sets the "*" marker in
' TextExtra and locks the results and saved tabs until ResultB_Click recalculates. ResultB_Click
' filters either the library table or a custom table, walks its rows, and stops at the first size
' whose voltage drop falls under the limit. Clicking a grid row reruns the same formulas for that
' one cable, reusing the DC current from the last calculation. FormClosing reads the marker to
' decide whether to ask before closing, and reports the outcome through Tag.
Imports System.IO
Imports unvell.ReoGrid
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Security.Permissions

Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' ResultB is shown only while the input tab is selected; a page with any other name leaves its
    ''' visibility unchanged.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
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
    ''' <summary>
    ''' TextExtra "*" means inputs changed since the last save. Declining the prompt cancels the
    ''' close, and Tag records which path was taken. With no pending changes, a "Data Modified" tag
    ''' becomes "Modified" and any other tag becomes "Not Modified".
    ''' </summary>
    Private Sub eDDCCableSizingCalculationF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = System.Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the comparison workbook, embedded as a manifest resource, into the ReoGrid control and
    ''' locks it so only the input cells accept typing. Any failure, including a missing resource,
    ''' is shown in an error dialog instead of being thrown.
    ''' </summary>
    Private Sub eDArrangeExcel()
        Dim eXMsg As String
        Try
            eDFileStream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("dradaRio.eD-CableLossCompare-DC.xlsx")
            eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)
            eDWorkSheet = eDSpreadSheet.CurrentWorksheet
            eDWorkSheet.SetSettings(WorksheetSettings.View_ShowHeaders, False)
            eDWorkSheet.SetSettings(CType(393216L, WorksheetSettings), False)
            ' Trims the sheet to 28 rows by 7 columns (A1:G28) and hides six rows starting at row
            ' 0.
            eDWorkSheet.SetRows(28)
            eDWorkSheet.SetCols(7)
            eDWorkSheet.HideRows(0, 6)
            ' The whole range is made read-only first and the editable blocks are reopened
            ' afterwards; reversing the order would leave every cell locked.
            eDWorkSheet.Ranges("A1:G28").IsReadonly = True
            eDWorkSheet.Ranges("D9:E15").IsReadonly = False
            eDWorkSheet.Ranges("D17:D20").IsReadonly = False
            eDWorkSheet.Ranges("E17:E20").IsReadonly = False
            ' Editable numeric cells show two decimals with a thousands separator; E9:E15 is
            ' editable but gets no format here.
            eDWorkSheet.SetRangeDataFormat("D9:D15", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("D17:D20", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("E17:E20", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
        Catch ex As Exception
            eXMsg = ex.Message
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), eXMsg, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Widens the drop-down list so the longest item fits, measured with the combo's own font. The
    ''' width only grows and never shrinks below the current DropDownWidth. When there are more
    ''' items than MaxDropDownItems, the list shows a scroll bar, so its width is added to each
    ''' measured item.
    ''' </summary>
    Private Sub AllCombo_DropDown(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles InsulationTypeT.DropDown, CoreT.DropDown, InstalationMethodT.DropDown, UnitT.DropDown
        dradaRioComboBox = DirectCast(Sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For i As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' Graphics from CreateGraphics must be disposed here, or a handle would leak on every
        ' drop-down.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub

    Private Sub XTempT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles XTempT.SelectionChangeCommitted

    End Sub
    ''' <summary>
    ''' Subscribes each supported input control under InputTabT to eDFormChanged, so any edit marks
    ''' the form dirty; controls of other types are not watched. Combo boxes use
    ''' SelectionChangeCommitted, which fires on user selection and not when code sets the
    ''' selection. Calling this twice would attach duplicate handlers.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDCtrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf eDCtrl Is CheckBox Then
                AddHandler DirectCast(eDCtrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is RadioButton Then
                AddHandler DirectCast(eDCtrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is TextBox Then
                AddHandler DirectCast(eDCtrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is DoubleInput Then
                AddHandler DirectCast(eDCtrl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCtrl Is ComboBoxEx Then
                AddHandler DirectCast(eDCtrl, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Any input edit invalidates the shown results. The results and saved tabs stay disabled until
    ''' ResultB_Click finishes, and the "*" marker makes FormClosing ask before closing.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not ResultB.Visible Then ResultB.Visible = True
        Me.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
    End Sub
    Private Sub ResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultB.Click
        Dim eDRowIndex As Integer = 0
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
        ' If any listed input is empty, the method stops here and both tabs stay disabled.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", TripTimeT, SCCurrentT, OperatingVoltageT, OperatingLoadT, NominalVoltageDropLimitT, CableLengthT, FinalCableTempT) Then Exit Sub
        DCCurrentTT.Value = dradaRioDCCurrent(OperatingLoadT.Value, Convert.ToDouble(OperatingVoltageT.Text), UnitT.Text)
        ' Short-circuit current is scaled by the square root of the trip time before it is
        ' compared with the withstand rating; for example, 10 kA with a 0.25 s trip gives 10 × 0.5
        ' = 5 kA.
        SCCurrentTT.Value = SCCurrentT.Value * Math.Sqrt(TripTimeT.Value)
        If eDCableDataB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            ' Library path: keeps only cables matching cores and insulation whose voltage rating
            ' and short-circuit capacity are at least the required values.
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable DC"))
            eDDataTableView.RowFilter = "[Cores]='" & CoreT.Text & "' And [Insulation Type]='" & InsulationTypeT.Text & "' And [DC Voltage Rating (Volt)] >='" & OperatingVoltageT.Value & "'And [Short Circuit Withstand Capacity (kA)] >='" & SCCurrentTT.Value & "'"
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Cable Library Doesn't Have Data For Selected Cable Configuration", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Different Values: Core\Insulation\Voltage\Short Circuit", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' An ascending sort by conductor size makes the loop below try the smallest size
            ' first.
            eDDataTableView.Sort = "[Conductor Size (sq mm)]"
        Else
            ' Custom path: the table must exist and have rows, and it is used unsorted, so rows
            ' are tried in their stored order.
            If eDDataTableTemp Is Nothing Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Custom Data Not Set", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Different Values: Core\Insulation\Voltage\Short Circuit", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            If eDDataTableTemp.Rows.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Custom Data Not Set", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Different Values: Core\Insulation\Voltage\Short Circuit", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            eDDataTableView = New DataView(eDDataTableTemp)
        End If
        ' NoOfCableTT is the number of parallel runs; it starts at one and only grows.
        NoOfCableTT.Value = 1
MoreParaLbl:
        ' Each row is tested with the current run count, and a row whose total rating is below the
        ' DC current is skipped. When a qualifying row fails the drop limit, the run count goes up
        ' and the loop moves to the next row with that count. Leaving by GoTo keeps eDRowIndex on
        ' the accepted row for use after ResultLbl.
        For eDRowIndex = 0 To eDDataTableView.Count - 1
            Select Case InstalationMethodT.Text
                Case "On Surface"
                    ' A missing rating (DBNull) becomes 0, which aborts the whole calculation
                    ' below rather than skipping the row.
                    eDCableCurrentRating = If(IsDBNull(eDDataTableView.Item(eDRowIndex).Item("Current Rating On Surface (Amp)")), 0, eDDataTableView.Item(eDRowIndex).Item("Current Rating On Surface (Amp)"))
                Case "Air"
                    eDCableCurrentRating = If(IsDBNull(eDDataTableView.Item(eDRowIndex).Item("Current Rating In Air (Amp)")), 0, eDDataTableView.Item(eDRowIndex).Item("Current Rating In Air (Amp)"))
            End Select
            If eDCableCurrentRating <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Current Rating Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data/Select Another Cable From Library", MessageBoxIcon.Information)
                Exit Sub
            Else
                If eDCableCurrentRating * NoOfCableTT.Value >= DCCurrentTT.Value Then
                    CableSizeTT.Text = eDDataTableView.Item(eDRowIndex).Item("Conductor Size (sq mm)")
                    ' Library resistance is per km, so dividing by 1000 gives ohms per metre, and
                    ' CableLengthT is taken in metres.
                    ResistanceAt20TT.Value = eDDataTableView.Item(eDRowIndex).Item("Conductor DC Resistance (Ohm/km at 20°C)") / 1000
                    ' Corrects resistance linearly from 20 °C to the final cable temperature,
                    ' using 0.004041 per °C. For example, 1.15 Ω/km at 70 °C gives 0.00115 × (1 +
                    ' 0.004041 × 50) ≈ 0.001382 Ω/m.
                    ResistanceAtFinalTT.Value = ResistanceAt20TT.Value * (1 + 0.004041 * (FinalCableTempT.Value - 20))
                    ' Parallel runs divide the resistance by NoOfCableTT, and the factor 2 counts
                    ' both the go and return conductors. With 100 A, 0.001382 Ω/m, one run and 50
                    ' m: 100 × 0.001382 × 2 × 50 ≈ 13.82 V, which is about 6.28 % of 220 V.
                    VoltageDropTT.Value = DCCurrentTT.Value * (ResistanceAtFinalTT.Value / NoOfCableTT.Value) * 2 * CableLengthT.Value
                    VoltageDropPTT.Value = VoltageDropTT.Value / OperatingVoltageT.Value * 100
                    ' Loss is I²R in kW; the example above gives 100² × 0.1382 Ω / 1000 ≈ 1.38 kW.
                    PowerLossTT.Value = DCCurrentTT.Value * DCCurrentTT.Value * ((ResistanceAtFinalTT.Value / NoOfCableTT.Value) * 2 * CableLengthT.Value) / 1000
                    ' The load is brought to kW before taking the percentage: WATT is divided by
                    ' 1000, and AMP is multiplied by the operating voltage and then divided by
                    ' 1000. Any other unit text leaves PowerLossPTT unchanged.
                    Select Case UnitT.Text
                        Case "KW"
                            PowerLossPTT.Value = PowerLossTT.Value / OperatingLoadT.Value * 100
                        Case "WATT"
                            PowerLossPTT.Value = PowerLossTT.Value / (OperatingLoadT.Value / 1000) * 100
                        Case "AMP"
                            PowerLossPTT.Value = PowerLossTT.Value / (OperatingLoadT.Value * Convert.ToDouble(OperatingVoltageT.Text) / 1000) * 100
                    End Select
                    ' The limit is strict, so a drop exactly equal to the limit counts as failing.
                    If VoltageDropPTT.Value < NominalVoltageDropLimitT.Value Then
                        GoTo ResultLbl
                    Else
                        NoOfCableTT.Value += 1
                    End If
                End If
            End If
        Next
        ' Reaching here means no row passed both checks; one more run is added and the scan
        ' restarts from the first row, repeating with ever more runs until a row passes.
        NoOfCableTT.Value += 1
        GoTo MoreParaLbl
ResultLbl:
        ' For library results the grid is rebound with the same filter as the view. The row at
        ' eDRowIndex then has its fifth cell selected and is scrolled to the top.
        If eDCableDataB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            dradaRioDataGridViewSetup(eDDCCableDataGDTT, eDDataTable)
            eDDCCableDataGDTT.ClearFilter(True, Nothing)
            eDDCCableDataGDTT.LoadFilter("[Cores]='" & CoreT.Text & "' And [Insulation Type]='" & InsulationTypeT.Text & "' And [DC Voltage Rating (Volt)] >='" & OperatingVoltageT.Value & "'And [Short Circuit Withstand Capacity (kA)] >='" & SCCurrentTT.Value & "'", Nothing)
            dradaRioDataGridViewSetup(eDDCCableDataGDTT, eDDataTable)
            eDDCCableDataGDTT.CurrentCell = eDDCCableDataGDTT.Rows(eDRowIndex).Cells(4)
            eDDCCableDataGDTT.FirstDisplayedScrollingRowIndex = eDRowIndex
            MoreParaBS_Click(sender, e)
            eDFlyOut.Close()
        Else
            dradaRioDataGridViewSetup(eDDCCableDataGDTT, eDDataTableTemp)
        End If
        ' A fresh result is unsaved, so the marker is set and both tabs are enabled again; index 1
        ' switches to the second tab.
        Me.TextExtra = "*"
        Me.SavedTabT.Enabled = True
        Me.ResultsTabT.Enabled = True
        eDTabControl.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Runs on CellClick and recalculates for the clicked cable, looked up in eDDataTable by its
    ''' PID. It relies on DCCurrentTT from the last ResultB_Click. Resistance, both current ratings
    ''' and short-circuit capacity must be present and non-zero; otherwise it shows a message and
    ''' changes nothing.
    ''' </summary>
    Private Sub eDDCCableDataGDTT_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDDCCableDataGDTT.CellClick
        If eDDCCableDataGDTT.SelectedRows.Count <= 0 Then Exit Sub
        dradaRioRecordRow = eDDataTable.Select("[PID]=" & eDDCCableDataGDTT.SelectedRows(0).Cells("PID").Value)
        If IsDBNull(dradaRioRecordRow(0).Item("Conductor DC Resistance (Ohm/km at 20°C)")) OrElse dradaRioRecordRow(0).Item("Conductor DC Resistance (Ohm/km at 20°C)") = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Resistance Data Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data", MessageBoxIcon.Information)
            Exit Sub
        End If
        If IsDBNull(dradaRioRecordRow(0).Item("Current Rating In Air (Amp)")) OrElse dradaRioRecordRow(0).Item("Current Rating In Air (Amp)") = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Current Rating In Air Data Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data", MessageBoxIcon.Information)
            Exit Sub
        End If
        If IsDBNull(dradaRioRecordRow(0).Item("Current Rating On Surface (Amp)")) OrElse dradaRioRecordRow(0).Item("Current Rating On Surface (Amp)") = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Current Rating On Surface For Single Cable Data Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data", MessageBoxIcon.Information)
            Exit Sub
        End If
        If IsDBNull(dradaRioRecordRow(0).Item("Short Circuit Withstand Capacity (kA)")) OrElse dradaRioRecordRow(0).Item("Short Circuit Withstand Capacity (kA)") = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Short Circuit Withstand Capacity Data Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data", MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Uses the same formulas as ResultB_Click but for one fixed size, so only the run count
        ' increases, one per pass, until the drop falls under the limit. Unlike ResultB_Click, it
        ' does not set the "*" marker.
        NoOfCableTT.Value = 1
MoreParaLbl:
        Select Case InstalationMethodT.Text
            Case "On Surface"
                eDCableCurrentRating = dradaRioRecordRow(0).Item("Current Rating On Surface (Amp)")
            Case "Air"
                eDCableCurrentRating = dradaRioRecordRow(0).Item("Current Rating In Air (Amp)")
        End Select
        If eDCableCurrentRating <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Current Rating Is Not Available For Selected Cable Size", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Update Library Data/Select Another Cable From Library", MessageBoxIcon.Information)
            Exit Sub
        Else
            If eDCableCurrentRating * NoOfCableTT.Value >= DCCurrentTT.Value Then
                CableSizeTT.Text = dradaRioRecordRow(0).Item("Conductor Size (sq mm)")
                ResistanceAt20TT.Value = dradaRioRecordRow(0).Item("Conductor DC Resistance (Ohm/km at 20°C)") / 1000
                ResistanceAtFinalTT.Value = ResistanceAt20TT.Value * (1 + 0.004041 * (FinalCableTempT.Value - 20))
                VoltageDropTT.Value = DCCurrentTT.Value * (ResistanceAtFinalTT.Value / NoOfCableTT.Value) * 2 * CableLengthT.Value
                VoltageDropPTT.Value = VoltageDropTT.Value / OperatingVoltageT.Value * 100
                PowerLossTT.Value = DCCurrentTT.Value * DCCurrentTT.Value * ((ResistanceAtFinalTT.Value / NoOfCableTT.Value) * 2 * CableLengthT.Value) / 1000
                Select Case UnitT.Text
                    Case "KW"
                        PowerLossPTT.Value = PowerLossTT.Value / OperatingLoadT.Value * 100
                    Case "WATT"
                        PowerLossPTT.Value = PowerLossTT.Value / (OperatingLoadT.Value / 1000) * 100
                    Case "AMP"
                        PowerLossPTT.Value = PowerLossTT.Value / (OperatingLoadT.Value * Convert.ToDouble(OperatingVoltageT.Text) / 1000) * 100
                End Select
                If VoltageDropPTT.Value < NominalVoltageDropLimitT.Value Then
                    ResultsTabT.Enabled = True
                    SavedTabT.Enabled = True
                    eDTabControl.SelectedIndex = 1
                    Exit Sub
                End If
            End If
        End If
        NoOfCableTT.Value += 1
        GoTo MoreParaLbl
    End Sub
End Class
