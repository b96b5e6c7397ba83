Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPanelBusbarCalculationCUFTests
    ''' <summary>Opens the tool for 2000 A at 90 % minimum voltage on 2 × 100 × 10 mm bare copper a phase, 1 neutral bar, 40 → 65 °C, poorly ventilated 400 × 1200 mm cabinet, phases 182 mm apart, 254 mm high.</summary>
    Private Shared Function eDOpenWithInput() As dradaRio.eDPanelBusbarCalculationCUF
        ' The title must open this form type, or the CType cast throws.
        Dim f = CType(eDOpenTool("Panel Busbar Sizing Calculations - CU"), dradaRio.eDPanelBusbarCalculationCUF)
        ' Each pair is picked and committed in turn. There is no grade list here, unlike the
        ' aluminium tool.
        For Each eDChoice In {({f.UnitT, "AMP"}), ({f.BusbarSizeMMT, "100 x 10"}), ({f.NeutralBusbarMMT, "100 x 10"}), ({f.QuantityT, "2"}), ({f.NeutralBusT, "1"}),
                            ({f.BusbarInterleavingT, "Without Interleaving"}), ({f.AmbientTempT, "40"}), ({f.FinalTempT, "65"}),                             ({f.InstallationT, "Indoor with poorly ventilated"}), ({f.InsulatingMaterialT, "Bare Conductor"})}
            eDPanelBusbarSizingCalculationCBIPFTests.eDPick(eDChoice(0), eDChoice(1))
        Next
        f.LoadT.Value = 2000 : f.MinOpVoltT.Value = 90 : f.AltitudeT.Value = 1000 : f.HeightT.Value = 400 : f.DepthT.Value = 1200
        ' Spacing 182 mm and height per phase 254 mm give 182 / 254 = 0.72, the ratio the spacing
        ' factor D5 is read from.
        f.SpacingT.Value = 182 : f.HeightPerPhaseT.Value = 254
        Return f
    End Function

    <Fact>
    Public Sub CalculateDeratesTheBarsRatingByEachFactor()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         f.ResultB.PerformClick()
                         ' 2000 A × (1 + 10 %) = 2200 A. D1 0.89 (40 → 65 °C), D2 1 (below 2000 m), D3 0.8 (bars 3 × 2000 + 1000 mm² over
                         ' 400 × 1200 mm: 1 %), D4 1, D5 0.8 (1601 to 3000 A, spacing / height 0.72); two bare bars rate 2480 A.
                         Dim eDDF As Double = 0.89 * 0.8 * 0.8
                         ' 2000 A × 1.10 = 2200 A.
                         Assert.Equal(2200.0, f.ActualCurrentTT.Value, 6)
                         Assert.Equal(eDDF, f.OverallDFTT.Value, 6)
                         ' 2480 × 0.5696 = 1412.6 A, well below the 2200 A needed.
                         Assert.Equal(2480 * eDDF, f.ActualAmpCapacityTT.Value, 6)
                         ' The margin is negative, 1412.6 − 2200 = −787.4 A, and the result is
                         ' still shown rather than refused.
                         Assert.Equal(2480 * eDDF - 2200, f.AmpacityMarginTT.Value, 6)
                         ' 1412.6 A over both bars' 2000 mm² is 0.706 A/mm².
                         Assert.Equal(2480 * eDDF / 2000, f.AmpereDensityTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub WithInterleavingTheFaultHeatsTheWholePhaseSection()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Only interleaving changes from the base input.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.BusbarInterleavingT, "With Interleaving")
                         f.ResultB.PerformClick()
                         ' 2 × 2 bars of 1000 mm² a phase = 4000 mm² (not the 2000 mm² of one half); 50 kA for 3 s from 40 °C:
                         ' 10 ^ ((50000 × √3 / (220000 × 4000 / 645.16))²) × (40 + 233) − 233 = 42.55 °C (one half gives 50.33 °C).
                         Assert.Equal(4000.0, f.PhaseXSectionTT.Value, 6)
                         ' Two decimals are compared because 42.55 °C is the worked value rounded.
                         Assert.Equal(42.55, f.FinalTempRiseTT.Value, 2)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' The length the form opened with is kept so it can be restored after the
                         ' empty-input checks.
                         Dim eDLength As Double = f.LengthT.Value
                         f.HeightT.Text = "" : f.LengthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.ResultsTabT.Enabled)
                         f.HeightT.Value = 400
                         ' With HeightT filled again, the run is still refused because LengthT is
                         ' empty, so the check does not stop at the first empty box.
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         f.LengthT.Value = eDLength
                         ' The run goes through only once both boxes are filled again, and the
                         ' save below needs that run.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' "pcu1" is stored as PCU1, the ID the selects use.
                         f.DesignIDT.Text = "pcu1" : f.EquipmentIDT.Text = "PCC-1"
                         f.SaveB.PerformClick()
                         ' The saved Actual Current is 2200 A, the load with 10 % added.
                         Assert.Equal(2200.0, CDbl(eDTable.Select("[Design ID]='PCU1'")(0)("Actual Current")), 6)
                         ' The PCU1 row's DesignID cell is made current for the copy.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PCU1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' The two matches are the original and its copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'PCU1*'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPanelCU" & Date.Now.Ticks & ".xls")
                         ' The current cell is set back to PCU1 so the report comes from the
                         ' original row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PCU1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("BusbarCU")
                             ' On the zero-based rows, row 15 column E holds the 2000 A load and
                             ' row 20 holds the 2200 A actual current.
                             Assert.Equal("2000", eDSheet.GetRow(14).GetCell(4).ToString)
                             Assert.Equal("2200", eDSheet.GetRow(19).GetCell(4).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the exact PCU1 row is removed.
                         Assert.Equal(0, eDTable.Select("[Design ID]='PCU1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub HighAltitudeAndExactly1601ADerateTheRating()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' 1601 A sits at the lower edge of the 1601 to 3000 A band. 2600 m is 600
                         ' m above 2000 m.
                         f.LoadT.Value = 1601 : f.MinOpVoltT.Value = 100 : f.AltitudeT.Value = 2600
                         f.ResultB.PerformClick()
                         ' D2 = 1 − (2600 − 2000) / 300 / 100 = 0.98 (not 1.02); 1601 A takes the 1601 to 3000 A spacing factor, 0.8.
                         Assert.Equal(0.98, f.D2TT.Value, 6)
                         Assert.Equal(0.8, f.D5TT.Value, 6)
                         ' The product is 0.89 × 0.98 × 0.8 × 0.8 = 0.558; D3 no longer appears
                         ' because it is 1 with the bars' area unchanged.
                         Assert.Equal(0.89 * 0.98 * 0.8 * 0.8, f.OverallDFTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         f.ResultB.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         Dim eDScratch As String = Nothing
                         ' The scratch file is written with LoadT at 2000, and eDScratch names it
                         ' for the reopen.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Panel Busbar Sizing Calculations - CU", eDScratch)
                         Assert.Single(eDSaved.Tables(0).Rows)
                         f.LoadT.Value = 1500
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' 2000, not the 1500 set after saving, shows the reopened file restored
                         ' the load.
                         Assert.Equal(2000.0, f.LoadT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
