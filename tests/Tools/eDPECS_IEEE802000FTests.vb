Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPECS_IEEE802000FTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDPECS_IEEE802000F
        Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IEEE:80"), dradaRio.eDPECS_IEEE802000F)
        f.SymmetricalSCCurrentT.Value = 25 : f.SCCurrentClearingTimeT.Value = 1 : f.AmbientTempT.Value = 50 : f.CorrosionAllowanceT.Value = 10
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheConductorByTheFusingEquation()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Hard-drawn copper (TCAP 3.4, αr 0.00381, ρr 1.78, K0 242, Tm 1084):
                         ' A = 25 kA / √(3.4e-4 / (1 s × 0.00381 × 1.78) × ln((242 + 1084) / (242 + 50))) × 1.10 = 99.84 mm².
                         Dim eDArea As Double = 25 / Math.Sqrt(0.00034 / (0.00381 * 1.78) * Math.Log(1326 / 292)) * 1.1
                         Assert.Equal("Copper, commercial hard-drawn", f.PECMaterialTypeT.Text)
                         Assert.Equal(eDArea, f.PECAreaReqdTT.Value, 6)
                         ' Auto, as the tool opens: the first strip above 99.84 mm² is one 25 x 6 (150 mm²).
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         ' IEEE 80 asymmetrical current IF = Df x If = 1.2 x 25 = 30 kA; the diversion factor
                         ' takes no part in it, only in the design current Sf x Df x If = 18 kA.
                         f.SCCurrentDiversionFactorT.Value = 0.6 : f.SCCurrentDecrementFactorT.Value = 1.2
                         f.ResultB.PerformClick()
                         Assert.Equal(18.0, f.DesignSCCurrentTT.Value, 6)
                         Assert.Equal(30.0, f.AsymmetricalSCCurrentT.Value, 6)
                         f.SCCurrentDiversionFactorT.Value = 1 : f.SCCurrentDecrementFactorT.Value = 1
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReopensAStoredDesignWithItsAreaAndScratchWorkAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ieee2" : f.EquipmentIDT.Text = "GIS" : f.RemarksT.Text = "Checked"
                         f.SaveB.PerformClick()
                         ' Stored with empty (null) remarks, as a project's data may hold them.
                         eDTable.Select("[Design ID]='IEEE2'")(0)("Remarks") = DBNull.Value
                         ' Another calculation (40 kA: 159.7 mm², one 32 x 6 of 192 mm²), then the stored one reopened.
                         f.SymmetricalSCCurrentT.Value = 40 : f.ResultB.PerformClick()
                         Assert.Equal(192.0, f.PECAreaTT.Value, 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEEE2").Cells(0)
                         f.OpenB.PerformClick()
                         ' the stored design's own required area, not the 40 kA one left on the form
                         Assert.Equal(99.84, f.PECAreaReqdTT.Value, 2)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         Assert.Equal("", f.RemarksT.Text)
                         ' Opened and not edited: closing has nothing to ask.
                         Assert.Equal("", f.TextExtra)
                         ' Scratch work while the table holds stored designs: the file holds this design
                         ' alone, the table is left as it was, and opening the file brings it back.
                         f.SymmetricalSCCurrentT.Value = 12
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, "Protective Earthing Conductor Sizing IEEE:80", eDScratch)
                         f.SymmetricalSCCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(12.0, f.SymmetricalSCCurrentT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.AmbientTempT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.AmbientTempT.Value = 50
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ieee1" : f.EquipmentIDT.Text = "GIS"
                         f.SaveB.PerformClick()
                         Assert.Equal(1.0, CDbl(eDTable.Select("[Design ID]='IEEE1'")(0)("Quentity")), 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEEE1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'IEEE1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPECSIEEE" & Date.Now.Ticks & ".xls")
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEEE1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("PECSIEEE80")
                             Assert.Equal("99.84", eDSheet.GetRow(26).GetCell(1).ToString)
                             Assert.Equal("25x6MM", eDSheet.GetRow(28).GetCell(1).ToString)
                             Assert.Equal("STRIP", eDSheet.GetRow(29).GetCell(1).ToString)
                             Assert.Equal("150", eDSheet.GetRow(30).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='IEEE1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
