Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' UI tests for the IS:3043 PEN conductor tool, each starting from a calculated 2000 kVA
''' transformer neutral. They check the k factor and conductor size, and the refusal of empty, zero
''' and out-of-range inputs. They also check the save, overwrite, copy, report, delete and
''' scratch-file paths.
''' </summary>
Public Class eDNeutral_IS3043FTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDNeutral_IS3043F
        Dim f = CType(eDOpenTool("Neutral Earthing Conductor Sizing IS:3043"), dradaRio.eDNeutral_IS3043F)
        f.TrkVARatingT.Value = 2000 : f.PercentageimpedanceT.Value = 6.25 : f.PrimaryvoltageT.Value = 11 : f.SecondaryvoltageT.Value = 0.433
        f.UnbalancedAllowedT.Value = 100 : f.NeutralLoadOnT.SelectedIndex = 1
        ' CalculateBS fills in the fault and neutral currents. NeutralCurrentTM then puts the
        ' neutral current into ShortCircuitCurrentT, so these two clicks must come in this order.
        f.CalculateBS.PerformClick()
        f.NeutralCurrentTM.PerformClick()
        ' The 10 % corrosion allowance is the source of the 1.10 factor in the required area.
        f.ShortCircuitClearingTimeT.Value = 1 : f.CorrosionAllowanceT.Value = 10
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesThePENConductorForTheTransformerNeutralCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 2000 kVA, 6.25 %, 0.433 kV: fault 2000 × 100 / (√3 × 6.25) / 0.433 / 1000 = 42.67 kA;
                         ' neutral (100 % unbalance) 2000 / (√3 × 0.433) / 1000 = 2.667 kA, taken as the current.
                         Dim eDNeutral As Double = 2000 / (Math.Sqrt(3) * 0.433) / 1000
                         ' SCCurrentT keeps the 42.67 kA fault current, but the sizing below uses
                         ' the neutral current instead.
                         Assert.Equal(2000 * 100 / (Math.Sqrt(3) * 6.25) / 0.433 / 1000, f.SCCurrentT.Value, 6)
                         Assert.Equal(eDNeutral, f.ShortCircuitCurrentT.Value, 6)
                         ' Bare aluminium 40 -> 325 °C: k = 148.1 × √ln(553 / 268); S = I × √1 s / k × 1.10 = 23.3 mm²: strip 20 x 3.
                         Dim eDK As Double = 148.1 * Math.Sqrt(Math.Log(553 / 268))
                         ' Worked: 553 / 268 ≈ 2.0634, ln ≈ 0.7244, √ ≈ 0.8511, so k ≈ 148.1 ×
                         ' 0.8511 ≈ 126.05.
                         Assert.Equal(eDK, f.KFactorTT.Value, 6)
                         ' Worked: 2666.8 A × √1 s / 126.05 ≈ 21.16 mm², and × 1.10 for the 10 %
                         ' allowance ≈ 23.27 mm².
                         Assert.Equal(eDNeutral * 1000 / eDK * 1.1, f.PECAreaReqdTT.Value, 6)
                         Assert.Equal("20x3MM", f.PECSizeTT.Text)
                         ' A 20 × 3 strip is 60 mm², above the 23.3 mm² required.
                         Assert.Equal(60.0, f.PECAreaTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' The design current field is emptied after the setup calculation.
                         f.ShortCircuitCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         ' Clicking NeutralCurrentTM again refills the emptied field with the
                         ' neutral current.
                         f.NeutralCurrentTM.PerformClick()
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "pen1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         ' The choice of the neutral current as the design current is stored with
                         ' the row as a flag.
                         Assert.True(CBool(eDTable.Select("[Design ID]='PEN1'")(0)("Is Neutral Current")))
                         ' The corrosion heading shown is what is saved, so the design reopens unprotected (with its allowance).
                         Assert.Equal("PEC Not Protected Against Corrosion", eDTable.Select("[Design ID]='PEN1'")(0)("PEC Corrosion Protection Criteria"))
                         ' Answering No to "Overwrite Design?" leaves the saved design as it was.
                         eDAnswerDialogs(eTaskDialogResult.No)
                         f.EquipmentIDT.Text = "TR-1-2" : f.SaveB.PerformClick()
                         ' The equipment ID stays TR-1 even though the form now shows TR-1-2.
                         Assert.Equal("TR-1", eDTable.Select("[Design ID]='PEN1'")(0)("Equipment ID"))
                         ' Yes is arranged again for the copy and delete steps that follow.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PEN1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'PEN1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPEN" & Date.Now.Ticks & ".xls")
                         ' PEN1 is made current again after the copy so that the report and the
                         ' delete use the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PEN1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("EarthSizingIS3043")
                             ' Row 14, column 0 names the current used; row 29, column 1 holds the
                             ' chosen size.
                             Assert.Equal("Neutral Current", eDSheet.GetRow(14).GetCell(0).StringCellValue)
                             Assert.Equal("20x3MM", eDSheet.GetRow(29).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='PEN1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub NoCorrosionAllowanceOrAFinalTemperatureNotAboveTheInitialIsRefused()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' The setup calculation enables the saved tab, so each later False shows
                         ' that the refusal disabled it.
                         Assert.True(f.SavedTabT.Enabled)
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' A zero corrosion allowance is refused.
                         f.CorrosionAllowanceT.Value = 0
                         f.ResultB.PerformClick()
                         eDWait(300)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Enter Corrosion Allowance"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.CorrosionAllowanceT.Value = 10
                         ' Equal temperatures are refused: the final temperature must be strictly
                         ' greater than the initial one.
                         f.FinalTemperatureT.Value = f.InitialTemperatureT.Value
                         f.ResultB.PerformClick()
                         eDWait(300)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be More Than Initial Temperature"))
                         Assert.False(f.SavedTabT.Enabled)
                         ' A hazardous area keeps the final temperature at 200 °C at most: 325 °C is refused.
                         f.FinalTemperatureT.Value = 325 : f.OperatingAreaT.SelectedIndex = 2
                         f.ResultB.PerformClick()
                         eDWait(300)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be Less Than 200 Deg Cen"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "pen2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043")
                         ' The ID is changed to PEN3 without saving, so only the scratch file can
                         ' carry it.
                         f.DesignIDT.Text = "PEN3"
                         ' the file holds this calculation alone, and the project's table is left as it was
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         Assert.Equal("PEN3", eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Design ID"))
                         Assert.Single(eDTable.Select("[Design ID]='PEN2'"))
                         Assert.Empty(eDTable.Select("[Design ID]='PEN3'"))
                         ' The calculated current is kept so that it can be compared after the
                         ' reopen.
                         Dim eDCurrent As Double = f.ShortCircuitCurrentT.Value
                         ' 20 replaces the current so that getting the kept value back can only
                         ' come from the file.
                         f.ShortCircuitCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal("PEN3", f.DesignIDT.Text)
                         Assert.Equal(eDCurrent, f.ShortCircuitCurrentT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
