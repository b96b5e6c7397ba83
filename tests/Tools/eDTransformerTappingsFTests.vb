Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' xUnit facts for the Transformer Tapping form: they calculate a tap table for either winding,
''' then check the grid and the save, copy, report, delete and scratch-work paths against the
''' project table.
''' </summary>
Public Class eDTransformerTappingsFTests
    ''' <summary>5000 kVA, 33/11 kV, taps +5 % to −10 % in 2.5 % steps on the given side.</summary>
    Private Shared Function eDOpenCalculated(ByVal eDSide As String) As dradaRio.eDTransformerTappingsF
        Dim f = CType(eDOpenTool("Transformer Tapping"), dradaRio.eDTransformerTappingsF)
        f.TRkVARatingT.Value = 5000 : f.TRPrimaryVoltageT.Value = 33 : f.TRSecondaryVoltageT.Value = 11
        ' TappingOnT's text chooses which winding the taps change; the tests pass "Primary Side"
        ' or "Secondory Side".
        f.TapStartT.Value = 5 : f.TapEndT.Value = -10 : f.TapStepRangeT.Value = 2.5 : f.TappingOnT.Text = eDSide
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateListsEachTapVoltageAndCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated("Primary Side")
                         ' Taps = 5/2.5 + 1 + 10/2.5 = 7; tap +5 %: 33 × 1.05 = 34.65 kV, I = 5000 / (1.732 × 34.65) A; last tap −10 %: 29.7 kV.
                         Assert.Equal(7.0, f.NoOfTappingsT.Value)
                         Assert.Equal(7, f.TrVGD.Rows.Count)
                         Assert.Equal(34.65, CDbl(f.TrVGD.Rows(0).Cells("PrimaryVoltageGT").Value), 9)
                         ' 5000 / (1.732 × 34.65) ≈ 83.3 A.
                         Assert.Equal(5000 / (1.732 * 34.65), CDbl(f.TrVGD.Rows(0).Cells("PrimaryCurrentGT").Value), 9)
                         ' Row 6 is the last row and holds the −10 % tap.
                         Assert.Equal(-10.0, CDbl(f.TrVGD.Rows(6).Cells("TappingsGT").Value))
                         Assert.Equal(29.7, CDbl(f.TrVGD.Rows(6).Cells("PrimaryVoltageGT").Value), 9)
                         ' With the primary tapped, the secondary voltage stays at the full 11 kV.
                         Assert.Equal(11.0, CDbl(f.TrVGD.Rows(6).Cells("SecondaryVoltageGT").Value))
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SecondarySideTapsTheSecondaryVoltage()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated("Secondory Side")
                         ' Tap +5 %: 11 × 1.05 = 11.55 kV, I = 5000 / (1.732 × 11.55) A; the primary stays 33 kV.
                         Assert.Equal("Secondary Current (Amp)", f.TrVGD.Columns(4).HeaderText)
                         Assert.Equal(33.0, CDbl(f.TrVGD.Rows(0).Cells("PrimaryVoltageGT").Value))
                         Assert.Equal(11.55, CDbl(f.TrVGD.Rows(0).Cells("SecondaryVoltageGT").Value), 9)
                         ' 5000 / (1.732 × 11.55) ≈ 249.9 A, read from the PrimaryCurrentGT cells.
                         Assert.Equal(5000 / (1.732 * 11.55), CDbl(f.TrVGD.Rows(0).Cells("PrimaryCurrentGT").Value), 9)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated("Primary Side")
                         f.TRkVARatingT.Text = ""
                         f.ResultB.PerformClick()
                         ' An empty kVA rating is refused through the main form's fly-out.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' The failed Result disables the saved tab that the earlier Result had
                         ' enabled.
                         Assert.False(f.SavedTabT.Enabled)
                         f.TRkVARatingT.Value = 5000
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Tapping")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "tap1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         ' Each tap is stored as its own row under the design ID.
                         Assert.Equal(7, eDTable.Select("[Design ID]='TAP1'").Length)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TAP1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy doubles the rows to 14 for TAP1%.
                         Assert.Equal(14, eDTable.Select("[Design ID] LIKE 'TAP1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDTap" & Date.Now.Ticks & ".xls")
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TAP1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("TransformerTapping")
                             Assert.Equal("Design ID : TAP1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Row 20, column 2 of the report holds the −10 % tap's primary
                             ' voltage, 29.7 kV.
                             Assert.Equal(29.7, CDbl(eDSheet.GetRow(20).GetCell(2).ToString), 9)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='TAP1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AStoredCalculationWithoutRemarksOpensAndScratchWorkHoldsThisCalculationAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated("Primary Side")
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Tapping")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "tap2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         ' Stored rows with no remarks (a database null) open, and the remarks typed before are not kept.
                         For Each eDRow As DataRow In eDTable.Select("[Design ID]='TAP2'")
                             ' Every one of the 7 stored rows gets a null remark.
                             eDRow("Remarks") = DBNull.Value
                         Next
                         f.RemarksT.Text = "typed before"
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TAP2").Cells(0)
                         f.OpenB.PerformClick()
                         ' Open reloads all 7 taps into the grid.
                         Assert.Equal(7, f.TrVGD.Rows.Count)
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work: this calculation's 7 taps saved to a file of their own, with the stored design still in the project.
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Transformer Tapping", eDScratch)
                         ' The file holds only this calculation's 7 tap rows.
                         Assert.Equal(7, eDSaved.Tables(0).Rows.Count)
                         ' The grid is emptied and the rating changed, so the open must restore
                         ' 5000 kVA and the 7 taps.
                         f.TrVGD.Rows.Clear() : f.TRkVARatingT.Value = 6000
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(5000.0, f.TRkVARatingT.Value)
                         Assert.Equal(7, f.TrVGD.Rows.Count)
                         ' Opened again over the 7 taps it shows, the file's 7 replace them.
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' Still 7 rows after the second open, so the file's taps replace those on
                         ' screen instead of being added to them.
                         Assert.Equal(7, f.TrVGD.Rows.Count)
                         ' The test deletes each stored TAP2 row it created.
                         For Each eDRow As DataRow In eDTable.Select("[Design ID]='TAP2'")
                             eDRow.Delete()
                         Next
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
