Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDReactorSizingFTests
    ''' <summary>
    ''' Opens the Reactor Sizing tool and runs one calculation at 11 kV, 600 A and PF 0.8,
    ''' restricting a short-circuit level of 600 to 100. Every test here starts from this calculated
    ''' state, so saving, copying and reporting act on these results.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDReactorSizingF
        Dim f = CType(eDOpenTool("Reactor Sizing"), dradaRio.eDReactorSizingF)
        f.SystemVoltageT.Value = 11 : f.LoadCurrentT.Value = 600 : f.OperatingPFT.Value = 0.8
        f.ExistingShortCircuitLevelT.Value = 600 : f.RestrictedShortCircuitLevelT.Value = 100
        ' The inputs must be set before this click, because the calculation reads whatever the
        ' fields hold when the button is pressed.
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateRatesTheReactorToRestrictTheFaultLevel()
        ' WinForms controls must be touched on the thread that created them, so the form is built
        ' and driven inside eDOnUIThread.
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' X% = 1.1 × √3 × 11 kV × 0.6 kA × (600 − 100)/(600 × 100) × 100 = 10.479 %;
                         ' drop = 10.479 % × 11000/√3 V × sin φ (0.6) = 399.3 V.
                         Dim eDRating As Double = 1.1 * Math.Sqrt(3) * 11 * 0.6 * (500 / 60000) * 100
                         ' The 500 / 60000 in the line above is (600 − 100)/(600 × 100), so the
                         ' expected rating is about 10.479. The result must match to 6 decimal
                         ' places.
                         Assert.Equal(eDRating, f.ReactorRatingT.Value, 6)
                         ' The 0.6 is sin φ for a PF of 0.8, since √(1 − 0.8²) = 0.6. It is
                         ' multiplied by the rating as a fraction and by the phase voltage
                         ' 11000/√3.
                         Assert.Equal(eDRating / 100 * 11000 / Math.Sqrt(3) * 0.6, f.ReactorVoltageDropT.Value, 6)
                         ' A successful calculation enables the saved tab. The next test shows
                         ' that a refused calculation disables it again.
                         Assert.True(f.SavedTabT.Enabled)
                         ' Emptying TextExtra first lets Close finish without the unsaved-work
                         ' question that the copy test provokes. The same pair ends every test.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Emptying the text, rather than setting Value, leaves the field with no
                         ' number, and the calculation refuses that.
                         f.LoadCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         ' The refusal message is read from the main form's fly-text body, not
                         ' from the tool form.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.LoadCurrentT.Value = 600
                         ' Recalculating with the load restored re-enables saving, so the Save
                         ' below has fresh results to store.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Reactor Sizing")
                         ' Yes is given in advance to the task dialogs the following clicks raise,
                         ' so they complete without waiting for a user.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The lower-case "rx1" is looked up below as "RX1", because the saved
                         ' Design ID comes back upper-cased.
                         f.DesignIDT.Text = "rx1" : f.EquipmentIDT.Text = "Bus-A"
                         f.SaveB.PerformClick()
                         Assert.Equal(f.ReactorRatingT.Value, CDbl(eDTable.Select("[Design ID]='RX1'")(0)("Reactor Rating")), 6)
                         ' Making the RX1 row the grid's current cell is what chooses the design
                         ' that Copy acts on.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "RX1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy keeps a Design ID beginning with RX1, so LIKE 'RX1%' counts 2:
                         ' the original and the copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'RX1%'").Length)
                         ' The tick count in the name gives each run a new report file.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDReactor" & Date.Now.Ticks & ".xls")
                         ' RX1 is chosen again after the copy, so the report is built from the
                         ' original row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "RX1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' NPOI rows and cells are zero-based. Row 4, cell 0 holds the Design
                             ' ID line, and row 15, cell 1 holds the voltage drop as text.
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("ReactorSizing")
                             Assert.Equal("Design ID : RX1", eDSheet.GetRow(4).GetCell(0).ToString)
                             Assert.Equal(f.ReactorVoltageDropT.Value, CDbl(eDSheet.GetRow(15).GetCell(1).ToString), 6)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Delete acts on the RX1 row still current. Only the exact 'RX1' Design
                         ' ID is checked, so the copy's rows are left out of this count.
                         Assert.Equal(0, eDTable.Select("[Design ID]='RX1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CopyLeavesInputsEditedSinceTheSaveUnsaved()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Yes is given in advance to the dialogs raised by the save.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "rx4" : f.EquipmentIDT.Text = "Bus-C"
                         f.SaveB.PerformClick()
                         ' 450 A is typed after the save and stored nowhere: a copy of RX4 leaves it unsaved, so closing asks first.
                         f.LoadCurrentT.Value = 450
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "RX4").Cells(0)
                         ' The copy is made after 450 A was typed, so the copy must not count as
                         ' saving that input.
                         f.CreateCopyB.PerformClick()
                         ' Answering No to the close question below keeps the form open.
                         eDAnswerDialogs(eTaskDialogResult.No)
                         f.Close()
                         ' The recorded dialog texts prove that Close asked rather than closing
                         ' silently.
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Close Calculation Window Without Saving?"))
                         Assert.False(f.IsDisposed)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchFileHoldsThisCalculationAloneAndOpensBack()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "rx2" : f.EquipmentIDT.Text = "Bus-B"
                         f.SaveB.PerformClick()
                         ' RX3 at 400 A is recalculated but never saved to the project table.
                         f.DesignIDT.Text = "RX3" : f.LoadCurrentT.Value = 400
                         f.ResultB.PerformClick()
                         ' the project's table is left as it was; the file holds this calculation alone
                         Dim eDScratch As String = Nothing
                         ' eDScratch starts as Nothing. After this call it holds the path that the
                         ' reopen below reads.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Reactor Sizing", eDScratch)
                         ' Single() fails if RX2's saved row also reached the file, so one row
                         ' proves the file holds only the calculation on screen.
                         Assert.Equal("RX3", eDSaved.Tables(0).Rows.Cast(Of DataRow).Single()("Design ID"))
                         ' Typing 600 here means only a restore from the file can bring 400 back.
                         f.LoadCurrentT.Value = 600
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(400.0, f.LoadCurrentT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
