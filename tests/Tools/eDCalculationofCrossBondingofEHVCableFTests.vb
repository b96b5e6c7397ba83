Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Exercises the EHV cable cross-bonding tool through its own form controls. A shared helper opens
''' the tool and answers the cable-library pop-up from a timer. It then fills in load, spacing,
''' length and bonding point, and presses Result. Each test starts from that calculated form and
''' checks one area: induced sheath voltages, refusal of an empty input, saving, copying, reporting,
''' exporting and deleting, rebuilding the saved list after a delete, or the scratch-file round
''' trip. Saves accumulate in the shared project table "Cross Bonding of EHV Cable IEC:60287", so
''' each design ID is used once.
''' </summary>
Public Class eDCalculationofCrossBondingofEHVCableFTests
    ''' <summary>The first library cable (66 kV, 240 mm², 65.4 mm overall, 4 mm sheath), 1000 A, 300 mm spacing, 2 km, bonded at 50 %.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDCalculationofCrossBondingofEHVCableF
        ' The tool is opened under the EHV cable selection name and cast to the cross-bonding
        ' form, so the cast fails if the tools list maps that name to another form.
        Dim f = CType(eDOpenTool("Cable Selection - EHV System IEC:60287"), dradaRio.eDCalculationofCrossBondingofEHVCableF)
        ' The timer is armed before the configuration button is clicked. Its ticks keep firing
        ' while the pop-up is showing, and they poll every 100 ms until a visible pop-up appears.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                     If eDPopUp Is Nothing Then Return
                                     ' The timer stops before it acts, so a later tick cannot
                                     ' select and press Select a second time while the pop-up
                                     ' closes.
                                     eDTimer.Stop()
                                     ' The first library row supplies the cable data that the
                                     ' first test asserts: 66 kV and 240 mm².
                                     f.eDSelectEHVDGT.Rows(0).Selected = True
                                     eDPopUp.eDSelectB.PerformClick()
                                 End Sub
        eDTimer.Start()
        f.eDSelectEHVConfigurationB.PerformClick()
        ' One run of 1000 A at 300 mm phase spacing over 2000 m. The drum length is 500 m and the
        ' bonding point is 50 %, given as a percentage.
        f.LoadCurrentT.Value = 1000 : f.CableRunT.Value = 1 : f.PhaseSpacingT.Value = 300 : f.CableLayingLengthT.Value = 2000
        f.DrumLengthT.Value = 500 : f.FactorT.Value = 1 : f.BondingAtUnitT.Text = "%" : f.BondingAtT.Value = 50
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesTheInducedSheathVoltage()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Assert.Equal(66.0, f.SystemVoltageT.Value)
                         Assert.Equal(240.0, f.CableSizeT.Value)
                         ' A cable of 120 mm with a 3 mm sheath over 1500 m: d = 117 mm;
                         ' E = I × 2ω × 1e-7 × ln(2S/d) = 1000 × 2 × 314.16 × 1e-7 × ln(600 / 117) = 0.10271 V/m; × 1500 = 154.07 V.
                         f.CableOverallDiaT.Value = 120 : f.CableSheathThicknessT.Value = 3 : f.CableLayingLengthT.Value = 1500
                         f.ResultB.PerformClick()
                         ' The sheath diameter is the overall diameter less the sheath thickness:
                         ' 120 − 3 = 117 mm.
                         Assert.Equal(117.0, f.SheathDiaTT.Value, 9)
                         Assert.Equal(0.10271, f.InducedSheathVoltagePerMtrTT.Value, 5)
                         Assert.Equal(154.07, f.TotalInducedSheathVoltageTT.Value, 2)
                         ' With bonding at 50 %, the mid-point value is half the total: 154.07 ×
                         ' 0.5 = 77.04 V.
                         Assert.Equal(77.04, f.InducedSheathVoltageAtMidPointTT.Value, 2)
                         ' The saved tab is enabled only by a successful Result, which the next
                         ' test contrasts with a refused one.
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.PhaseSpacingT.Text = ""
                         f.ResultB.PerformClick()
                         ' Emptying one input makes Result show the refusal in the main window's
                         ' fly text, and the saved tab stays disabled.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.PhaseSpacingT.Value = 300
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The design ID is typed in lower case but looked up as 'EHV1', so the
                         ' save stores it in upper case.
                         f.DesignIDT.Text = "ehv1" : f.EquipmentIDT.Text = "GIS Bay 2"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='EHV1'")(0)
                         Assert.Equal(f.InducedSheathVoltageAtMidPointTT.Value, CDbl(eDRow("Induced Sheath Voltage At Mid Point")), 9)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         ' The copy acts on the current grid row. It adds a second ID beginning
                         ' with EHV1, hence two matches for LIKE 'EHV1%'.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "EHV1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'EHV1%'").Length)
                         ' The original row is selected again, so the report and the later delete
                         ' act on EHV1 and not on its copy.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "EHV1").Cells(0)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCrossBonding" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDBook As New HSSFWorkbook(eDStream)
                             Dim eDSheet = eDBook.GetSheet("CrossBonding")
                             ' Zero-based row 5, cell 0 is A6, which carries the equipment ID. Row
                             ' 9, cell 1 is B10, which carries the 66 kV system voltage.
                             Assert.Equal("Equipment ID : GIS Bay 2", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             Assert.Equal("66", eDSheet.GetRow(9).GetCell(1).ToString)
                             ' Export Index Page was left ticked: the index page stays, and the cable sizing sheet this report leaves empty goes.
                             Assert.Equal({"Index", "CrossBonding"}, Enumerable.Range(0, eDBook.NumberOfSheets).Select(Function(i) eDBook.GetSheetName(i)).ToArray())
                         End Using
                         ' The on-screen cable sizing sheet, a value typed in, exports with its index page too, the cross bonding sheet dropped.
                         f.eDSpreadSheet.CurrentWorksheet.Cells("B11").Data = "66"
                         Dim eDExport As String = Path.Combine(Path.GetTempPath(), "eDCableSizingEHV" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDExport)
                         f.ExportExcelB.PerformClick()
                         Using eDStream As New FileStream(eDExport, FileMode.Open, FileAccess.Read)
                             Dim eDBook As New HSSFWorkbook(eDStream)
                             Assert.Equal({"Index", "CableSizingEHV"}, Enumerable.Range(0, eDBook.NumberOfSheets).Select(Function(i) eDBook.GetSheetName(i)).ToArray())
                             ' Zero-based row 10, cell 1 is B11, the cell typed into on screen.
                             Assert.Equal("66", eDBook.GetSheet("CableSizingEHV").GetRow(10).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the selected EHV1 row is deleted; its copy stays in the table.
                         Assert.Equal(0, eDTable.Select("[Design ID]='EHV1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAStoredDesignThenSavingRebuildsTheSavedList()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ehv2" : f.EquipmentIDT.Text = "GIS Bay 3"
                         f.SaveB.PerformClick()
                         ' the project is stored, as when it was opened from its file: a deleted row stays in the table as Deleted
                         eDTable.AcceptChanges()
                         eDSelectSaved(f.SavedDataGridT, "EHV2")
                         f.DeleteB.PerformClick()
                         f.DesignIDT.Text = "ehv3"
                         f.SaveB.PerformClick()
                         Dim eDListed = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells("DesignID").Value)).ToList()
                         Assert.Contains("EHV3", eDListed)
                         Assert.DoesNotContain("EHV2", eDListed)
                         ' A DataView's default filter shows current rows only. The distinct
                         ' Design ID, project and revision combinations therefore exclude the
                         ' Deleted EHV2 row, and their count must equal the saved grid's rows.
                         Assert.Equal(eDTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date").Rows.Count, eDListed.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchFileHoldsThisCalculationAloneAndOpensBack()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ehv4" : f.EquipmentIDT.Text = "GIS Bay 4"
                         f.SaveB.PerformClick()
                         ' EHV5 is calculated with 800 A at 40 % but never saved to the project.
                         f.DesignIDT.Text = "EHV5" : f.LoadCurrentT.Value = 800 : f.BondingAtT.Value = 40
                         f.ResultB.PerformClick()
                         ' the project's table is left as it was; the file holds this calculation alone
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Cross Bonding of EHV Cable IEC:60287", eDScratch)
                         ' EHV4 is still the only row with its ID, and EHV5 was not added: the
                         ' scratch save leaves the project table as it was.
                         Assert.Single(eDTable.Select("[Design ID]='EHV4'"))
                         Assert.Equal("EHV5", eDSaved.Tables(0).Rows.Cast(Of DataRow).Single()("Design ID"))
                         ' The load and the bonding unit are changed, so the assertions after
                         ' reopening prove that the file restores 800 A and 40.
                         f.LoadCurrentT.Value = 1000 : f.BondingAtUnitT.Text = "Mtr"
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(800.0, f.LoadCurrentT.Value)
                         Assert.Equal(40.0, f.BondingAtT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
