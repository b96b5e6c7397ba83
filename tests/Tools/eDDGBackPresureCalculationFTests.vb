Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Runs the DG exhaust back pressure form through calculation, refused input, save, copy, report,
''' delete and a scratch-file round trip. The results are checked against hand-worked figures.
''' </summary>
Public Class eDDGBackPresureCalculationFTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDDGBackPresureCalculationF
        Dim f = CType(eDOpenTool("DG Set Exhaust Pipe Back Pressure"), dradaRio.eDDGBackPresureCalculationF)
        f.ExhuastGasFlowT.Value = 30 : f.ExhuastGasTempT.Value = 500 : f.PipediameterT.Value = 6 : f.PipeLengthT.Value = 10
        f.No45oBandT.Value = 2 : f.No90obandT.Value = 2 : f.ExhuastSizeT.Value = 6
        ' Calculate runs once in the helper, so each test that calls it starts from computed
        ' results.
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateAddsPipeBendDynamicAndSilencerLosses()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 1800 m3/h at 500 C: density 10336/(29.27 x 773) = 0.4568; 6 in pipe (0.1524 m), velocity 27.41 m/s.
                         ' Friction 0.23564 + 45° bends 0.01199 + 90° bends 0.02397 + dynamic head 0.17161 = 0.44321;
                         ' silencer 25.4 x (635.63 ft3/min / 0.19638 ft2)^2 x 2.5E-7 x 293/773 x 0.8 x 0.00981 = 0.55043.
                         Assert.Equal(0.44321121, f.TotalPipeBackPresureTT.Value, 6)
                         Assert.Equal(0.55043498, f.SilencerBackpressTT.Value, 6)
                         ' The total is the pipe figure plus the silencer figure: 0.44321121 +
                         ' 0.55043498 = 0.99364619.
                         Assert.Equal(0.99364619, f.TotalExhuastBackpresTT.Value, 6)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An emptied pipe length makes Calculate refuse with the fly-text message
                         ' and keeps the Saved tab disabled.
                         f.PipeLengthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.PipeLengthT.Value = 10
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "bp1" : f.EquipmentIDT.Text = "DG-1"
                         f.SaveB.PerformClick()
                         ' The stored total must equal the shown total, so the save writes the
                         ' calculated result and not a stale one.
                         Assert.Equal(f.TotalExhuastBackpresTT.Value, CDbl(eDTable.Select("[Design ID]='BP1'")(0)("Total Exhuast System Back Pressure")), 6)
                         ' Inside this test, this local lambda hides the module's eDPick. It makes
                         ' BP1 the current row and throws from First if BP1 is not listed.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BP1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'BP1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDBackPressure" & Date.Now.Ticks & ".xls")
                         ' BP1 is picked again before the report and again before the delete, so
                         ' each action targets the original and not the copy.
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("DG back pressure")
                             Assert.Equal("Design ID : BP1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Row 18, column 1 of the report holds the total, parsed back from
                             ' its cell text.
                             Assert.Equal(f.TotalExhuastBackpresTT.Value, CDbl(eDSheet.GetRow(18).GetCell(1).ToString), 6)
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='BP1'").Length)
                         ' Saved to a scratch file and opened back over another pipe length; the file is let go once read, so another program can open it to write.
                         Dim eDScratch As String = Nothing
                         ' BP1 is already deleted, but the form still holds its inputs, so the
                         ' scratch file takes pipe length 10.
                         eDSaveScratchWork(f.eDSaveProject, "DG Set Exhaust Pipe Back Pressure", eDScratch)
                         ' The length is changed to 12 before the open, so reading 10 afterwards
                         ' shows the open restored it from the file.
                         f.PipeLengthT.Value = 12
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(10, f.PipeLengthT.Value)
                         ' Opening for ReadWrite with FileShare.None throws an IOException while
                         ' any other handle to the file is still open, so the test fails if the
                         ' open kept its hold on the file.
                         Using eDWriter As New FileStream(eDScratch, FileMode.Open, FileAccess.ReadWrite, FileShare.None) : End Using
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AStoredCalculationWithoutRemarksOpensAndClosesWithoutAskingToSave()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "bp2" : f.EquipmentIDT.Text = "DG-2"
                         f.SaveB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure")
                         ' Nulling Remarks in the table gives a stored row without them.
                         eDTable.Select("[Design ID]='BP2'")(0)("Remarks") = DBNull.Value
                         ' The form shows another design when the stored one is opened.
                         f.RemarksT.Text = "Other design" : f.PipeLengthT.Value = 12
                         ' Recalculating with length 12 and new remarks puts a different design on
                         ' screen, so the open must replace all of it.
                         f.ResultB.PerformClick()
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BP2").Cells(0)
                         f.OpenB.PerformClick()
                         ' DBNull Remarks open as empty text, and the stored length 10 and its
                         ' total of 0.99364619 come back.
                         Assert.Equal("", f.RemarksT.Text)
                         Assert.Equal(10, f.PipeLengthT.Value)
                         Assert.Equal(0.99364619, f.TotalExhuastBackpresTT.Value, 6)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' With Yes set as the dialog answer, closing must record no text about
                         ' closing without saving, so a design just opened from storage counts as
                         ' unchanged.
                         f.Close()
                         Assert.DoesNotContain(eDDialogTexts, Function(t) t.Contains("Without Saving"))
                     End Sub)
    End Sub
End Class
