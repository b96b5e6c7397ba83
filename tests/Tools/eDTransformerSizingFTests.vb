Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' xUnit facts for the Transformer Sizing form: they build a one-transformer panel diagram in its
''' tree, add feeders, calculate, and check the stored, copied, reported and deleted rows in two
''' project tables.
''' </summary>
Public Class eDTransformerSizingFTests
    ''' <summary>
    ''' A new diagram (New), a panel added under the transformer (its menu's Add Panel), with one 100 kW feeder at PF 0.8,
    ''' load factor 0.9 (the feeder fly-out's Add), then Calculate; 415 V, transformer DF 0.8.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDTransformerSizingF
        Dim f = CType(eDOpenTool("Transformer Sizing"), dradaRio.eDTransformerSizingF)
        ' Yes is queued before New, so any confirmation that New raises is accepted.
        eDAnswerDialogs(eTaskDialogResult.Yes)
        f.eDNew.PerformClick()
        ' Node 0 is the transformer root, and a panel can be added only under a selected node.
        f.eDCTV.Nodes(0).IsSelected = True
        f.eDKCMAddPanel.PerformClick()
        f.eDPanelName.Text = "MCC-1"
        ' eDAddPanel confirms the name that was typed in the panel fly-out.
        f.eDAddPanel.PerformClick()
        ' The new panel is the root's first child; it must be selected for Add Feeder to take it.
        f.eDCTV.Nodes(0).Nodes(0).IsSelected = True
        f.AddFeeder.PerformClick()
        f.LoadNameT.Text = "Pump" : f.LoadT.Value = 100 : f.UnitT.Text = "KW" : f.PFT.Value = 0.8
        f.LoadFactorT.Value = 0.9 : f.QuantityT.Value = 1
        ' eDAddFeeder stores the feeder under the selected panel.
        f.eDAddFeeder.PerformClick()
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSumsThePanelDemandUpToTheTransformer()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Panel (DF 1): 100 kW × 0.9 = 90 kW, 100/0.8 × 0.9 = 112.5 kVA, 112.5 kVA / (√3 × 415 V).
                         Assert.Equal(100.0, f.TRConnectedLoadkW.Value, 9)
                         Assert.Equal(90.0, f.TRDemandLoadkW.Value, 9)
                         Assert.Equal(112.5, f.TRDemandLoadkVA.Value, 9)
                         ' 112,500 / (1.732 × 415) ≈ 156.5 A.
                         Assert.Equal(112500 / (Math.Sqrt(3) * 415), f.TRDemandLoadAmp.Value, 6)
                         ' The PF is derived back from the demand: 90 / 112.5 = 0.8.
                         Assert.Equal(0.8, f.TRDemandLoadPF.Value, 9)
                         ' The transformer row takes the demand times its DF 0.8.
                         Dim eDRows = CType(f.eDPanelDGV.DataSource, DataTable).Select("[Panel Name]='Transformer'")
                         ' 90 kW × 0.8 = 72 kW.
                         Assert.Equal(72.0, CDbl(eDRows(0)("Demand Load (kW)")), 9)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesAFeederWithoutNameAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.eDCTV.Nodes(0).Nodes(0).IsSelected = True
                         f.AddFeeder.PerformClick()
                         f.LoadNameT.Text = ""
                         f.eDAddFeeder.PerformClick()
                         ' A feeder with an empty name is refused through the main form's fly-out
                         ' text.
                         Assert.Equal("Enter Valid Input", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Sizing")
                         ' Feeders are stored in a separate table that is keyed by the same Design
                         ' ID.
                         Dim eDFeeders As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "trs1" : f.TransformerIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         ' The design is stored as two rows for a diagram that holds the
                         ' transformer and one panel, and its one feeder is stored in the feeder
                         ' table.
                         Assert.Equal(2, eDTable.Select("[Design ID]='TRS1'").Length)
                         Assert.Equal(100.0, CDbl(eDFeeders.Select("[Design ID]='TRS1'")(0)("Load")))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TRS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy duplicates both tables: 4 design rows and 2 feeder rows now
                         ' match TRS1%.
                         Assert.Equal(4, eDTable.Select("[Design ID] LIKE 'TRS1%'").Length)
                         Assert.Equal(2, eDFeeders.Select("[Design ID] LIKE 'TRS1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDTRSizing" & Date.Now.Ticks & ".xls")
                         ' The current row is set to TRS1 again so the report is made for the
                         ' original design.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TRS1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("TRSizing")
                             Assert.Equal("Design ID : TRS1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Report layout: the panel name is in row 10, column 1, and the
                             ' feeder name is in row 9, column 11.
                             Assert.Equal("MCC-1", eDSheet.GetRow(10).GetCell(1).ToString)
                             Assert.Equal("Pump", eDSheet.GetRow(9).GetCell(11).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='TRS1'").Length)
                         ' Delete also clears the design's feeders.
                         Assert.Equal(0, eDFeeders.Select("[Design ID]='TRS1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub PanelDiversityAppliesOnceToAllItsFeeders()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.eDCTV.Nodes(0).Nodes(0).IsSelected = True
                         f.AddFeeder.PerformClick()
                         f.LoadNameT.Text = "Lights" : f.LoadT.Value = 50 : f.UnitT.Text = "KW" : f.PFT.Value = 0.8
                         ' A load factor of 1 makes the lighting demand equal to its 50 kW, and at
                         ' PF 0.8 that gives 62.5 kVA.
                         f.LoadFactorT.Value = 1 : f.QuantityT.Value = 1
                         f.eDAddFeeder.PerformClick()
                         ' PDF is the panel's diversity, set after both feeders exist and applied
                         ' to their sum.
                         f.PDF.Value = 0.5
                         f.ResultB.PerformClick()
                         ' Panel DF 0.5 on (100 × 0.9 + 50 × 1) kW = 70 kW; (112.5 + 62.5) kVA × 0.5 = 87.5 kVA.
                         Assert.Equal(150.0, f.TRConnectedLoadkW.Value, 9)
                         Assert.Equal(70.0, f.TRDemandLoadkW.Value, 9)
                         Assert.Equal(87.5, f.TRDemandLoadkVA.Value, 9)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADesignIDWithAnApostropheSavesOpensReportsAndDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The apostrophe tests quoting; in the Select filters it is written
                         ' doubled, 'O''NEIL-1'.
                         f.DesignIDT.Text = "o'neil-1" : f.TransformerIDT.Text = "TR-1" : f.RemarksT.Text = "Main"
                         f.SaveB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID]='O''NEIL-1'").Length)
                         ' Saved again under the same ID, the design overwrites its rows.
                         f.SaveB.PerformClick()
                         ' The count stays at 2, so a second save under the same ID replaces the
                         ' rows instead of adding more.
                         Assert.Equal(2, eDTable.Select("[Design ID]='O''NEIL-1'").Length)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "O'NEIL-1").Cells(0)
                         ' These fields are blanked so the test can show that Open restores them.
                         f.TransformerIDT.Text = "" : f.RemarksT.Text = ""
                         f.OpenB.PerformClick()
                         ' Open rebuilds the tree, with the panel node named MCC-1.
                         Assert.Equal("MCC-1", f.eDCTV.Nodes(0).Nodes(0).Name)
                         Assert.Equal("TR-1", f.TransformerIDT.Text)
                         Assert.Equal("Main", f.RemarksT.Text)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDTRSizing" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' The report heading shows the single apostrophe.
                             Assert.Equal("Design ID : O'NEIL-1", New HSSFWorkbook(eDStream).GetSheet("TRSizing").GetRow(4).GetCell(0).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='O''NEIL-1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADesignWithoutFeedersAsksForAPanelAfterADeleteAndReopensAndCopies()
        eDOnUIThread(Sub()
                         ' The form is opened directly here, because this design gets panels but
                         ' no feeders.
                         Dim f = CType(eDOpenTool("Transformer Sizing"), dradaRio.eDTransformerSizingF)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.eDNew.PerformClick()
                         For Each eDName In {"MCC-1", "MCC-2"}
                             f.eDCTV.Nodes(0).IsSelected = True
                             f.eDKCMAddPanel.PerformClick()
                             f.eDPanelName.Text = eDName
                             f.eDAddPanel.PerformClick()
                         Next
                         ' Deleting the selected panel leaves no node selected: Add Feeder asks for one.
                         f.eDCTV.Nodes(0).Nodes(1).IsSelected = True
                         f.eDKCMDeletePanel.PerformClick()
                         ' The list is cleared so that only dialogs raised by Add Feeder are
                         ' checked.
                         eDDialogTexts.Clear()
                         f.AddFeeder.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Select Panel To Add Feeder Details"))
                         ' Saved as scratch work before Result, the diagram opens again and calculates.
                         Dim eDScratch As String = Nothing
                         ' The scratch work is saved before Result, with no feeders yet.
                         eDSaveScratchWork(f.eDSaveProject, "Transformer Sizing", eDScratch)
                         ' New empties the diagram, so the open must rebuild it from the file.
                         f.eDNew.PerformClick()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' Result runs on a diagram that has panels but no feeders.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Sizing")
                         f.DesignIDT.Text = "trs2" : f.TransformerIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         ' Two rows: the transformer and MCC-1, since MCC-2 was deleted.
                         Assert.Equal(2, eDTable.Select("[Design ID]='TRS2'").Length)
                         ' Saved as scratch work without feeders (the file's feeder table holds no rows), it opens again.
                         eDSaveScratchWork(f.eDSaveProject, "Transformer Sizing", eDScratch)
                         f.eDNew.PerformClick()
                         eDDialogTexts.Clear()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         ' Single also shows that exactly one panel came back.
                         Assert.Equal("MCC-1", f.eDCTV.Nodes(0).Nodes.Single().Name)
                         ' Another tool's scratch file is refused and leaves the diagram as it was.
                         Dim eDOther As New DataSet : eDOther.Tables.Add("Cable Sizing").Columns.Add("Design ID")
                         ' A DataSet whose only table is named Cable Sizing is written as XML
                         ' under its own file name.
                         eDOther.Tables(0).Rows.Add("CS1") : eDScratch = Path.ChangeExtension(eDScratch, ".other.eDx") : eDOther.WriteXml(eDScratch)
                         eDDialogTexts.Clear()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Selected File Is Not dradaRio Calculation File"))
                         ' The refused file leaves the tree unchanged, still holding only MCC-1.
                         Assert.Equal("MCC-1", f.eDCTV.Nodes(0).Nodes.Single().Name)
                         ' Opened from the saved list, the design without feeders copies.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TRS2").Cells(0)
                         f.OpenB.PerformClick()
                         f.CreateCopyB.PerformClick()
                         ' The copy of a design without feeders doubles its 2 rows to 4.
                         Assert.Equal(4, eDTable.Select("[Design ID] LIKE 'TRS2%'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
