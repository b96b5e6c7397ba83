Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Checks the IEC 62305 lightning risk form against the standard's risk sums, computed by hand in
''' each test from the form's default factors. eDOpenCalculated sets one structure and service line
''' and calculates. Each test then changes single factors through combo lists, using eDCommit from
''' the IS form's tests so that the chosen item's value is applied. The tests cover the life,
''' service and heritage conclusions, the adjacent structure, and the save, copy, open, report,
''' delete and scratch-file paths. Each test clears TextExtra before Close.
''' </summary>
Public Class eDLightningProtectionIECFTests
    ''' <summary>A 40 × 20 × 10 m flat-roofed structure at Delhi (30 storm days) fed by a 1000 m line, the form's default factors.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDLightningProtectionIECF
        ' Opened by its tool title through the shared helper.
        Dim f = CType(eDOpenTool("Lightning Protection Risk Assessment IEC:62305"), dradaRio.eDLightningProtectionIECF)
        ' Committing the place fills in its thunderstorm days, 30 for Delhi.
        eDLightningProtectionISFTests.eDCommit(f.PLACET, "Delhi")
        ' L, W and H are the structure's length, width and height, and LL is the service line
        ' length.
        f.L.Value = 40 : f.W.Value = 20 : f.H.Value = 10 : f.LL.Value = 1000
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesLifeRiskComponents()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' TD comes from the chosen place, not from a typed value.
                         Assert.Equal(30.0, f.TD.Value)
                         ' Defaults: CD 0.25, CT 0.2, CI 1, CE 0.1, PTA 0.1, PB 0.02, PSPD 0.001, CLD = CLI = KS1..KS4 = 1,
                         ' PTU 0.01, PEB 0.05, PLD = PLI = 1, RT 0.01, LT 0.01, LF 0.02, LO 0.001, RP 0.5, RF 0.1, HZ 2, NZ/NT = 2/5.
                         Dim eDNG As Double = 0.1 * 30
                         ' AD = LW + 2·3H(L + W) + π(3H)² = 800 + 3600 + 2827.43 = 7227.43 m².
                         Dim eDAD As Double = 40 * 20 + 2 * 30 * 60 + Math.PI * 30 ^ 2
                         Assert.Equal(eDAD, f.ADTT.Value, 9)
                         ' ND = NG × AD × CD × 1e-6 = 3 × 7227.43 × 0.25 × 1e-6 ≈ 5.42e-3 per
                         ' year.
                         Dim eDND As Double = eDNG * eDAD * 0.25 * 0.000001
                         ' The collection area for flashes near the structure takes a 500 m band:
                         ' 2 × 500 × 60 + π × 500² = 845398 m².
                         Dim eDNM As Double = eDNG * (1000 * 60 + 785398.1633974483) * 0.000001
                         ' NL takes AL = 40 × LL and NI takes AI = 4000 × LL, each scaled by CI ×
                         ' CE × CT = 1 × 0.1 × 0.2.
                         Dim eDNL As Double = eDNG * 40 * 1000 * 0.1 * 0.2 * 0.000001
                         Dim eDNI As Double = eDNG * 4000 * 1000 * 0.1 * 0.2 * 0.000001
                         Assert.Equal(eDND, f.NDTT.Value, 15)
                         Assert.Equal(eDNL, f.NLTT.Value, 15)
                         ' D1 = rt × LT × NZ/NT, D2 = RP × RF × HZ × LF × NZ/NT and D3 = LO ×
                         ' NZ/NT, with NZ/NT = 0.4.
                         Dim eDD1 As Double = 0.01 * 0.01 * 0.4, eDD2 As Double = 0.5 * 0.1 * 2 * 0.02 * 0.4, eDD3 As Double = 0.001 * 0.4
                         Assert.Equal(eDD2, f.D2LifeTT.Value, 15)
                         ' The eight terms are RA, RB, RC, RM, RU, RV, RW and RZ, each taken as
                         ' the frequency times its probability times its loss. For example, PA =
                         ' PTA × PB = 0.1 × 0.02 = 0.002 and PU = PTU × PEB = 0.01 × 0.05 =
                         ' 0.0005.
                         Dim eDR1 As Double = eDND * 0.002 * eDD1 + eDND * 0.02 * eDD2 + eDND * 0.001 * eDD3 + eDNM * 0.001 * eDD3 +
                                              eDNL * 0.0005 * eDD1 + eDNL * 0.05 * eDD2 + eDNL * 0.001 * eDD3 + eDNI * 0.001 * eDD3
                         Assert.Equal(eDR1, f.R1LifeTT.Value, 15)
                         Assert.Equal("STRUCTURE IS PROTECTED", f.CONCLUSIONLifeTT.Text)
                         ' By default only loss of life is assessed, so the service conclusion
                         ' reads N.A.
                         Assert.Equal("N.A.", f.CONCLUSIONServiceTT.Text)
                         ' A successful Result enables the Saved tab. The empty-input test shows
                         ' it disabled after a refusal.
                         Assert.True(f.SavedTabT.Enabled)
                         ' A shielded buried line whose shield is bonded to the equipment's bonding bar: CLI 0 (IEC 62305-2 Table B.4), so PZ = 0.001 × 1 × 0.
                         eDLightningProtectionISFTests.eDCommit(f.CLIT, f.CLIT.Items(5).ToString)
                         Assert.Equal(0.0, f.CLI.Value)
                         f.ResultB.PerformClick()
                         ' Any CLI of zero makes PZ, and with it RZ, zero.
                         Assert.Equal(0.0, f.PZTT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyLengthServiceRiskPitchedRoofAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An empty length is refused before any risk is computed.
                         f.L.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.L.Value = 40
                         ' Loss of service to the public (RT 1E-3); a pitched roof whose peak (20 m) sets the larger area AD'.
                         eDLightningProtectionISFTests.eDCommit(f.RTOLT, f.RTOLT.Items(1).ToString)
                         Assert.Equal(0.001, f.RTOL.Value)
                         ' Index 1 is the pitched roof. Its peak height HP sets AD' = π(3HP)².
                         f.STRUCTURETYPET.SelectedIndex = 1 : f.HPT.Value = 20
                         f.ResultB.PerformClick()
                         ' π × 60² = 11309.7 m², larger than the flat AD of 7227.43.
                         Dim eDADDash As Double = Math.PI * 60 ^ 2
                         Assert.Equal(eDADDash, f.ADDASHTT.Value, 9)
                         ' ND now uses AD', since it is the larger of the two areas.
                         Assert.Equal(3 * eDADDash * 0.25 * 0.000001, f.NDTT.Value, 15)
                         ' D2 and D3 are read from the form's own service factors rather than
                         ' fixed numbers.
                         Dim eDD2 As Double = f.RP.Value * f.RF.Value * f.LF2.Value * 0.4, eDD3 As Double = f.LO2.Value * 0.4
                         Assert.Equal(eDD2, f.D2ServiceTT.Value, 15)
                         ' The service risk has no D1 terms, so RA and RU are left out of the sum.
                         Dim eDR1 As Double = f.NDTT.Value * 0.02 * eDD2 + f.NDTT.Value * 0.001 * eDD3 + f.NMTT.Value * 0.001 * eDD3 +
                                              f.NLTT.Value * 0.05 * eDD2 + f.NLTT.Value * 0.001 * eDD3 + f.NITT.Value * 0.001 * eDD3
                         Assert.Equal(eDR1, f.R1ServiceTT.Value, 15)
                         ' The service conclusion compares R1 with the 0.001 tolerable risk.
                         Assert.Equal(If(eDR1 < 0.001, "STRUCTURE IS PROTECTED", "PROTECTION IS REQUIRED"), f.CONCLUSIONServiceTT.Text)
                         ' Choosing service replaces the life assessment, which now reads N.A.
                         Assert.Equal("N.A.", f.CONCLUSIONLifeTT.Text)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "lpi1" : f.EquipmentIDT.Text = "Substation"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='LPI1'")(0)
                         ' The stored R1Service matches the hand sum to 15 decimals.
                         Assert.Equal(eDR1, CDbl(eDRow("R1Service")), 15)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LPI1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'LPI1%'").Length)
                         ' Reselects LPI1 so that the report uses the original design and not its
                         ' copy.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LPI1").Cells(0)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDLPIEC" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("LPIEC62305")
                             Assert.Equal("Design ID : LPI1", eDSheet.GetRow(4).GetCell(0).StringCellValue)
                             ' R1 sits in row 117, column 3 of the LPIEC62305 sheet.
                             Assert.Equal(eDR1, CDbl(eDSheet.GetRow(117).GetCell(3).ToString), 9)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='LPI1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AdjacentStructureAndHeritageLossUseTheirOwnFactors()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An adjacent 30 × 20 × 15 m structure surrounded by higher objects (the list's first location, CDJ 0.25).
                         f.LADJ.Value = 30 : f.WADJ.Value = 20 : f.HADJ.Value = 15
                         ' Loss of cultural heritage (RT 1E-4), its loss factor LF3 set to 0.1.
                         eDLightningProtectionISFTests.eDCommit(f.RTOLT, f.RTOLT.Items(2).ToString)
                         eDLightningProtectionISFTests.eDCommit(f.LF3T, f.LF3T.Items(1).ToString)
                         Assert.Equal(0.1, f.LF3.Value)
                         f.ResultB.PerformClick()
                         ' The first location in the list gives CDJ 0.25.
                         Assert.Equal(0.25, f.CDJ.Value)
                         Dim eDADJ As Double = 30 * 20 + 2 * 45 * 50 + Math.PI * 45 ^ 2
                         ' NDJ = NG × ADJ × CDJ × CT × 1e-6, where CT is 0.2.
                         Dim eDNDJ As Double = 0.1 * 30 * eDADJ * 0.25 * 0.2 * 0.000001
                         Assert.Equal(eDNDJ, f.NDJTT.Value, 15)
                         ' RP and RF are held at 1 for heritage: D2 = LF3 × NZ/NT; RB = ND × PB × D2, RV = (NL + NDJ) × PV × D2.
                         Dim eDD2 As Double = 0.1 * 2 / 5
                         Assert.Equal(eDD2, f.D2HeritageTT.Value, 15)
                         ' The heritage risk has only the RB and RV components.
                         Dim eDR1 As Double = f.NDTT.Value * 0.02 * eDD2 + (f.NLTT.Value + eDNDJ) * 0.05 * eDD2
                         Assert.Equal(eDR1, f.R1HeritageTT.Value, 15)
                         ' Heritage is judged against 1e-4.
                         Assert.Equal(If(eDR1 < 0.0001, "STRUCTURE IS PROTECTED", "PROTECTION IS REQUIRED"), f.CONCLUSIONHeritageTT.Text)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AStoredCalculationWithoutRemarksOpensAndScratchWorkHoldsThisCalculationAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "lpi2" : f.EquipmentIDT.Text = "Substation"
                         f.SaveB.PerformClick()
                         ' A stored row with no remarks (a database null) opens, and the remarks typed before are not kept.
                         eDTable.Select("[Design ID]='LPI2'")(0)("Remarks") = DBNull.Value
                         f.RemarksT.Text = "typed before"
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LPI2").Cells(0)
                         f.OpenB.PerformClick()
                         ' The null opens as empty text, replacing what was typed before.
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work: this calculation saved to a file of its own, with the stored one still in the project.
                         f.L.Value = 50 : f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' The table name picks the one table written to the scratch file.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Lightning Protection Risk Assessment IEC:62305", eDScratch)
                         ' Only the current calculation is written, not the stored LPI2 row.
                         Assert.Single(eDSaved.Tables(0).Rows)
                         f.L.Value = 40
                         ' Opening the scratch file brings back L = 50 over the 40 just typed.
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(50.0, f.L.Value)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         ' Deletes the stored row directly from the project table to clean up.
                         eDTable.Select("[Design ID]='LPI2'")(0).Delete()
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
