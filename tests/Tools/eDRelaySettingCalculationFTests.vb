Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDRelaySettingCalculationFTests
    ''' <summary>O/C: 25 kA, PS 100 %, CT 400/1, DMT 0.5 s; E/F: 25 kA, PS 20 %, CT 400/1, DMT 0.3 s.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDRelaySettingCalculationF
        ' Opens the relay tool and fills both the overcurrent and the earth-fault sides before
        ' calculating once, so every test starts from these results.
        Dim f = CType(eDOpenTool("Relay Setting Calculation"), dradaRio.eDRelaySettingCalculationF)
        f.OCFaultLevelT.Value = 25 : f.OCAssumePST.Value = 100 : f.OCCTRationPrimaryT.Value = 400 : f.OCCTRationSecondaryT.Value = 1 : f.OCDmtT.Value = 0.5
        f.EFFaultLevelT.Value = 25 : f.EFAssumePST.Value = 20 : f.EFCTRationPrimaryT.Value = 400 : f.EFCTRationSecondaryT.Value = 1 : f.EFDmtT.Value = 0.3
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesPlugAndTimeMultipliers()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' PMS = 25000 / (100 % × 400) = 62.5; t = 3 / log10(62.5); TMS = 0.5 / t.
                         Assert.Equal(62.5, f.OCPmsTT.Value, 9)
                         ' log10(62.5) ≈ 1.796, giving an operating time of 3 / 1.796 ≈ 1.670 s,
                         ' and TMS = 0.5 / 1.670 ≈ 0.299.
                         Assert.Equal(3 / Math.Log10(62.5), f.OCOperatingTimeTT.Value, 9)
                         Assert.Equal(0.5 / (3 / Math.Log10(62.5)), f.OCTmsTT.Value, 9)
                         ' E/F: 25000 / (20 % × 400) = 312.5.
                         Assert.Equal(312.5, f.EFPmsTT.Value, 9)
                         ' log10(312.5) ≈ 2.495, giving an operating time of about 1.202 s, so TMS
                         ' = 0.3 / 1.202 ≈ 0.250.
                         Assert.Equal(0.3 / (3 / Math.Log10(312.5)), f.EFTmsTT.Value, 9)
                         ' A successful calculation moves the tab control to its second tab, index
                         ' 1.
                         Assert.Equal(1, f.eDTabControl.SelectedIndex)
                         ' The saved tab is enabled only after a successful calculation. The next
                         ' test shows the refused case.
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' The earth-fault DMT is left with no number, and the whole calculation
                         ' is refused even though the overcurrent side is complete.
                         f.EFDmtT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.EFDmtT.Value = 0.3
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation")
                         ' Yes is given in advance to the dialogs raised by Save, Copy and Delete.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The design is stored under "RS1", the upper-cased form of "rs1", as the
                         ' lookups below show.
                         f.DesignIDT.Text = "rs1" : f.EquipmentIDT.Text = "HT Panel I/C"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='RS1'")(0)
                         ' The saved row carries the calculated E/F PMS of 312.5 next to the
                         ' inputs.
                         Assert.Equal(312.5, CDbl(eDRow("E/F PMS")), 9)
                         ' The column name is used exactly as the table defines it. The primary CT
                         ' input of 400 is stored as entered.
                         Assert.Equal(400.0, CDbl(eDRow("E/F  Relay CT Ration - Primary")))
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "RS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy's Design ID still starts with RS1, so 2 rows match.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'RS1%'").Length)
                         ' RS1 is made current again so the report is built from the original
                         ' design.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "RS1").Cells(0)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDRelay" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Relay Setting")
                             ' Row 5, cell 0 holds the equipment line. Row 22, cell 1 holds the
                             ' overcurrent PMS of 62.5.
                             Assert.Equal("Equipment ID : HT Panel I/C", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             Assert.Equal(62.5, CDbl(eDSheet.GetRow(22).GetCell(1).ToString), 9)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Delete removes the RS1 row still current in the grid.
                         Assert.Equal(0, eDTable.Select("[Design ID]='RS1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
