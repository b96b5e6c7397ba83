Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPanelHeatLoadCalculationFTests
    ''' <summary>Opens the tool, picks 10 × MCCB 250 A (15 W a phase, 3 phases) from the device list and enters a 2 × 0.8 × 0.6 m panel.</summary>
    Private Shared Function eDOpenWithDevices() As dradaRio.eDPanelHeatLoadCalculationF
        Dim f = CType(eDOpenTool("Panel Heat Load Calculations"), dradaRio.eDPanelHeatLoadCalculationF)
        ' The row whose PID cell equals 8 is found by scanning the library grid. Making its Device
        ' Type cell current is what picks that device. The comparison is late bound, so it works
        ' whatever numeric type the cell holds.
        f.DeviceHeatLoadGD.CurrentCell = f.DeviceHeatLoadGD.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("PID").Value = 8).Cells("Device Type")
        f.QuantityT.Value = 10
        ' Each Select click adds a new row for the current device with QuantityT's count. The
        ' tests rely on a new row every time rather than a merge: the copy test ends with three
        ' rows for the same MCCB.
        f.eDSelectB.PerformClick()
        f.PanelHeightT.Value = 2 : f.PanelWidthT.Value = 0.8 : f.PanelDepthT.Value = 0.6
        ' The 35 °C ambient and 45 °C limit give the 10 °C difference that, with the 5.5 constant,
        ' feeds every airflow figure asserted below.
        f.AmbienttemperatureT.Value = 35 : f.DesiredMaximumtemperatureinsidetheenclosureT.Value = 45 : f.ConstantforPanelMaterialT.Value = 5.5
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesTheFanAirflowForThePanelsHeat()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         ' One Select gives one row. Its 10 × 15 W × 3 phases = 450 W is already
                         ' totalled before Result is clicked.
                         Assert.Equal(1, f.DevicePowerLossCalculationGD.Rows.Count)
                         Assert.Equal(450.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         f.ResultB.PerformClick()
                         ' Free standing: A = 1.8 × 2 × (0.8 + 0.6) + 1.4 × 0.8 × 0.6 = 5.712 m²; 0 to 1000 m: 3.1.
                         Assert.Equal(5.712, f.OpenSurfaceAreaPanelTT.Value, 6)
                         ' The field holds the ambient 35 plus the rise 450 / (5.712 × 5.5) = 450
                         ' / 31.416 ≈ 14.32, so about 49.32.
                         Assert.Equal(35 + 450 / (5.712 * 5.5), f.PanelTemperatureRiseTT.Value, 6)
                         ' The heat the walls shed at the 10 °C difference, 5.5 × 5.712 × 10 =
                         ' 314.16 W, is taken from 450 W, so 3.1 × 135.84 / 10 ≈ 42.11 m³/h.
                         Assert.Equal(3.1 * (450 - 5.5 * 5.712 * 10) / 10, f.AirflowrateRequiredMtrTT.Value, 6)
                         ' The CFM figure is the m³/h figure times 0.59, about 24.85.
                         Assert.Equal(3.1 * (450 - 5.5 * 5.712 * 10) / 10 * 0.59, f.AirflowrateRequiredCFMTT.Value, 6)
                         ' Every test ends the same way: TextExtra is emptied, then the form is
                         ' closed inside the same UI-thread call.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CalculatingAgainRecountsTheFansOfThePickedFan()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         f.ResultB.PerformClick()
                         ' 42.11 m³/h over the 105 m³/h fan: one fan.
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(1).Cells("Fan Shape")
                         ' 42.11 / 105 ≈ 0.40 gives one fan, so the count is rounded up rather
                         ' than to the nearest.
                         Assert.Equal(1.0, f.NoOfFansRequiredT.Value, 6)
                         ' Ten more MCCBs, 900 W: 3.1 × (900 − 5.5 × 5.712 × 10) / 10 = 181.61 m³/h, two of the same fan.
                         f.QuantityT.Value = 10 : f.eDSelectB.PerformClick()
                         ' Result must be clicked again for the new 900 W total. Fan row 1 stays
                         ' picked from before, and its count is asserted after this recalculation.
                         f.ResultB.PerformClick()
                         Assert.Equal(3.1 * (900 - 5.5 * 5.712 * 10) / 10, f.AirflowrateRequiredMtrTT.Value, 6)
                         ' 181.61 / 105 ≈ 1.73 rounds up to 2 fans.
                         Assert.Equal(2.0, f.NoOfFansRequiredT.Value, 6)
                         ' The fan list sorted by rated flow, largest first, as a click on its header does: 181.61 m³/h over the 20000 m³/h fan at the top, one fan.
                         f.ExhaustFanGD.Sort(f.ExhaustFanGD.Columns("Rated Flow (m³/h)"), System.ComponentModel.ListSortDirection.Descending)
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(0).Cells("Fan Shape")
                         ' The count is kept in a local before RemoveSort puts the rows back in
                         ' the library's order and row 1 is picked again.
                         Dim eDFansOfTheTopFan As Double = f.NoOfFansRequiredT.Value
                         ' The library's own order back, and the 105 m³/h fan picked again.
                         CType(f.ExhaustFanGD.DataSource, BindingSource).RemoveSort()
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(1).Cells("Fan Shape")
                         ' 181.61 m³/h is a small fraction of the 20000 m³/h fan's rating, and
                         ' that fraction rounds up to one fan.
                         Assert.Equal(1.0, eDFansOfTheTopFan, 6)
                         ' The first ten deleted with the Delete button: 450 W again and one fan; the last one deleted: 0 W.
                         f.DevicePowerLossCalculationGD.CurrentCell = f.DevicePowerLossCalculationGD.Rows(0).Cells("Quantity")
                         f.eDDeleteB.PerformClick()
                         Assert.Equal(1, f.DevicePowerLossCalculationGD.Rows.Count)
                         Assert.Equal(450.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         ' This recalculates at 450 W with row 1's fan still picked: 42.11 m³/h
                         ' again, so one fan.
                         f.ResultB.PerformClick()
                         Assert.Equal(1.0, f.NoOfFansRequiredT.Value, 6)
                         f.eDDeleteB.PerformClick()
                         Assert.Equal(0, f.DevicePowerLossCalculationGD.Rows.Count)
                         ' With no device rows left, the total drops to 0.
                         Assert.Equal(0.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub EditingAQuantityRetotalsTheDevicesHeat()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         f.DevicePowerLossCalculationGD.CurrentCell = f.DevicePowerLossCalculationGD.Rows(0).Cells("Quantity")
                         ' The cell's value is written directly, with no edit session, and that
                         ' alone retotals the panel heat.
                         f.DevicePowerLossCalculationGD.CurrentCell.Value = 4
                         ' 4 × 15 W × 3 phases.
                         Assert.Equal(180.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ACopyOpensWithEveryDeviceOfTheDesign()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         ' Two more Selects add separate rows of 2 and 1 MCCBs, 90 W and 45 W, for
                         ' 585 W in all.
                         f.QuantityT.Value = 2 : f.eDSelectB.PerformClick() : f.QuantityT.Value = 1 : f.eDSelectB.PerformClick()
                         f.ResultB.PerformClick()
                         ' A fan is picked before saving; the no-fan test shows a save without one
                         ' is refused with a message.
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(1).Cells("Fan Shape")
                         ' The saved rows are read from the shared global project tools data set
                         ' that the Save button writes to.
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The IDs are typed in lower case, but the table and the saved grid are
                         ' searched for PHL3, so they are stored in upper case.
                         f.DesignIDT.Text = "phl3" : f.PanelIDT.Text = "MCC-3"
                         f.SaveB.PerformClick()
                         ' Making the DesignID cell of PHL3 current chooses the design that
                         ' CreateCopy duplicates.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PHL3").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' Three devices (10, 2 and 1 MCCB 250 A) saved as three rows; the copy has three rows too: six under PHL3*.
                         Assert.Equal(6, eDTable.Select("[Design ID] LIKE 'PHL3*'").Length)
                         ' The pattern 'PHL3?*' needs at least one character after PHL3, so it
                         ' finds the copy and never the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("DesignID").Value) Like "PHL3?*").Cells("DesignID")
                         f.OpenB.PerformClick()
                         Assert.Equal(3, f.DevicePowerLossCalculationGD.Rows.Count)
                         ' Each copied device keeps its heat: 450, 90 and 45 W.
                         Assert.Equal({450.0, 90.0, 45.0}, f.DevicePowerLossCalculationGD.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("Total Heat Dissipated (Watt)").Value)))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheOnScreenSaveStoresTheDesignAndTheOnScreenOpenReopensIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The buttons a user sees on the headers of the Save and Stored Calculation pages, clicked with the mouse.
                         f.eDTabControl.SelectedPage = f.SavedTabT
                         f.DesignIDT.Text = "phl2" : f.PanelIDT.Text = "MCC-2"
                         eDClickOnScreen(eDShownButton(f, f.SaveB.Image))
                         ' Single() also proves that exactly one PHL2 row was written to the
                         ' table.
                         Assert.Equal(450.0, CDbl(eDTable.Select("[Design ID]='PHL2'").Single()("Total Heat Dissipated (Watts)")), 6)
                         ' Two more devices change the design; Open brings back the stored one.
                         f.QuantityT.Value = 2 : f.eDSelectB.PerformClick()
                         ' 450 + 2 × 15 × 3 = 540 W. This now differs from the stored 450 W, so
                         ' the reopened design can be told apart.
                         Assert.Equal(540.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         f.eDTabControl.SelectedPage = f.RetrieveTabT
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PHL2").Cells("DesignID")
                         eDClickOnScreen(eDShownButton(f, f.OpenB.Image))
                         ' Open replaces the grid's two device rows with the one stored row.
                         Assert.Equal(1, f.DevicePowerLossCalculationGD.Rows.Count)
                         Assert.Equal(450.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         ' The reopened device row keeps its heat, and a quantity edited in it retotals: 4 × 15 W × 3 phases.
                         Assert.Equal(450.0, CDbl(f.DevicePowerLossCalculationGD.Rows(0).Cells("Total Heat Dissipated (Watt)").Value), 6)
                         f.DevicePowerLossCalculationGD.CurrentCell = f.DevicePowerLossCalculationGD.Rows(0).Cells("Quantity")
                         f.DevicePowerLossCalculationGD.CurrentCell.Value = 4
                         Assert.Equal(180.0, f.TotalPowerDissipatedInsidePanelT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavingWithNoFanPickedKeepsTheStoredDesignAndScratchFile()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         f.ResultB.PerformClick()
                         ' Row 1's fan stores a size of 150x150, which is checked after the failed
                         ' second save.
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(1).Cells("Fan Shape")
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "phl5" : f.PanelIDT.Text = "MCC-5"
                         f.SaveB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' eDScratch receives the path of the scratch file this first project save
                         ' writes; it is read back at the end.
                         eDSaveScratchWork(f.eDSaveProject, "Panel Heat Load Calculations", eDScratch)
                         ' The user unpicks the fan and saves again: both saves ask for a fan, and the stored design and file stay whole.
                         f.ExhaustFanGD.ClearSelection()
                         ' The list is cleared so that only messages from the two saves below are
                         ' counted.
                         eDDialogTexts.Clear()
                         f.SaveB.PerformClick()
                         f.eDSaveProject.PerformClick()
                         ' There are exactly two messages: one from SaveB and one from the project
                         ' save.
                         Assert.Equal(2, eDDialogTexts.Where(Function(t) t.Contains("Select Exhaust Fan To Save")).Count())
                         Assert.Equal("150x150", eDTable.Select("[Design ID]='PHL5'").Single()("Fan Size LxH(mmxmm) OR Dia (mm)"))
                         Dim eDSaved As New DataSet : eDSaved.ReadXml(eDScratch)
                         ' The first table of the scratch file still holds the fan size of the
                         ' first save.
                         Assert.Equal("150x150", eDSaved.Tables(0).Rows(0)("Fan Size LxH(mmxmm) OR Dia (mm)"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithDevices()
                         ' Emptying the text, rather than setting a value, is what makes the input
                         ' null.
                         f.PanelWidthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' The Results page stays disabled after a refused calculation.
                         Assert.False(f.ResultsTabT.Enabled)
                         f.PanelWidthT.Value = 0.8
                         f.ResultB.PerformClick()
                         ' 42.11 m³/h over a 105 m³/h fan: one fan.
                         f.ExhaustFanGD.CurrentCell = f.ExhaustFanGD.Rows(1).Cells("Fan Shape")
                         Assert.Equal(1.0, f.NoOfFansRequiredT.Value, 6)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "phl1" : f.PanelIDT.Text = "MCC-1"
                         f.SaveB.PerformClick()
                         Assert.Equal("150x150", eDTable.Select("[Design ID]='PHL1'")(0)("Fan Size LxH(mmxmm) OR Dia (mm)"))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PHL1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' PHL1 and its copy both match LIKE 'PHL1*'.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'PHL1*'").Length)
                         ' The tick count makes the report's file name unique in the temp folder.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPanelHeat" & Date.Now.Ticks & ".xls")
                         ' PHL1 is picked again after the copy, so the report and the delete below
                         ' act on the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PHL1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' The report is an .xls workbook read back with NPOI; its row and
                             ' cell indexes are zero-based.
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("PANEL EXHAUST FAN")
                             ' Row 22, cell 2 holds the open surface area 5.712. Row 10 holds the
                             ' device name in cell 8 and its 450 W in cell 17.
                             Assert.Equal("5.712", eDSheet.GetRow(22).GetCell(2).ToString)
                             Assert.Equal("MCCB", eDSheet.GetRow(10).GetCell(8).ToString)
                             Assert.Equal("450", eDSheet.GetRow(10).GetCell(17).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the original PHL1 row is gone; its copy is not checked.
                         Assert.Equal(0, eDTable.Select("[Design ID]='PHL1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
