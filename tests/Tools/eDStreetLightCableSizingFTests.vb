Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDStreetLightCableSizingFTests
    ''' <summary>230 V, PF 0.9, 150 W fittings with 15 W choke loss every 30 m along 1 km, on the first cable of the LV library.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDStreetLightCableSizingF
        ' Opens the street light tool, fills the fitting and route inputs, picks the first library
        ' cable through its pop-up and calculates. Every test starts from this state.
        Dim f = CType(eDOpenTool("Cable Selection - Street Light"), dradaRio.eDStreetLightCableSizingF)
        f.VoltageT.Value = 230 : f.PowerFactorT.Value = 0.9 : f.FittingTypeT.Text = "LED 150 W"
        f.FixtureWattT.Value = 150 : f.ChockLossT.Value = 15 : f.SpanT.Value = 30 : f.PreLoadT.Value = 0
        ' The radio button chooses the drop along a road length, here 1 km.
        f.VoltageDropRoadLengthRB.Checked = True : f.VoltDropForRoadLengthTT.Value = 1
        ' The cable pop-up is driven from a timer started before the click, so the row is chosen
        ' while the click is still showing the pop-up.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                     If eDPopUp Is Nothing Then Return
                                     ' The timer stops on the first tick that finds a visible
                                     ' pop-up, so the pop-up is driven once.
                                     eDTimer.Stop()
                                     ' Row 0 is the first cable of the LV library, which the next
                                     ' test's values rely on.
                                     f.CableDataGridT.Rows(0).Selected = True
                                     eDPopUp.eDSelectB.PerformClick()
                                 End Sub
        eDTimer.Start()
        f.eDSelectCableB.PerformClick()
        ' The calculation runs after the cable is chosen, because it uses the cable's resistance
        ' and reactance.
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesPolesLoadAndDropAlongTheRoad()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' First LV cable: 16 mm² Cu PVC, R 1.376, X 0.0918 ohm/km. 1000 m / 30 m → 34 poles of 165 W.
                         Assert.Equal(1.376, f.CableResistanceT.Value)
                         ' 1000 m in 30 m spans is 33.33 spans, which gives 34 poles.
                         Assert.Equal(34.0, f.TotalPoleTT.Value)
                         ' Each fitting loads 150 W plus 15 W of choke loss, 165 W.
                         Assert.Equal(165.0, f.FittingWattsTT.Value)
                         ' The total load in kW is 34 × 0.165 = 5.61.
                         Assert.Equal(34 * 0.165, f.TotalLoadTT.Value, 9)
                         ' The current is 5610 W / (230 V × 0.9) = 5610 / 207 ≈ 27.10 A.
                         Assert.Equal(34 * 165 / (230 * 0.9), f.TotalAmpTT.Value, 9)
                         ' Pole 1 carries all 34 fittings over one span: single-phase drop 2 × (V + I R cos + I X sin − √(V² − (I X cos − I R sin)²)).
                         Dim eDI As Double = 34 * 165 / (230 * 0.9), eDR As Double = 0.001376, eDX As Double = 0.0000918, eDSin As Double = Math.Sqrt(1 - 0.81)
                         ' R and X are per metre (ohm/km ÷ 1000), sin φ = √0.19 ≈ 0.436, the
                         ' factor 2 covers go and return, and the per-metre result is scaled by
                         ' the 30 m span.
                         Dim eDDrop As Double = 2 * (230 + eDI * eDR * 0.9 + eDI * eDX * eDSin - Math.Sqrt(230 ^ 2 - (eDI * eDX * 0.9 - eDI * eDR * eDSin) ^ 2)) * 30
                         ' The pole grid holds one row per pole.
                         Assert.Equal(34, f.PoleDataGridTT.Rows.Count)
                         Assert.Equal(eDDrop, CDbl(f.PoleDataGridTT.Rows(0).Cells("DropVGT").Value), 9)
                         ' Pole 1's voltage is the 230 V supply less its own drop.
                         Assert.Equal(230 - eDDrop, CDbl(f.PoleDataGridTT.Rows(0).Cells("VoltageVGT").Value), 9)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An empty span is refused, and the saved tab is disabled.
                         f.SpanT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.SpanT.Value = 30
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection")
                         ' Yes is given in advance to the dialogs raised by Save, Copy, Open and
                         ' Delete.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "sl1" : f.EquipmentIDT.Text = "Feeder 1"
                         f.SaveB.PerformClick()
                         ' One row a pole.
                         Assert.Equal(34, eDTable.Select("[Design ID]='SL1'").Length)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "SL1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy repeats all 34 pole rows, so 68 rows match LIKE 'SL1%'.
                         Assert.Equal(68, eDTable.Select("[Design ID] LIKE 'SL1%'").Length)
                         ' SL1 is made current again so that Open, Report and Delete act on the
                         ' original design.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "SL1").Cells(0)
                         ' Opened over the calculation on screen, the design's 34 poles replace the grid's 34.
                         f.OpenB.PerformClick()
                         Assert.Equal(34, f.PoleDataGridTT.Rows.Count)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDStreetLight" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Main")
                             ' Row 5, cell 0 holds the equipment line. Row 30, cell 1 holds the
                             ' pole count as text.
                             Assert.Equal("Equipment ID : Feeder 1", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             Assert.Equal("34", eDSheet.GetRow(30).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Delete removes all 34 pole rows of SL1.
                         Assert.Equal(0, eDTable.Select("[Design ID]='SL1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileHoldsTheCalculationAloneAndOpensItAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Saved twice, the second time with 100 W fittings: that file holds the 34 pole rows of that calculation alone, and the project's table gets no row.
                         Dim eDScratch As String = ""
                         Dim eDSaved As DataSet = Nothing
                         For Each eDValue In {150.0, 100.0}
                             f.FixtureWattT.Value = eDValue
                             ' The fixture watts change without a recalculation between saves, so
                             ' the rows below carry the typed input of the last save.
                             eDSaved = eDSaveScratchWork(f.eDSaveProject, "Street Light Cable Selection", eDScratch)
                         Next
                         Assert.Equal(34, eDSaved.Tables(0).Rows.Count)
                         ' Every one of the 34 pole rows carries the 100 W input of the second
                         ' save.
                         Assert.All(eDSaved.Tables(0).Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(100.0, CDbl(r("Fitting Watts(i/p)"))))
                         ' Typing 50 W means only a restore from the file can bring back 100.
                         f.FixtureWattT.Value = 50.0
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(100.0, f.FixtureWattT.Value, 6)
                         ' The file's 34 poles replace the 34 the calculation had shown.
                         Assert.Equal(34, f.PoleDataGridTT.Rows.Count)
                         ' The recorded dialog texts confirm that the reopen reported success.
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
