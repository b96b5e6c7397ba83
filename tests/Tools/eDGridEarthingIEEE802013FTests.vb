Imports System.IO
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>Grid Earthing Design IEEE:80, as a user works it.</summary>
Public Class eDGridEarthingIEEE802013FTests
    Private Shared Function eDOpen() As dradaRio.eDGridEarthingIEEE802013F
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Return CType(eDOpenInWindow("Grid Earthing Design IEEE:80"), dradaRio.eDGridEarthingIEEE802013F)
    End Function

    <Fact>
    Public Sub GridOfFiveMetreSpacingFollowsTheHandCalculation()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         f.ManualCondSpacingB.Checked = True
                         ' manual spacing takes the entered spacing; the iteration start and step are automatic's
                         Assert.True(f.OConductorSpacingT.Enabled)
                         Assert.False(f.OIterationDistanceStartT.Enabled Or f.OIterationStepT.Enabled)
                         f.OConductorSpacingT.Value = 5
                         f.ResultB.PerformClick()
                         ' IEEE 80 with zinc-coated steel: 40 kA / sqrt(TCAP 1e-4 / (tc ar rr) ln((K0 + Tm) / (K0 + Ta))) = 601.085 sq mm; rod 32 mm (804.2)
                         Assert.Equal(601.085073, f.ConductorAreaReqdTT.Value, 5)
                         Assert.Equal(804.2, f.GridConductorAreaTT.Value, 9)
                         ' 20 x 10 meshes of 5 m: 19 inner conductors of 50 m, 9 of 100 m and the 300 m perimeter
                         Assert.Equal(2150, f.ConductorLengthTT.Value, 9)
                         ' Rg = 50 (1/LT + 1/sqrt(20A) (1 + 1/(1 + h sqrt(20/A)))), LT = 19 x 50 + 9 x 100 + 300 + 40 x 3
                         Assert.Equal(0.332474, f.GridResistanceT.Value, 5)
                         Assert.Equal(734.749217, f.TouchTolerableVoltageT.Value, 5)
                         ' rods at corners and perimeter (as the tool opens): Kii = 1, Km = 0.439308, n = 14.7617, Ki = 2.828726;
                         ' Em = 50 Km Ki 40000 / (2150 + (1.55 + 1.22 x 3 / sqrt(100^2 + 50^2)) x 120)
                         Assert.Equal(0.439308, f.KmTT.Value, 6)
                         Assert.Equal(1062.153091, f.TouchVoltageT.Value, 4)
                         ' Ks = 1/pi (1/2h + 1/(D + h) + (1 - 0.5^(n - 2))/D) with the geometric factor n = na nb = 14.7617
                         Assert.Equal(1272.892539, f.StepVoltageT.Value, 4)
                         ' mesh voltage above the tolerable touch voltage: the tool says so
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Design Couldn't Set"))
                         ' no rods at corners and perimeter: Kii = 1 / (2n)^(2/n) = 0.632140, Km = 0.551133, Em = 50 Km Ki 40000 / (2150 + 120)
                         f.GroundRodSelectionT.SelectedIndex = 1
                         f.ResultB.PerformClick()
                         Assert.Equal(0.551133, f.KmTT.Value, 6)
                         Assert.Equal(1373.573178, f.TouchVoltageT.Value, 4)
                         ' risers: 10 pedestals x 1.5 m x 2 = 30 m of 20 x 3 strip; 60 sq mm x 8.15 g/cm3 = 0.489 kg/m
                         eDFind(f, "NoofPedestalsT").Value = 10 : eDFind(f, "AvgPedestalHeightT").Value = 1.5
                         f.eDRiserCalculationFlyOut.Show()
                         f.eDRiserCalculationFlyCalB.PerformClick()
                         Assert.Equal("20x3MM", eDFind(f, "RiserConductorSizeT").Text)
                         Assert.Equal(30, eDFind(f, "RiserConductorQtyTT").Value, 9)
                         Assert.Equal(0.489, eDFind(f, "RiserConductorWeightTT").Value, 9)
                         f.eDRiserCalculationFlyCloseB.PerformClick()
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AutomaticSpacingSavesReportsCopiesDeletesAndAnEmptyInputIsRefused()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' automatic spacing, as the tool opens: its iteration start and step are the inputs
                         Assert.True(f.OIterationDistanceStartT.Enabled And f.OIterationStepT.Enabled)
                         Assert.False(f.OConductorSpacingT.Enabled)
                         f.SoilResistivityT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.ResultsTabT.Enabled)
                         f.SoilResistivityT.Value = 50
                         f.ResultB.PerformClick()
                         ' the spacing steps down by 0.5 m from the grid width until both voltages are tolerable
                         Assert.DoesNotContain(eDDialogTexts, Function(t) t.Contains("Design Couldn't Set"))
                         Assert.True(f.TouchVoltageT.Value < f.TouchTolerableVoltageT.Value AndAlso f.StepVoltageT.Value < f.StepTolerableVoltageT.Value)
                         Dim eDSpacing As Double = f.GridConductorSpacingT.Value
                         Dim eDStep As Double = f.StepVoltageT.Value
                         f.DesignIDT.Text = "ge1" : f.EquipmentIDT.Text = "SS-1"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80")
                         Assert.Equal(eDSpacing, CDbl(eDTable.Select("[Design ID]='GE1'").Single()("Grid Conductor Spacing")), 9)
                         eDSelectSaved(f.SavedDataGridT, "GE1")
                         f.DesignIDT.Text = ""
                         f.SoilResistivityT.Value = 60
                         f.OpenB.PerformClick()
                         Assert.Equal("GE1", f.DesignIDT.Text)
                         Assert.Equal(50, f.SoilResistivityT.Value)
                         ' the step voltage comes back as the step voltage, not the tolerable touch voltage
                         Assert.Equal(eDStep, f.StepVoltageT.Value, 9)
                         ' Opened and not edited: closing has nothing to ask.
                         Assert.Equal("", f.TextExtra)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDGrid" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Dim eDSheet = eDReportSheet(eDFile, "GE-IEEE80")
                         Assert.Equal(eDSpacing, CDbl(eDSheet.GetRow(42).GetCell(4).ToString()), 9)
                         Assert.Equal(eDStep, CDbl(eDSheet.GetRow(116).GetCell(4).ToString()), 4)
                         Assert.Equal("Design ID : GE1", eDSheet.GetRow(4).GetCell(0).ToString())
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'GE1*'").Length)
                         eDSelectSaved(f.SavedDataGridT, "GE1")
                         f.DeleteB.PerformClick()
                         Assert.Empty(eDTable.Select("[Design ID]='GE1'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         f.SoilResistivityT.Value = 50
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "ge2" : f.EquipmentIDT.Text = "SS-2"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80")
                         f.DesignIDT.Text = "GE3"
                         ' the file holds this calculation alone, and the project's table is left as it was
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         Assert.Equal("GE3", eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Design ID"))
                         Assert.Single(eDTable.Select("[Design ID]='GE2'"))
                         Assert.Empty(eDTable.Select("[Design ID]='GE3'"))
                         f.SoilResistivityT.Value = 60
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal("GE3", f.DesignIDT.Text)
                         Assert.Equal(50, f.SoilResistivityT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
