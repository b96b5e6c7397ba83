Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Drives the DC cable sizing form through its buttons on the UI thread. It checks the cable size,
''' count, drop and loss the form shows, the rows it writes to the project's DC Cable Sizing
''' Calculation table, its Excel report, and its scratch-file save and open.
''' </summary>
Public Class eDDCCableSizingCalculationFTests
    ''' <summary>10 kW at 220 V (45.45 A), 1C XLPE cables in air, 100 m, 70 °C, 5 % drop allowed, 1 kA for 0.01 s.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDDCCableSizingCalculationF
        ' Every input the calculation reads is filled before Calculate is pressed, so the tests
        ' that call this start from a computed form. An empty input would be refused and leave the
        ' Saved tab disabled, and the save steps in those tests could not run.
        Dim f = CType(eDOpenTool("Cable Selection - DC Cable"), dradaRio.eDDCCableSizingCalculationF)
        f.OperatingLoadT.Value = 10 : f.UnitT.Text = "KW" : f.OperatingVoltageT.Value = 220
        f.CoreT.Text = "1C" : f.InsulationTypeT.Text = "XLPE" : f.InstalationMethodT.Text = "Air"
        f.CableLengthT.Value = 100 : f.FinalCableTempT.Value = 70 : f.NominalVoltageDropLimitT.Value = 5
        f.SCCurrentT.Value = 1 : f.TripTimeT.Value = 0.01
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateFindsTheSmallestCablesWithinTheDropLimit()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 4 mm² (49 A) gives 22.9 %, so two cables; 6 mm² pair gives 7.7 %, so three;
                         ' three 10 mm² (1.83 ohm/km at 20 °C): R70 = 1.83e-3 × (1 + 0.004041 × 50) / 3 ohm/m.
                         Dim eDCurrent As Double = 10000 / 220.0
                         ' Trace: R70 = 0.00183 × 1.20205 / 3 = 0.00073326 ohm/m for three cables
                         ' in parallel. The factor 2 × 100 counts the go and return conductors
                         ' over the 100 m run, so the drop is 45.4545 × 0.00073326 × 200 ≈ 6.666
                         ' V.
                         Dim eDDrop As Double = eDCurrent * (0.00183 * (1 + 0.004041 * 50) / 3) * 2 * 100
                         Assert.Equal(eDCurrent, f.DCCurrentTT.Value, 6)
                         ' With the 1 kA and 0.01 s the helper enters, the form is expected to
                         ' show 0.1 here.
                         Assert.Equal(0.1, f.SCCurrentTT.Value, 6)
                         Assert.Equal(10.0, f.CableSizeTT.Value)
                         Assert.Equal(3.0, f.NoOfCableTT.Value)
                         Assert.Equal(eDDrop, f.VoltageDropTT.Value, 6)
                         ' 6.666 / 220 × 100 ≈ 3.03 %, inside the 5 % limit the helper sets.
                         Assert.Equal(eDDrop / 220 * 100, f.VoltageDropPTT.Value, 6)
                         ' Loss as a share of the 10 kW load: 45.4545 A × 6.666 V ≈ 303 W, then /
                         ' 1000 / 10 × 100 ≈ 3.03 %.
                         Assert.Equal(eDCurrent * eDDrop / 1000 / 10 * 100, f.PowerLossPTT.Value, 6)
                         ' A calculation that goes through enables the Saved tab; a refused one
                         ' disables it, as the refusal test checks.
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub MoreParametersShowsThePickFromTheFilteredCables()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Cable Selection - DC Cable"), dradaRio.eDDCCableSizingCalculationF)
                         ' Only four inputs are set here; the rest keep the values the form opens
                         ' with, and the expected size and count depend on those.
                         f.OperatingLoadT.Value = 10 : f.OperatingVoltageT.Value = 220 : f.CoreT.Text = "2C" : f.CableLengthT.Value = 50
                         f.ResultB.PerformClick()
                         ' 45.45 A on 2C XLPE in air (70 °C, 5 % as shown): one 4 mm² (49 A) drops 45.45 × 4.61e-3 × 1.202 × 100
                         ' / 220 = 11.45 %, two 6 mm² drop 3.82 %. The grid lists the eleven 2C XLPE cables, the pick selected.
                         Assert.Equal(6.0, f.CableSizeTT.Value)
                         Assert.Equal(2.0, f.NoOfCableTT.Value)
                         Assert.Equal(11, f.eDDCCableDataGDTT.Rows.Count)
                         ' Opening the flyout shows the picked cable's data. The checks read each
                         ' DoubleInput's WatermarkText, so the size is compared as the text "6",
                         ' not as the number 6.0.
                         f.MoreParaBS.PerformClick()
                         ' Find with True also searches nested containers. Indexing with (0)
                         ' throws if the flyout has no control of that name, and the cast fails
                         ' for any control that is not a DoubleInput.
                         Dim eDShown = Function(n As String) CType(f.eDFlyOut.Content.Controls.Find(n, True)(0), DevComponents.Editors.DoubleInput).WatermarkText
                         Assert.Equal("2C", eDShown("CoreTT"))
                         Assert.Equal("6", eDShown("ConductorSizeTT"))
                         ' The flyout is closed before the form.
                         f.eDFlyOut.Close() : f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Clearing the text leaves the cable length empty, the case the form
                         ' refuses with the fly-text message.
                         f.CableLengthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' After the refusal the Saved tab stays disabled, so the form must
                         ' calculate again before anything can be saved.
                         Assert.False(f.SavedTabT.Enabled)
                         f.CableLengthT.Value = 100
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' Controls.Find with True reaches the ID boxes inside nested containers.
                         ' The ID is typed in lower case, and the rows are then looked up as DC1.
                         f.Controls.Find("DesignIDT", True)(0).Text = "dc1" : f.Controls.Find("EquipmentIDT", True)(0).Text = "UPS DB"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='DC1'")(0)
                         ' The stored count is 3 from the calculation, and the stored drop matches
                         ' the shown drop to nine decimals.
                         Assert.Equal(3.0, CDbl(eDRow("No Of Cables")))
                         Assert.Equal(f.VoltageDropTT.Value, CDbl(eDRow("Voltage Drop")), 9)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         ' Setting CurrentCell selects the saved row that the Copy, Report and
                         ' Delete buttons act on. First throws if DC1 is not listed.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "DC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' LIKE 'DC1%' matches both the original and its copy, so a count of two
                         ' means the copy's ID begins with DC1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'DC1%'").Length)
                         ' DC1 is selected again after the copy so that the report and the delete
                         ' act on the original, as the DC1 checks below show.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "DC1").Cells(0)
                         ' The tick count in the name gives each run its own file in the temp
                         ' folder.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDDCCable" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("DC System")
                             Assert.Equal("Design ID : DC1", eDSheet.GetRow(4).GetCell(0).StringCellValue)
                             ' Row 23 of the DC System sheet describes the cable from the count,
                             ' core, size and insulation found above.
                             Assert.Equal("3 No. 1C x 10 sqmm CU XLPE UNARMOURED Cable", eDSheet.GetRow(23).GetCell(1).StringCellValue)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='DC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchFileHoldsThisCalculationAloneAndOpensBack()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "dc2" : f.EquipmentIDT.Text = "UPS DB 2"
                         ' DC2 goes into the project table before the scratch save, so the later
                         ' check can show that the scratch save leaves that table as it was.
                         f.SaveB.PerformClick()
                         ' The ID and length change without a recalculation; the scratch file is
                         ' expected to carry these on-screen values.
                         f.DesignIDT.Text = "DC3" : f.CableLengthT.Value = 60
                         ' the project's table is left as it was; the file holds this calculation alone
                         Dim eDScratch As String = Nothing
                         ' eDScratch goes in as Nothing and comes back with the scratch file's
                         ' path, which the open below reads.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "DC Cable Sizing Calculation", eDScratch)
                         Assert.Single(eDTable.Select("[Design ID]='DC2'"))
                         ' Single fails unless the file's first table has exactly one row, the DC3
                         ' calculation.
                         Assert.Equal("DC3", eDSaved.Tables(0).Rows.Cast(Of DataRow).Single()("Design ID"))
                         ' The length is set to 100 first, so reading 60 after the open shows the
                         ' value came from the file.
                         f.CableLengthT.Value = 100
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(60.0, f.CableLengthT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub OpensAStoredDesignWithoutRemarks()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "dc4" : f.EquipmentIDT.Text = "UPS DB 4" : f.RemarksT.Text = "Feeder to UPS DB 4"
                         ' The Remarks are written at save time and then set to DBNull directly in
                         ' the DataTable, giving a stored design with no Remarks.
                         f.SaveB.PerformClick()
                         ' a stored design whose Remarks were never written
                         eDTable.Select("[Design ID]='DC4'")(0)("Remarks") = DBNull.Value
                         ' eDSelectSaved throws if DC4 is missing from the Saved grid.
                         eDSelectSaved(f.SavedDataGridT, "DC4")
                         f.OpenB.PerformClick()
                         Assert.Equal("UPS DB 4", f.EquipmentIDT.Text)
                         ' A DBNull Remarks value opens as empty text, and the Equipment ID check
                         ' shows the other fields still load.
                         Assert.Equal("", f.RemarksT.Text)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
