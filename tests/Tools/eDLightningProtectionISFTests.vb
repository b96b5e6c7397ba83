Imports System.IO
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' UI tests for the IS:2309 lightning risk tool. Each test starts from the state built by
''' eDOpenCalculated and drives the form's controls by code inside eDOnUIThread. It then checks the
''' figures, messages, stored rows and report cells that result.
''' </summary>
Public Class eDLightningProtectionISFTests
    ''' <summary>
    ''' Sets the text, then calls the protected OnSelectionChangeCommitted through reflection. In
    ''' Windows Forms, setting Text from code does not raise SelectionChangeCommitted, so the form's
    ''' reaction to a pick would not run without this call. The MethodInfo is taken from ComboBox
    ''' but invoked on the actual instance, so an override in a derived combo is the one that runs.
    ''' </summary>
    Friend Shared Sub eDCommit(ByVal eDCombo As ComboBox, ByVal eDText As String)
        eDCombo.Text = eDText
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(eDCombo, {EventArgs.Empty})
    End Sub

    ''' <summary>Delhi (30 storm days), 1.9 flashes/km²/year, a 40 × 20 × 20 m building, vertical air terminals 5 m high, 45° cone.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDLightningProtectionISF
        ' A Yes answer is arranged before the form opens, ahead of every click in this setup.
        eDAnswerDialogs(eTaskDialogResult.Yes)
        Dim f = CType(eDOpenTool("Lightning Protection Risk Assessment IS:2309"), dradaRio.eDLightningProtectionISF)
        ' Delhi is committed through eDCommit so that the place's storm-day figure is filled in;
        ' the first test reads 30 back from it.
        eDCommit(f.PlaceCloseToT, "Delhi")
        f.LightningFlashesT.Value = 1.9
        ' Length 20 and width 40 are entered in this order on purpose: the first test checks that
        ' the tool makes the larger side, 40, the length.
        f.BuildingLengthT.Value = 20 : f.BuildingWidthT.Value = 40 : f.BuildingHeightT.Value = 20
        ' The first network option is committed by its own item text, so the choice does not
        ' depend on how the option is worded.
        eDCommit(f.AirTerminationNetworkT, f.AirTerminationNetworkT.Items(0).ToString)
        f.MountingHeightT.Value = 5 : f.ConeofProtectionT.Text = "45"
        ' Every test starts from this calculated state.
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesRiskConductorsAndDownConductors()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Assert.Equal(30.0, f.ThunderStormDaysperAnnumTT.Value)
                         ' Width above length is swapped: L 40, W 20. Ac = WL + 2HL + 2HW + πH².
                         Assert.Equal(40.0, f.BuildingLengthT.Value)
                         ' Worked: WL = 40 × 20 = 800, 2HL = 2 × 20 × 40 = 1600, 2HW = 2 × 20 × 20
                         ' = 800 and πH² = π × 400 ≈ 1256.64, so Ac ≈ 4456.64 m².
                         Dim eDAc As Double = 800 + 1600 + 800 + Math.PI * 400
                         Assert.Equal(eDAc, f.CollectionAreaTT.Value, 6)
                         ' Strike probability is Ac × flashes × 10⁻⁶: 4456.64 × 1.9 × 10⁻⁶ ≈
                         ' 0.0084676 per year.
                         Assert.Equal(eDAc * 1.9 * 0.000001, f.ProbabilityofLightningStruckTT.Value, 12)
                         ' Default factors: 0.3 (use) × 0.2 (construction) × 0.3 (contents) × 0.4 (isolation) × 0.3 (topography).
                         Assert.Equal(0.00216, f.WeightingFactorTT.Value, 12)
                         ' Overall risk ≈ 0.00216 × 0.0084676 ≈ 1.83 × 10⁻⁵, a value the tool
                         ' reports as needing protection.
                         Assert.Equal(0.00216 * eDAc * 1.9 * 0.000001, f.OverallRiskFactorTT.Value, 15)
                         Assert.Equal("Protection Is Required", f.SuggestionTT.WatermarkText)
                         ' 25 m is the 20 m building height plus the 5 m terminal; tan 45° = 1, so
                         ' the protected radius is 25 m.
                         Assert.Equal(25 * Math.Tan(Math.PI / 4), f.ProtectedZoneTT.Value, 9)
                         ' Perimeter 120 m; down conductors ⌈min((800 + 100) / 300 + 1, 120 / 30)⌉ = 4, each 20 m.
                         Assert.Equal(120.0, f.LengthofPerimeterconductorTT.Value)
                         ' Worked: 900 / 300 + 1 = 4 and 120 / 30 = 4, so both limits give 4.
                         Assert.Equal(4.0, f.NoofDownConductorsTT.Value)
                         ' 4 down conductors × 20 m height = 80 m.
                         Assert.Equal(80.0, f.LengthofDownConductorTT.Value)
                         ' With vertical terminals the roof conductor is the 120 m perimeter
                         ' alone; the mesh case in the next test adds to it.
                         Assert.Equal(120.0, f.TotalConductorOnRoofTT.Value)
                         ' A successful calculation moves the tab control to its second page,
                         ' index 1.
                         Assert.Equal(1, f.eDTabControl.SelectedIndex)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesUnsetFlashesMeshRoofAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Picking a place shows the flash range and puts the band's mean in the field.
                         eDCommit(f.PlaceCloseToT, "Chennai")
                         ' The range text is shown in the main form's fly-out, with its lines
                         ' joined by vbLf.
                         Assert.Equal("Min Value: 1.2" & vbLf & "Max Value: 10" & vbLf & "Mean Value: 3.7", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.Equal(3.7, f.LightningFlashesT.Value)
                         ' The user empties the field.
                         f.LightningFlashesT.ValueObject = Nothing
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' A refused calculation leaves the saved-designs tab disabled.
                         Assert.False(f.SavedTabT.Enabled)
                         ' A 10 m mesh on the 40 × 20 m roof: 4 conductors across the length, 2 across the width.
                         f.LightningFlashesT.Value = 3.7
                         eDCommit(f.AirTerminationNetworkT, f.AirTerminationNetworkT.Items(1).ToString)
                         f.HorizontalMeshDiamentionT.SelectedIndex = 0
                         ' STRIP is committed so that the size list follows the shape; 20x3MM is
                         ' the size it then shows.
                         eDCommit(f.LPSShapeT, "STRIP")
                         Assert.Equal("20x3MM", f.LPSSizeT.Text)
                         f.ResultB.PerformClick()
                         ' A mesh roof has no cone, so the protected zone reads 0.
                         Assert.Equal(0.0, f.ProtectedZoneTT.Value)
                         ' Worked: 40 m / 10 m = 4 conductors along the length, and 20 m / 10 m =
                         ' 2 across the width.
                         Assert.Equal(4.0, f.LengthWiseConductorTT.Value)
                         Assert.Equal(2.0, f.WidthWiseConductorTT.Value)
                         ' 280 m is the 120 m perimeter plus 160 m of mesh conductors.
                         Assert.Equal(280.0, f.TotalConductorOnRoofTT.Value)
                         Assert.Equal(8.0, f.SpacingBtwConductorLengthTT.Value)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The ID is typed in lower case but found as 'LP1' below, so the save
                         ' stores it in upper case.
                         f.DesignIDT.Text = "lp1" : f.EquipmentIDT.Text = "Admin Block"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='LP1'")(0)
                         Assert.Equal(280.0, CDbl(eDRow("Total Conductor On Roof")))
                         Assert.Equal("20x3MM", eDRow("LPS Conductor Size"))
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         ' Create Copy acts on the grid's current row, so the LP1 row is made
                         ' current first.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LP1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' LIKE 'LP1%' matches both the original and its copy, whose ID starts
                         ' with LP1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'LP1%'").Length)
                         ' The LP1 row is made current again so that the report and the delete act
                         ' on the original.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LP1").Cells(0)
                         ' The ticks in the name give each run its own temp file.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDLPIS" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("LPIS2309")
                             ' Row 5, column 0 holds the building line; row 50, column 1 holds the
                             ' roof conductor total.
                             Assert.Equal("Building ID: Admin Block", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             Assert.Equal(280.0, CDbl(eDSheet.GetRow(50).GetCell(1).ToString))
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='LP1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AStoredCalculationWithoutRemarksOpensAndScratchWorkHoldsThisCalculationAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "lp2" : f.EquipmentIDT.Text = "Admin Block"
                         f.SaveB.PerformClick()
                         ' A stored row with no remarks (a database null) opens, and the remarks typed before are not kept.
                         eDTable.Select("[Design ID]='LP2'")(0)("Remarks") = DBNull.Value
                         f.RemarksT.Text = "typed before"
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "LP2").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work: this calculation saved to a file of its own, with the stored one still in the project.
                         f.BuildingHeightT.Value = 25 : f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' The scratch file's path comes back through eDScratch and is used for
                         ' the reopen below.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Lightning Protection Risk Assessment IS:2309", eDScratch)
                         ' One row: the file holds only this calculation, not the stored LP2 row.
                         Assert.Single(eDSaved.Tables(0).Rows)
                         ' Height is reset to 20 so that reading 25 after the reopen can only come
                         ' from the file.
                         f.BuildingHeightT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(25.0, f.BuildingHeightT.Value)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         ' The stored LP2 row is removed so the shared project table ends as it
                         ' began.
                         eDTable.Select("[Design ID]='LP2'")(0).Delete()
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
