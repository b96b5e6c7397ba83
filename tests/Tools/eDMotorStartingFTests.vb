Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDMotorStartingFTests
    ''' <summary>1622 kW 3.3 kV SCIM (PF 0.85, 95 %, 6 × inrush) fed by 1000 m of cable (0.0195 / 0.0138 ohm/km) from a 12.5 MVA 10 % transformer carrying 5658 kW.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDMotorStartingF
        Dim f = CType(eDOpenTool("Large Motor Starting"), dradaRio.eDMotorStartingF)
        f.MotorRatedVT.Value = 3.3 : f.MotorkWT.Value = 1622 : f.MotorFLPFT.Value = 0.85 : f.MotorEffT.Value = 95 : f.MotorInrushAmpT.Value = 6
        f.TRkVAT.Value = 12500 : f.TRImpT.Value = 10 : f.TRBaseLoadT.Value = 5658 : f.TRBaseLoadPFT.Value = 0.9 : f.SourceSCMVAT.Value = 1000
        f.CableLT.Value = 1000 : f.CableResiT.Value = 0.0195 : f.CableReactT.Value = 0.0138
        f.MotorTerminalVLimitT.Value = 85 : f.BusbarVLimitT.Value = 90
        f.ResultB.PerformClick()
        Return f
    End Function

    ''' <summary>Picks the first row of the tool's library pop-up once it shows, as a user does.</summary>
    Private Shared Sub eDPickFirstRow(ByVal eDGrid As DataGridView)
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                     If eDPopUp Is Nothing Then Return
                                     eDTimer.Stop()
                                     eDGrid.Rows(0).Selected = True
                                     eDPopUp.eDSelectB.PerformClick()
                                 End Sub
        eDTimer.Start()
    End Sub

    <Fact>
    Public Sub CalculateFindsStartingVoltages()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDVph As Double = 3300 / Math.Sqrt(3), eDIfl As Double = 1622 / (Math.Sqrt(3) * 3.3 * 0.85 * 0.95)
                         Assert.Equal(eDIfl, f.MotorFLAmpTT.Value, 9)
                         ' Connected load: each load at its own PF, 5658 / 0.9 + 1622 / 0.85 = 6286.67 + 1908.24 = 8194.90 kVA.
                         Assert.Equal(5658 / 0.9 + 1622 / 0.85, f.TRConnLoadTT.Value, 9)
                         Assert.Equal("Transformer Rating is Adequate", CType(f.TrSizecheckTT, DevComponents.Editors.VisualControlBase).WatermarkText)
                         Assert.Equal(0.1 * 3.3 ^ 2 / 12.5 + 3.3 ^ 2 / 1000, f.TotalImpOhmTT.Value, 12)
                         ' Busbar = terminal × F, F = √((cos φ + k R)² + (sin φ + k X)²), k = 6 Ifl / Vph; R, X for 1 km.
                         Dim eDK As Double = 6 * eDIfl / eDVph
                         Dim eDF As Double = Math.Sqrt((0.85 + eDK * 0.0195) ^ 2 + (Math.Sqrt(1 - 0.85 ^ 2) + eDK * 0.0138) ^ 2)
                         ' The first whole volt where the terminal is above 85 % and the busbar above 90 %: the busbar limit rules here.
                         Dim eDV As Double = Math.Floor(Math.Max(85, 90 / eDF) * eDVph / 100) + 1
                         Assert.Equal(eDV / 1000, f.MotorTVoltPhTT.Value, 9)
                         Assert.Equal(100 - eDV / eDVph * 100, f.MotorTVDPhPTT.Value, 9)
                         Assert.Equal(eDV * eDF / 1000, f.BusbarVoltPhTT.Value, 9)
                         Assert.True(f.BusbarVoltPhPTT.Value > 90)
                         ' By hand: Ifl = 1622 / (1.732 × 3.3 × 0.85 × 0.95) = 351.43 A; the search stops at 1671 V (87.70 %, busbar 90.02 %),
                         ' so the starting current is 6 × 351.43 × 1671 / 1905.26 = 1849.30 A. Source + transformer 0.09801 ohm.
                         ' Base load at its own PF: 5658 / (1.732 × 3.3 × 0.9) = 1099.88 A, at 90 % voltage 1222.09 A, a rise of 122.21 A.
                         ' Before start: √((1671 × 0.85 + 1849.30 × 0.0195)² + (1671 × 0.52678 + 1849.30 × (0.0138 + 0.09801) + 0.09801 × 122.21)²)
                         ' = √(1456.41² + 1099.00²) = 1824.54 V (with the motor's PF 0.85 for the base load the rise is 57.51 A, giving 1820.73 V).
                         Assert.Equal(1671, f.MotorTVoltPhTT.Value * 1000, 6)
                         Assert.Equal(1.824538, f.BusbarVBeforeMotorStartTT.Value, 6)
                         Assert.Equal(1, f.eDTabControl.SelectedIndex)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyPicksLibraryRowsFlagsSmallTransformerAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.MotorkWT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.MotorkWT.Value = 1622
                         ' The transformer and the (HT) cable are picked from their library pop-ups.
                         eDPickFirstRow(f.TransformerGrid)
                         f.SelectTRB.PerformClick()
                         Assert.Equal(CDbl(f.TransformerGrid.Rows(0).Cells("Rated Output (kVA)").Value), f.TRkVAT.Value)
                         eDPickFirstRow(f.CableGrid)
                         f.SelectCableB.PerformClick()
                         Assert.Equal(CDbl(f.CableGrid.Rows(0).Cells("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), f.CableResiT.Value)
                         ' A library distribution transformer cannot carry 5658 kW of base load besides the motor.
                         f.ResultB.PerformClick()
                         Assert.Equal("Transformer Rating is Not Adequate", CType(f.TrSizecheckTT, DevComponents.Editors.VisualControlBase).WatermarkText)
                         f.TRkVAT.Value = 12500 : f.TRImpT.Value = 10 : f.CableResiT.Value = 0.0195 : f.CableReactT.Value = 0.0138
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Large Motor Starting")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ms1" : f.EquipmentIDT.Text = "BFP-A"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='MS1'")(0)
                         Assert.Equal(f.MotorTVoltPhTT.Value, CDbl(eDRow("Motor Terminal Voltage Phase Voltage (kV)")), 9)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "MS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'MS1%'").Length)
                         ' Saved as HT; opened while LT is chosen, it reads HT again.
                         f.HTLTCableT.PerformClick() : eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "MS1").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("HT", f.HTLTCableT.Text)
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "MS1").Cells(0)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDMotor" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("MotorStarting")
                             Assert.Equal("Equipment ID : BFP-A", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             Assert.Equal(f.MotorTVoltPhTT.Value, CDbl(eDSheet.GetRow(50).GetCell(1).ToString), 9)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='MS1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileOpensTheCalculationSavedIntoIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ms2" : f.EquipmentIDT.Text = "BFP-B"
                         f.SaveB.PerformClick()
                         f.TRkVAT.Value = 15000
                         f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         f.TRkVAT.Value = 20000
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(15000, f.TRkVAT.Value)
                         Assert.Single(dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='MS2'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
