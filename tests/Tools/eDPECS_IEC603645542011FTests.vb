Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Each fact opens the IEC 60364 tool with bare copper, works its controls and buttons, and checks
''' the form, the project tools table and the report workbook. Each fact clears TextExtra before
''' Close, so closing goes through without a question.
''' </summary>
Public Class eDPECS_IEC603645542011FTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDPECS_IEC603645542011F
        Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IEC:60364"), dradaRio.eDPECS_IEC603645542011F)
        ' The tool opens with Auto on (Checked), as its heading shows.
        f.PECMaterialT.SelectedIndex = 2
        f.ShortCircuitCurrentT.Value = 25 : f.ShortCircuitClearingTimeT.SelectedIndex = 0 : f.CorrosionAllowanceT.Value = 10
        ' Half of the 95 mm² phase conductor is 47.5 mm², below the 133.6 mm² from k, so k governs
        ' the required area here.
        f.InitialTemperatureT.Value = 40 : f.FinalTemperatureT.Value = 395 : f.PhaseConductorCossSectionT.Value = 95
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculatePicksTheSmallestCopperStripAboveTheAdiabaticArea()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Bare copper 40 -> 395 °C: k = 226 × √ln((395 + 234.5) / (40 + 234.5)) = 205.9;
                         ' S = 25000 A × √1 s / k × 1.10 = 133.6 mm²: the first strip above is 25 x 6 (150 mm²).
                         Dim eDK As Double = 226 * Math.Sqrt(Math.Log(629.5 / 274.5))
                         Assert.Equal("CU", f.PECMaterialT.Text)
                         ' Auto on as opened (Checked): the heading says AUTO, the size list is locked, the size is picked.
                         Assert.Equal("PEC Selection (AUTO)", f.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading)
                         Assert.False(f.PECSizeTT.Enabled)
                         Assert.Equal(eDK, f.KFactorTT.Value, 6)
                         Assert.Equal(25000 / eDK * 1.1, f.PECAreaReqdTT.Value, 6)
                         ' Current density is the fault current over the required area: 25000 /
                         ' 133.57 ≈ 187.2 A per mm².
                         Assert.Equal(25000 / f.PECAreaReqdTT.Value, f.CurrentDensityTT.Value, 6)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         ' Auto switched off as a user does, through its button on the group's header: MANUAL, the size list opens.
                         dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(f.ProtectiveEarthingConductorSelectionG).OfType(Of Button)().Single(Function(b) TypeOf b.Parent Is FlowLayoutPanel).PerformClick()
                         ' And, not AndAlso, evaluates both conditions, so either one being false
                         ' fails the check.
                         Assert.True(f.PECSizeTT.Enabled And f.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)")
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheLeastAreaTheRestoredLimitsAndAFallingTemperature()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' A phase conductor above 35 mm² asks for half its section, 150 mm², which one
                         ' 25 x 6 strip meets exactly.
                         f.PhaseConductorCossSectionT.Value = 300
                         f.ResultB.PerformClick()
                         ' The 150 mm² floor is now above the 133.6 mm² from k, so it becomes the
                         ' required area, and one strip still fits it.
                         Assert.Equal(150.0, f.PECAreaReqdTT.Value, 6)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         ' Leaving a hazardous area brings back the bare copper limits, 40 -> 395 °C.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Hazardous")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Non - Hazardous")
                         Assert.Equal(395.0, f.FinalTemperatureT.Value, 6)
                         ' A final temperature below the initial gives no k; Auto stops with a message.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.InitialTemperatureT.Value = 200 : f.FinalTemperatureT.Value = 100
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be More Than Initial Temperature"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReopensAStoredDesignWithoutRemarksAndScratchWorkAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364")
                         ' Yes is arranged for the questions the saves below may ask.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "iec2" : f.EquipmentIDT.Text = "PDB" : f.RemarksT.Text = "Checked"
                         f.SaveB.PerformClick()
                         ' A stored design whose remarks are empty (null) in the project data.
                         f.DesignIDT.Text = "iec3" : f.SaveB.PerformClick()
                         eDTable.Select("[Design ID]='IEC3'")(0)("Remarks") = DBNull.Value
                         ' OpenB loads the grid's current row, so IEC3 is made current first. The
                         ' typed iec3 is found as IEC3.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEC3").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("IEC3", f.DesignIDT.Text)
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work while the table holds stored designs: the file holds this design
                         ' alone, the stored designs stay, and opening the file brings it back.
                         f.ShortCircuitCurrentT.Value = 12
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, "Protective Earthing Conductor Sizing IEC:60364", eDScratch)
                         ' Saving scratch work neither removes nor duplicates the stored IEC2 row.
                         Assert.Single(eDTable.Select("[Design ID]='IEC2'"))
                         ' The current is changed between the save and the open, so a 12 read back
                         ' can only come from the scratch file.
                         f.ShortCircuitCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(12.0, f.ShortCircuitCurrentT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesOutOfRangeAndEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' 400 is above the 395 °C bare-copper limit, so this calculation is
                         ' refused with the message checked below.
                         f.FinalTemperatureT.Value = 400
                         f.ResultB.PerformClick()
                         eDWait(300)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be Less Than 395 Deg Cen"))
                         ' The temperature is restored first, so the next refusal can come only
                         ' from the empty current.
                         f.FinalTemperatureT.Value = 395
                         f.ShortCircuitCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         ' The empty current is refused through the main form's flyout text, not a
                         ' dialog.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         ' A valid current and a new calculation give the save below a result to
                         ' store.
                         f.ShortCircuitCurrentT.Value = 25
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "iec1" : f.EquipmentIDT.Text = "PDB"
                         f.SaveB.PerformClick()
                         ' Auto Check records that Auto was on, as the tool opened, when the
                         ' design was saved.
                         Assert.True(CBool(eDTable.Select("[Design ID]='IEC1'")(0)("Auto Check")))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy keeps the IEC1 prefix, so LIKE 'IEC1%' counts both rows.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'IEC1%'").Length)
                         ' The tick count gives each run a fresh temp file name.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPECSIEC" & Date.Now.Ticks & ".xls")
                         ' IEC1 is made current again after the copy, so the report and the delete
                         ' act on the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEC1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("EarthSizing-IEC 60364")
                             ' Rows and cells count from zero, so rows 28 and 29, column B, hold
                             ' the chosen size and shape.
                             Assert.Equal("25x6MM", eDSheet.GetRow(27).GetCell(1).ToString)
                             Assert.Equal("STRIP", eDSheet.GetRow(28).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' The exact-ID match leaves the copy out of this count.
                         Assert.Equal(0, eDTable.Select("[Design ID]='IEC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
