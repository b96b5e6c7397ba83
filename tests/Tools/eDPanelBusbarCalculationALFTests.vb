Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPanelBusbarCalculationALFTests
    ''' <summary>Opens the tool for 1000 A at 90 % minimum voltage on 2 × 100 × 10 mm aluminium (6063) a phase, 1 neutral bar, 40 → 65 °C, poorly ventilated 400 × 1200 mm cabinet.</summary>
    Private Shared Function eDOpenWithInput() As dradaRio.eDPanelBusbarCalculationALF
        ' The title passed to eDOpenTool must open this form type, or the CType cast throws.
        Dim f = CType(eDOpenTool("Panel Busbar Sizing Calculations - AL"), dradaRio.eDPanelBusbarCalculationALF)
        ' Each pair is a list and the item to pick in it. eDPick selects and commits each one in
        ' turn, so every list's commit handler runs as it would after a user's choice.
        For Each eDChoice In {({f.UnitT, "AMP"}), ({f.BusbarSizeMMT, "100 x 10"}), ({f.NeutralBusbarMMT, "100 x 10"}), ({f.QuantityT, "2"}), ({f.NeutralBusT, "1"}),
                            ({f.BusbarInterleavingT, "Without Interleaving"}), ({f.AmbientTempT, "40"}), ({f.FinalTempT, "65"}), ({f.GradeT, "6063"}),
                            ({f.InstallationT, "Indoor with poorly ventilated"}), ({f.InsulatingMaterialT, "PVC Sleeves"})}
            eDPanelBusbarSizingCalculationCBIPFTests.eDPick(eDChoice(0), eDChoice(1))
        Next
        ' The numeric inputs are set after the picks. The 1000 A load is the value the results
        ' raise by 10 % to 1100 A.
        f.LoadT.Value = 1000 : f.MinOpVoltT.Value = 90 : f.AltitudeT.Value = 1000 : f.HeightT.Value = 400 : f.DepthT.Value = 1200
        Return f
    End Function

    <Fact>
    Public Sub CalculateDeratesTheBarsRatingByEachFactor()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         f.ResultB.PerformClick()
                         ' 1000 A × (1 + 10 %) = 1100 A. D1 0.89 (40 → 65 °C), D2 1 (below 2000 m), D3 0.93 (6063), D4 0.8 (bars 3 × 2000 +
                         ' 1000 mm² over 400 × 1200 mm: 1 %), D6 0.95 (below 1601 A), D7 1 (PVC); two bars rate 1910 A.
                         Dim eDDF As Double = 0.89 * 0.93 * 0.8 * 0.95
                         ' 1000 A × 1.10 = 1100 A.
                         Assert.Equal(1100.0, f.ActualCurrentTT.Value, 6)
                         Assert.Equal(eDDF, f.OverallDFTT.Value, 6)
                         ' The table rating of two bars, 1910 A, times 0.629 gives a derated
                         ' capacity of 1201.4 A.
                         Assert.Equal(1910 * eDDF, f.ActualAmpCapacityTT.Value, 6)
                         ' The margin is the derated capacity less the actual current: 1201.4 −
                         ' 1100 = 101.4 A.
                         Assert.Equal(1910 * eDDF - 1100, f.AmpacityMarginTT.Value, 6)
                         ' The density divides the derated capacity by both bars' 2 × 1000 = 2000
                         ' mm²: 1201.4 / 2000 = 0.601 A/mm².
                         Assert.Equal(1910 * eDDF / 2000, f.AmpereDensityTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub WithInterleavingTheFaultHeatsTheWholePhaseSection()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Only interleaving differs from the base input, so the change in section
                         ' and temperature comes from it alone.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.BusbarInterleavingT, "With Interleaving")
                         f.ResultB.PerformClick()
                         ' 2 × 2 bars of 1000 mm² a phase = 4000 mm² (not the 2000 mm² of one half); 50 kA for 3 s from 40 °C:
                         ' 10 ^ ((50000 × √3 / (140000 × 4000 / 645.16))²) × (40 + 258) − 258 = 46.91 °C (one half gives 68.61 °C).
                         Assert.Equal(4000.0, f.PhaseXSectionTT.Value, 6)
                         ' Two decimals are compared because 46.91 °C is the worked value rounded.
                         Assert.Equal(46.91, f.FinalTempRiseTT.Value, 2)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheACResistanceIsInTheReactancesOhmPerKm()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' With the unit at KW, LoadT is read as power and turned into current
                         ' with the power factor: 900 kW at 0.9 gives 1391.2 A.
                         For Each eDChoice In {({f.UnitT, "KW"}), ({f.FinalTempT, "85"}), ({f.InstallationT, "Indoor with ventilated"})}
                             eDPanelBusbarSizingCalculationCBIPFTests.eDPick(eDChoice(0), eDChoice(1))
                         Next
                         ' The length is in metres, and the drop formula divides it by 1000 to
                         ' match the Ω/km values.
                         f.LoadT.Value = 900 : f.PFT.Value = 0.9 : f.MinOpVoltT.Value = 100 : f.LengthT.Value = 21
                         f.ResultB.PerformClick()
                         ' R 0.03125 Ω/km × (1 + 0.00403 × 65) / 2 bars × Kp 0.994 = 0.0196 Ω/km; X 0.070098 Ω/km (182 mm, 88.9 × 254 mm);
                         ' I = 900 kW / (√3 × 415 V × 0.9) = 1391.2 A; drop = I × √(X² + R²) × 21 m / 1000 = 1391.2 × 0.072787 × 0.021 = 2.1265 V.
                         Assert.Equal(0.0196, f.ACResistanceTT.Value, 4)
                         Assert.Equal(2.1265, f.VoltageDropTT.Value, 4)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Emptying the text of LengthT, not zeroing it, is what the null check
                         ' refuses, and ResultsTabT stays disabled.
                         f.LengthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.ResultsTabT.Enabled)
                         ' A valid run after the refusal is needed before anything can be saved.
                         f.LengthT.Value = 5
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' "pal1" is stored as PAL1, the form of the ID that every select below
                         ' uses.
                         f.DesignIDT.Text = "pal1" : f.EquipmentIDT.Text = "PCC-1"
                         f.SaveB.PerformClick()
                         ' The saved Actual Current is the 1100 A with the 10 % added, not the
                         ' 1000 A load.
                         Assert.Equal(1100.0, CDbl(eDTable.Select("[Design ID]='PAL1'")(0)("Actual Current")), 6)
                         ' The current cell goes to the DesignID column of the PAL1 row, which
                         ' CreateCopyB copies.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PAL1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' '*' is a DataTable LIKE wildcard; the two matches are the original and
                         ' its copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'PAL1*'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPanelAL" & Date.Now.Ticks & ".xls")
                         ' The current cell is set back to PAL1 after the copy, so the report is
                         ' made from the original row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PAL1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("BusbarAL")
                             ' On the zero-based rows, row 15 column E holds the load, 1000, and
                             ' row 20 holds the actual current, 1100.
                             Assert.Equal("1000", eDSheet.GetRow(14).GetCell(4).ToString)
                             Assert.Equal("1100", eDSheet.GetRow(19).GetCell(4).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' DeleteB removes the PAL1 row; the copy's ID does not match this exact
                         ' select.
                         Assert.Equal(0, eDTable.Select("[Design ID]='PAL1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub HighAltitudeAndExactly1601ADerateTheRating()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' 1601 A is the lowest current of the 1601 to 3000 A band, so this pins
                         ' that the band's lower edge is included. 2400 m is above 2000 m.
                         f.LoadT.Value = 1601 : f.MinOpVoltT.Value = 100 : f.AltitudeT.Value = 2400
                         f.ResultB.PerformClick()
                         ' D2 = 1 − 2400 / 300 / 100 = 0.92 (not 1.08); 1601 A takes the 1601 to 3000 A spacing factor, 0.8 for 182 / 254 mm.
                         Assert.Equal(0.92, f.D2TT.Value, 6)
                         Assert.Equal(0.8, f.D6TT.Value, 6)
                         ' The product is 0.89 × 0.92 × 0.93 × 0.8 × 0.8 = 0.487; the factors left
                         ' out are 1.
                         Assert.Equal(0.89 * 0.92 * 0.93 * 0.8 * 0.8, f.OverallDFTT.Value, 6)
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
                         ' The scratch file is written with LoadT at 1000, and eDScratch comes
                         ' back naming it for the reopen.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Panel Busbar Sizing Calculations - AL", eDScratch)
                         Assert.Single(eDSaved.Tables(0).Rows)
                         f.LoadT.Value = 800
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' 1000, not the 800 set after saving, shows the reopened file restored
                         ' the load.
                         Assert.Equal(1000.0, f.LoadT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
