Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDShortCircuitCalculationFTests
    ''' <summary>Adds an element under the selected one as a user does: its menu item, the library row picked in the pop-up, Select, Add.</summary>
    Private Shared Sub eDAddElement(ByVal f As dradaRio.eDShortCircuitCalculationF, ByVal eDItem As ToolStripItem, ByVal eDRow As Func(Of DataGridViewRow, Boolean))
        ' The element pop-up is driven from a timer started before the menu click, so the row is
        ' picked and the buttons pressed while the click is still showing the pop-up.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     ' Ticks that fire before the pop-up is visible return at once
                                     ' and leave the timer running.
                                     If Not Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().Any(Function(p) p.Visible) Then Return
                                     ' Stopping the timer first keeps a later tick from driving
                                     ' the same pop-up twice.
                                     eDTimer.Stop()
                                     ' Clearing the selection first leaves only the matching
                                     ' library row selected. First throws if no row matches.
                                     f.eDDataGridT.ClearSelection()
                                     f.eDDataGridT.Rows.Cast(Of DataGridViewRow).First(eDRow).Selected = True
                                     ' The pop-up's strip: Select (library) is its third button, Add its fourth.
                                     Dim eDStrip = f.eDKPAddChange.Controls.OfType(Of FlowLayoutPanel)().First()
                                     ' The buttons are found by position in the strip, so
                                     ' reordering the strip's buttons breaks this helper.
                                     CType(eDStrip.Controls(2), Button).PerformClick()
                                     CType(eDStrip.Controls(3), Button).PerformClick()
                                 End Sub
        ' The timer must start before the click, because the pop-up is handled from inside it.
        eDTimer.Start()
        eDItem.PerformClick()
    End Sub

    ''' <summary>The network tree on the form.</summary>
    Private Shared Function eDTree(ByVal f As Form) As eDTreeColumnView.Controls.Tree.eDTreeColumnView
        ' Find with True searches nested containers as well. Index 0 throws if no control has that
        ' name.
        Return CType(f.Controls.Find("eDSLDTree", True)(0), eDTreeColumnView.Controls.Tree.eDTreeColumnView)
    End Function
    ''' <summary>11 kV source of 500 MVA on a 100 MVA base; a 1000 kVA 11/0.433 kV transformer (5 %) under it; 10 m of the first LV cable under that.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDShortCircuitCalculationF
        ' Builds source → 1000 kVA transformer → LV cable, then calculates. The other tests read
        ' the results through eDAdded.
        Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
        f.BaseMVAT.Value = 100 : f.SourceSCLevelT.Value = 500
        ' The selected node is the parent under which the next Add puts its element. AllNodes(0)
        ' is the source.
        eDTree(f).SelectedNode = eDTree(f).AllNodes(0)
        eDAddElement(f, f.eDKAddTR, Function(r) CDbl(r.Cells("Rated Output (kVA)").Value) = 1000)
        ' After the add, the transformer is the source's last child, so selecting it puts the
        ' cable under it.
        eDTree(f).SelectedNode = eDTree(f).AllNodes(0).Children.Last()
        ' Function(r) True takes the first row of the LV cable library.
        eDAddElement(f, f.eDKAddLVCable, Function(r) True)
        f.ResultB.PerformClick()
        Return f
    End Function

    ''' <summary>The source, the transformer just added under it and the cable under that.</summary>
    Private Shared Function eDAdded(ByVal f As Form) As dradaRio.eDElements()
        ' This relies on the new transformer being the source's last child and the cable being the
        ' transformer's last child.
        Dim eDSource = eDTree(f).AllNodes(0), eDTransformer = eDSource.Children.Last()
        Return {eDSource.Tag, eDTransformer.Tag, eDTransformer.Children.Last().Tag}
    End Function

    <Fact>
    Public Sub CalculateCarriesTheFaultLevelDownTheNetwork()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDNodes = eDAdded(f)
                         ' The source is checked by its element name, and the other two by element
                         ' type.
                         Assert.Equal({"Source", "Transformer", "LV Cable"}, {eDNodes(0).eDElementName, eDNodes(1).eDElementType, eDNodes(2).eDElementType})
                         ' Source 100/500 = 0.2 pu; transformer 100 MVA × 5 % × 1000 / (100 × 1000 kVA) = 5 pu: 100/5.2 MVA at 0.433 kV.
                         Assert.Equal(500.0, eDNodes(0).eDElementMVAsc, 6)
                         Assert.Equal(100 / 5.2, eDNodes(1).eDElementMVAsc, 6)
                         ' kA = MVA / (√3 × kV): 19.231 / 0.74998 ≈ 25.64 kA.
                         Assert.Equal(100 / 5.2 / (Math.Sqrt(3) * 0.433), eDNodes(1).eDElementkASC, 6)
                         ' Cable: Z Ω/km × 10 m / 1000 over the base impedance 0.433² / 100, in series with the transformer.
                         Dim eDCable = eDNodes(2)
                         ' No length was typed, so the 10 m here is what Add leaves on a new
                         ' cable.
                         Assert.Equal(10.0, eDCable.eDElementLength)
                         ' The base impedance at 0.433 kV and 100 MVA is 0.433² / 100 ≈ 0.001875
                         ' Ω, and the cable's ohms are divided by it.
                         Dim eDPU As Double = eDCable.eDElementImpedanceOhm * 10 / 1000 / (0.433 * 0.433 / 100)
                         ' Per-unit impedances add in series, so the cable's level is 100 over the
                         ' transformer's 5.2 pu plus the cable's pu.
                         Assert.Equal(100 / (5.2 + eDPU), eDCable.eDElementMVAsc, 6)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsOpensDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' With no base MVA the calculation is refused, and the saved tab is
                         ' disabled as in the other tools.
                         f.BaseMVAT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.BaseMVAT.Value = 100
                         f.ResultB.PerformClick()
                         Dim eDNodes = eDAdded(f)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' Remarks is saved with the design. It is checked again after the reopen
                         ' below.
                         f.DesignIDT.Text = "sc1" : f.NetworkIDT.Text = "NET-1" : f.RemarksT.Text = "Ring main"
                         f.SaveB.PerformClick()
                         ' One row per element of the network, each naming its parent.
                         Dim eDSaved = eDTable.Select("[Design ID]='SC1'")
                         ' Each tree node gives one row, so 3 rows share Design ID SC1.
                         Assert.Equal(eDTree(f).AllNodes.Count, eDSaved.Length)
                         Dim eDCableRow = eDSaved.First(Function(r) r("Element Name") = eDNodes(2).eDElementName)
                         ' Element Parent holds the parent's element name. Open uses these names
                         ' to hang each element back under its parent.
                         Assert.Equal(eDNodes(1).eDElementName, eDCableRow("Element Parent"))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "SC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy repeats every element row, so LIKE 'SC1%' finds twice the
                         ' original 3.
                         Assert.Equal(2 * eDSaved.Length, eDTable.Select("[Design ID] LIKE 'SC1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDSC" & Date.Now.Ticks & ".xls")
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "SC1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Distribution")
                             Assert.Equal("Design ID : SC1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Element rows start at sheet row 15 in the order of the saved rows,
                             ' so the cable's row is 15 plus its index in eDSaved.
                             Dim eDRow = 15 + Array.IndexOf(eDSaved, eDCableRow)
                             Assert.Equal(eDNodes(2).eDElementName, eDSheet.GetRow(eDRow).GetCell(1).ToString)
                             ' Cell 10 of the element's row holds its MVA, compared to 4 decimal
                             ' places.
                             Assert.Equal(eDNodes(2).eDElementMVAsc, CDbl(eDSheet.GetRow(eDRow).GetCell(10).ToString), 4)
                         End Using
                         ' Opened back, the network is rebuilt from the saved rows, each element under its parent.
                         f.RemarksT.Text = ""
                         ' Open loads the design in the grid's current row, still SC1, and
                         ' rebuilds the tree from its rows.
                         f.OpenB.PerformClick()
                         Assert.Equal(eDSaved.Length, eDTree(f).AllNodes.Count)
                         Assert.Equal("Ring main", f.RemarksT.Text)
                         ' The cable node is found by the element name in its Tag, because node
                         ' order after the rebuild is not relied on.
                         Dim eDCableNode = eDTree(f).AllNodes.First(Function(n) CType(n.Tag, dradaRio.eDElements).eDElementName = eDNodes(2).eDElementName)
                         Assert.Equal(eDNodes(1).eDElementName, CType(eDCableNode.Parent.Tag, dradaRio.eDElements).eDElementName)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "SC1").Cells(0)
                         ' SC1 is made current again just before Delete, which then removes all
                         ' its element rows.
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='SC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SourcesInParallelGiveTheSourceLevelAndTheirReport()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
                         ' Looks up a DoubleInput by control name, for inputs the test reaches by
                         ' name instead of through a form field.
                         Dim eDInput = Function(eDName As String) CType(f.Controls.Find(eDName, True)(0), DevComponents.Editors.DoubleInput)
                         ' With the unit set to MVA, the source levels typed below are in MVA.
                         f.BaseMVAT.Value = 100 : f.UnitT.Text = "MVA"
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' Deletes the first source row until the grid is empty, so only G1 and G2
                         ' take part. The Yes answers given above cover the delete confirmations.
                         Do While f.SourceDG.Rows.Count > 0
                             f.SourceDG.Rows(0).Selected = True
                             f.DeleteSourceB.PerformClick()
                         Loop
                         f.SourceTypeTT.SelectedIndex = 0
                         ' Each pair is a source name and its short-circuit level, added as one
                         ' row.
                         For Each eDSource In {("G1", 500.0), ("G2", 250.0)}
                             f.SourceNameTT.Text = eDSource.Item1 : eDInput("SCLevelTT").Value = eDSource.Item2
                             f.AddSourceB.PerformClick()
                         Next
                         f.CalculateSourceB.PerformClick()
                         ' 100/500 = 0.2 pu in parallel with 100/250 = 0.4 pu: 0.1333 pu, 750 MVA, 750 / (√3 × 11) kA.
                         Assert.Equal(750.0, eDInput("TotalSourceSCMVATT").Value, 6)
                         Assert.Equal(750 / (Math.Sqrt(3) * 11), eDInput("TotalSourceSCkATT").Value, 6)
                         ' SelectSourceB carries the combined level into the main source level
                         ' field used by the network calculation.
                         f.SelectSourceB.PerformClick()
                         Assert.Equal(750.0, f.SourceSCLevelT.Value, 6)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDSource" & Date.Now.Ticks & ".xls")
                         ' A source row is selected before the report is requested.
                         f.SourceDG.Rows(0).Selected = True
                         eDAnswerFileDialog(eDFile)
                         f.ReportSourceB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Source")
                             ' Row 8, cell 5 holds the combined 750 MVA. G2, the second source
                             ' added, appears in row 13, cell 1.
                             Assert.Equal(750.0, CDbl(eDSheet.GetRow(8).GetCell(5).ToString), 6)
                             Assert.Equal("G2", eDSheet.GetRow(13).GetCell(1).ToString)
                         End Using
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ATransformerTypedInIsCheckedAndCalculatedOnItsOwnFields()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
                         f.BaseMVAT.Value = 100 : f.SourceSCLevelT.Value = 500
                         eDTree(f).SelectedNode = eDTree(f).AllNodes(0)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' eDRefused is set inside the timer handler and read only after the menu
                         ' click returns.
                         Dim eDRefused As Boolean
                         Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
                         AddHandler eDTimer.Tick, Sub()
                                                      ' As in eDAddElement, ticks before the pop-up shows
                                                      ' return, and the first one that finds it stops the
                                                      ' timer.
                                                      If Not Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().Any(Function(p) p.Visible) Then Return
                                                      eDTimer.Stop()
                                                      ' The pop-up's strip: Calculate (custom) is its second button, Add its fourth.
                                                      Dim eDStrip = f.eDKPAddChange.Controls.OfType(Of FlowLayoutPanel)().First()
                                                      ' With the transformer's rating left empty, Calculate refuses.
                                                      f.PTRRatingT.Text = ""
                                                      ' The second button is Calculate, which here uses
                                                      ' the typed-in transformer fields instead of a
                                                      ' library row.
                                                      CType(eDStrip.Controls(1), Button).PerformClick()
                                                      ' Records whether the refusal showed "Incomplete
                                                      ' Data", then clears the list so the assertion after
                                                      ' the click sees only the later Calculate and Add.
                                                      eDRefused = eDDialogTexts.Any(Function(t) t.Contains("Incomplete Data"))
                                                      eDDialogTexts.Clear()
                                                      ' Only the transformer's fields filled (1000 kVA, 5 %, 0.433 kV); the cable's, hidden here, empty.
                                                      f.PCRatingT.Text = ""
                                                      f.PTRRatingT.Value = 1000 : f.PTRImpedanceOhmT.Value = 5 : f.PTRSecondaryVoltageT.Value = 0.433
                                                      CType(eDStrip.Controls(1), Button).PerformClick()
                                                      ' The fourth button is Add, which puts the typed-in
                                                      ' transformer under the selected source.
                                                      CType(eDStrip.Controls(3), Button).PerformClick()
                                                      ' A refused Add leaves the pop-up open: the user closes it.
                                                      Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)?.Close()
                                                  End Sub
                         eDTimer.Start()
                         ' Clicking the add-transformer item opens the pop-up that the timer then
                         ' drives.
                         f.eDKAddTR.PerformClick()
                         Assert.True(eDRefused)
                         ' No "Incomplete Data" after the clear shows the second Calculate and the
                         ' Add passed their checks.
                         Assert.DoesNotContain(eDDialogTexts, Function(t) t.Contains("Incomplete Data"))
                         Dim eDTransformer = CType(eDTree(f).AllNodes(0).Children.Last().Tag, dradaRio.eDElements)
                         Assert.Equal(-99.0, eDTransformer.eDElementPID)
                         ' The expected 100 / 5.2 is rounded to 2 places, 19.23, and compared
                         ' exactly.
                         Assert.Equal(Math.Round(100 / 5.2, 2), eDTransformer.eDElementMVAsc)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub EachBranchElementAddsItsLibraryImpedanceInSeries()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
                         f.BaseMVAT.Value = 100 : f.SourceSCLevelT.Value = 500
                         ' The bare source is calculated once before any branch element is added.
                         f.ResultB.PerformClick()
                         ' 10 m of the first library entry: Z × 10 / 1000 over kV² / 100, in series with the 0.2 pu source
                         ' (at 11 kV), or with the source and the 5 pu transformer (the LV busbar, at 0.433 kV).
                         For Each eDItem In {(f.eDKAddMVCable, "MV Cable", 11.0, 0.2), (f.eDKAddOHC, "Overhead Conductor", 11.0, 0.2), (f.EHVCableToolStripMenuItem, "EHV Cable", 11.0, 0.2), (f.eDKAddBusbar, "Busbar", 0.433, 5.2)}
                             ' Each element goes under the source, except the busbar, which goes
                             ' under a transformer added first.
                             eDTree(f).SelectedNode = eDTree(f).AllNodes(0)
                             If eDItem.Item2 = "Busbar" Then
                                 eDAddElement(f, f.eDKAddTR, Function(r) CDbl(r.Cells("Rated Output (kVA)").Value) = 1000)
                                 eDTree(f).SelectedNode = eDTree(f).AllNodes(0).Children.Last()
                             End If
                             eDAddElement(f, eDItem.Item1, Function(r) True)
                             ' SelectedNode is still the parent, so its last child is the element
                             ' just added. No result click follows, so the level checked is the
                             ' one Add computed.
                             Dim eDAdded = CType(eDTree(f).SelectedNode.Children.Last().Tag, dradaRio.eDElements)
                             Assert.Equal(eDItem.Item2, eDAdded.eDElementType)
                             Assert.True(eDAdded.eDElementImpedanceOhm > 0)
                             ' The base impedance is kV² / 100: 1.21 Ω at 11 kV and about 0.001875
                             ' Ω at 0.433 kV.
                             Dim eDPU As Double = eDAdded.eDElementImpedanceOhm * 10 / 1000 / (eDItem.Item3 ^ 2 / 100)
                             Assert.Equal(100 / (eDItem.Item4 + eDPU), eDAdded.eDElementMVAsc, 2)
                         Next
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub BusbarImpedanceIsMicroOhmPerMetre()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
                         f.BaseMVAT.Value = 100 : f.SourceSCLevelT.Value = 500
                         eDTree(f).SelectedNode = eDTree(f).AllNodes(0)
                         eDAddElement(f, f.eDKAddTR, Function(r) CDbl(r.Cells("Rated Output (kVA)").Value) = 1000)
                         eDTree(f).SelectedNode = eDTree(f).AllNodes(0).Children.Last()
                         ' Picks the library busbar rated 28.4 µΩ per metre.
                         eDAddElement(f, f.eDKAddBusbar, Function(r) CDbl(r.Cells("Impedance (microOhm/Mtr)").Value) = 28.4)
                         f.ResultB.PerformClick()
                         ' 28.4 µΩ/m × 10 m = 284 µΩ over 0.433² / 100 = 1874.89 µΩ: 0.1515 pu; 100 / (0.2 + 5 + 0.1515) = 18.686 MVA; / (√3 × 0.433) = 24.916 kA.
                         Dim eDBusbar = CType(eDTree(f).AllNodes(0).Children.Last().Children.Last().Tag, dradaRio.eDElements)
                         Assert.Equal(0.1515, eDBusbar.eDElementImpedancePU, 4)
                         Assert.Equal(18.686, eDBusbar.eDElementMVAsc, 3)
                         Assert.Equal(24.916, eDBusbar.eDElementkASC, 3)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AddsAndChangesABusbarOnTheLowVoltageBusInACommaDecimalCulture()
        ' The body runs inside eDUnderCommaDecimalCulture, so numbers format with a comma decimal
        ' separator throughout.
        eDOnUIThread(Sub() eDUnderCommaDecimalCulture(Sub()
                         Dim f = CType(eDOpenTool("Distribution Network Short Circuit Calculations"), dradaRio.eDShortCircuitCalculationF)
                         f.BaseMVAT.Value = 100 : f.SourceSCLevelT.Value = 500
                         eDTree(f).SelectedNode = eDTree(f).AllNodes(0)
                         eDAddElement(f, f.eDKAddTR, Function(r) CDbl(r.Cells("Rated Output (kVA)").Value) = 1000)
                         ' The 0.433 kV bus reads "0,433" in this culture: the library is filtered by it on Add and on Change.
                         eDTree(f).SelectedNode = eDTree(f).AllNodes(0).Children.Last()
                         eDAddElement(f, f.eDKAddBusbar, Function(r) CDbl(r.Cells("Impedance (microOhm/Mtr)").Value) = 28.4)
                         Dim eDBusbarNode = eDTree(f).AllNodes(0).Children.Last().Children.Last()
                         ' The 28.4 µΩ/m library row is the one rated 1600 A.
                         Assert.Equal("1600 A", CType(eDBusbarNode.Tag, dradaRio.eDElements).eDElementRating)
                         ' The 18.686 MVA of the previous test, taken to 2 places.
                         Assert.Equal(18.69, CType(eDBusbarNode.Tag, dradaRio.eDElements).eDElementMVAsc, 2)
                         ' 22.1 µΩ/m × 10 m = 221 µΩ over 1874.89 µΩ: 0.1179 pu; 100 / (0.2 + 5 + 0.1179) = 18.80 MVA.
                         eDTree(f).SelectedNode = eDBusbarNode
                         ' Change applied to the selected busbar picks the 22.1 µΩ/m row and
                         ' updates the element that the same node still carries.
                         eDAddElement(f, f.eDKChangeElement, Function(r) CDbl(r.Cells("Impedance (microOhm/Mtr)").Value) = 22.1)
                         ' The 22.1 µΩ/m row is rated 2000 A, and the node's Tag now shows that
                         ' rating.
                         Assert.Equal("2000 A", CType(eDBusbarNode.Tag, dradaRio.eDElements).eDElementRating)
                         Assert.Equal(18.8, CType(eDBusbarNode.Tag, dradaRio.eDElements).eDElementMVAsc, 2)
                         f.TextExtra = "" : f.Close()
                                                      End Sub))
    End Sub
End Class
