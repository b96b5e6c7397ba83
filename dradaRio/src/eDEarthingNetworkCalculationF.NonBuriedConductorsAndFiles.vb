' Handles the non-buried conductor grid of the earthing form, the plate, pipe and rod electrode
' flyouts, the mesh check, and saving and opening a calculation as an XML file. Insert and Change
' validate the input controls, recompute the row resistance into PECNBResistanceT through
' PECNBAddInsertChangeCalculations, and only then copy the controls into the grid; clicking a row
' copies it back into the controls. Calculate folds the grid rows, in order, into one overall
' resistance. Each electrode Calculate button fills the pit counts that its select button needs
' before that button will close the flyout. Save writes one record per index through
' eDSaveProjectParameters, and Open clears both grids and then replays each record through
' eDOpenProjectParameters.
Imports System.Xml

Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub InsertPECNB_Click(sender As Object, e As EventArgs) Handles InsertPECNB.Click
        If PECNBDataGrid.SelectedRows.Count <= 0 Then Exit Sub
        Dim eDControlArr() As Control = {PECNBSizeT, PECNBShapeT, PECNBResiAt20T, PECNBNoOfConductorT, PECNBMaterialT, PECNBInstallationT, PECNBConductorLengthT}
        ' Each listed control must pass dradaRioInputValidityCheck before anything is computed or
        ' written. PECNBResistanceT is not in the list because it is the computed result.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", eDControlArr) = False Then Exit Sub
        ' This must run before the grid writes. It sets PECNBResistanceT, which the resistance
        ' cell below copies, so moving it after them would store the previous resistance.
        PECNBAddInsertChangeCalculations()
        ' Inserting at the selected index pushes the selected row down one place, so after this
        ' call "SelectedRows(0).Index - 1" is the new blank row. Every write below depends on that
        ' shift. The guard at the top exits when no row is selected.
        PECNBDataGrid.Rows.Insert(PECNBDataGrid.SelectedRows(0).Index, 1)
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBMaterialShapeGT").Value = PECNBShapeT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBMaterialGT").Value = PECNBMaterialT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBConductorLengthGT").Value = PECNBConductorLengthT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBSizeGT").Value = PECNBSizeT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBNoofPECGT").Value = PECNBNoOfConductorT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBResistivityAt20GT").Value = PECNBResiAt20T.Value
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBResistanceGT").Value = PECNBResistanceT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.SelectedRows(0).Index - 1).Cells("PECNBConnectionMethodGT").Value = PECNBInstallationT.Text
    End Sub
    Private Sub ChangePECNB_Click(sender As Object, e As EventArgs) Handles ChangePECNB.Click
        If PECNBDataGrid.SelectedRows.Count <= 0 Then Exit Sub
        Dim eDControlArr() As Control = {PECNBSizeT, PECNBShapeT, PECNBResiAt20T, PECNBNoOfConductorT, PECNBMaterialT, PECNBInstallationT, PECNBConductorLengthT}
        ' Same validation as Insert. The selected row is then overwritten in place; the guard at
        ' the top exits when no row is selected.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", eDControlArr) = False Then Exit Sub
        ' As in Insert, this refreshes PECNBResistanceT before the selected row's resistance cell
        ' is overwritten from it.
        PECNBAddInsertChangeCalculations()
        PECNBDataGrid.SelectedRows(0).Cells("PECNBMaterialShapeGT").Value = PECNBShapeT.Text
        PECNBDataGrid.SelectedRows(0).Cells("PECNBMaterialGT").Value = PECNBMaterialT.Text
        PECNBDataGrid.SelectedRows(0).Cells("PECNBConductorLengthGT").Value = PECNBConductorLengthT.Value
        PECNBDataGrid.SelectedRows(0).Cells("PECNBSizeGT").Value = PECNBSizeT.Text
        PECNBDataGrid.SelectedRows(0).Cells("PECNBNoofPECGT").Value = PECNBNoOfConductorT.Value
        PECNBDataGrid.SelectedRows(0).Cells("PECNBResistivityAt20GT").Value = PECNBResiAt20T.Value
        PECNBDataGrid.SelectedRows(0).Cells("PECNBResistanceGT").Value = PECNBResistanceT.Value
        PECNBDataGrid.SelectedRows(0).Cells("PECNBConnectionMethodGT").Value = PECNBInstallationT.Text
    End Sub
    Private Sub PECNBAddInsertChangeCalculations()
        ' Scales the resistivity input by 100 / 1,000,000 before use; for example, 1.72 becomes
        ' 0.000172.
        RawOHMMeter = PECNBResiAt20T.Value * 100 / 1000000
        ' The branch is chosen by the material text, but the library rows are then matched on
        ' their Conductor Shape and Conductor Size columns, and the first match is taken. If no
        ' row matches, the area fields keep whatever values an earlier call left.
        If PECNBMaterialT.Text = "STRIP" Then
            For i As Integer = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
                If dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Shape") = "STRIP" And PECNBSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size") Then
                    STRIPWT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Width Of Conductor (mm)")
                    STRIPTT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Thickness Of Conductor (mm)")
                    STRIPAreaT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Cross Section Area (sq mm)")
                    Exit For
                End If
            Next
            ' Resistance is the scaled resistivity times the length over the area, divided by the
            ' number of conductors. For example, 0.000172 x 10 / 25 / 2 = 0.0000344. Width and
            ' thickness are read, but only the area enters here.
            PECNBResistanceT.Value = RawOHMMeter * PECNBConductorLengthT.Value / STRIPAreaT / PECNBNoOfConductorT.Value
        Else
            For i As Integer = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
                ' Any shape matches in this branch; the first library row with the selected size
                ' supplies the area.
                If PECNBSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size") Then
                    OCONDAreaT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Cross Section Area (sq mm)")
                    Exit For
                End If
            Next
            ' This is the diameter of a circle with the looked-up area, d = sqrt(4A / pi); an area
            ' of 50 gives about 7.98.
            OCONDDiaT = Math.Sqrt(OCONDAreaT * 4 / Math.PI)
            PECNBResistanceT.Value = RawOHMMeter * PECNBConductorLengthT.Value / OCONDAreaT / PECNBNoOfConductorT.Value
        End If
    End Sub
    Private Sub DeletePECNB_Click(sender As Object, e As EventArgs) Handles DeletePECNB.Click
        If PECNBDataGrid.SelectedRows.Count <= 0 Then Exit Sub
        ' The selected row is removed only when the dialog returns Yes. The overall resistance is
        ' not updated here, so Calculate must be pressed again.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Data?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then PECNBDataGrid.Rows.RemoveAt(PECNBDataGrid.SelectedRows(0).Index)
    End Sub
    Private Sub CalculatePECNB_Click(sender As Object, e As EventArgs) Handles CalculatePECNB.Click
        If PECNBDataGrid.Rows.Count <= 0 Then Exit Sub
        If PECNBDataGrid.Rows.Count = 1 Then
            PECNBOverAllResistanceTT.Value = PECNBDataGrid.Rows(0).Cells("PECNBResistanceGT").Value 'Please Calculate Resistance Of PEC (Group 1) Else Equivalent Resistance Will Not Be Appropriate
        Else
            ' Rows are folded in grid order onto a running total that starts with row 0, whose
            ' connection method is never read. For example, 2 followed by 2 with a non-Series
            ' method gives 1, and a further 3 marked Series then gives 4, so reordering rows
            ' changes the result.
            PECNBOverAllResistanceTT.Value = PECNBDataGrid.Rows(0).Cells("PECNBResistanceGT").Value 'First Resistance Of PEC (Group 1) 
            For i As Integer = 1 To PECNBDataGrid.Rows.Count - 1
                ' Only the exact text Series adds; any other value takes the product-over-sum
                ' parallel formula.
                If PECNBDataGrid.Rows(i).Cells("PECNBConnectionMethodGT").Value = "Series" Then
                    PECNBOverAllResistanceTT.Value = PECNBOverAllResistanceTT.Value + PECNBDataGrid.Rows(i).Cells("PECNBResistanceGT").Value
                Else
                    PECNBOverAllResistanceTT.Value = PECNBOverAllResistanceTT.Value * PECNBDataGrid.Rows(i).Cells("PECNBResistanceGT").Value / (PECNBOverAllResistanceTT.Value + PECNBDataGrid.Rows(i).Cells("PECNBResistanceGT").Value)
                End If
            Next
        End If
    End Sub
    Private Sub PECNBDataGrid_MouseClick(sender As Object, e As MouseEventArgs) Handles PECNBDataGrid.MouseClick
        ' A row is copied back into the input controls only when exactly one row is selected;
        ' Change then edits and writes back those values.
        If PECNBDataGrid.SelectedRows.Count = 1 Then
            PECNBShapeT.Text = PECNBDataGrid.SelectedRows(0).Cells("PECNBMaterialShapeGT").Value
            PECNBMaterialT.Text = PECNBDataGrid.SelectedRows(0).Cells("PECNBMaterialGT").Value
            PECNBConductorLengthT.Value = PECNBDataGrid.SelectedRows(0).Cells("PECNBConductorLengthGT").Value
            PECNBSizeT.Text = PECNBDataGrid.SelectedRows(0).Cells("PECNBSizeGT").Value
            PECNBNoOfConductorT.Value = PECNBDataGrid.SelectedRows(0).Cells("PECNBNoofPECGT").Value
            PECNBResiAt20T.Value = PECNBDataGrid.SelectedRows(0).Cells("PECNBResistivityAt20GT").Value
            PECNBResistanceT.Value = PECNBDataGrid.SelectedRows(0).Cells("PECNBResistanceGT").Value
            PECNBInstallationT.Text = PECNBDataGrid.SelectedRows(0).Cells("PECNBConnectionMethodGT").Value
        End If
    End Sub

    Private Sub PlateCB_Click(sender As Object, e As EventArgs) Handles PlateCB.Click
        ' Current density is 7570 / sqrt(soil resistivity x clearing time). A resistivity of 100
        ' and a time of 1 give 757, and a short-circuit current of 10 then needs 10 x 1000 / 757,
        ' about 13.2, of heat-dissipating area. The pipe and rod buttons overwrite these two
        ' shared results in the same way.
        CurrentDensityTT.Value = 7570 / Math.Sqrt(SoilResistivityT.Value * SCClearingTimeT.Value)
        ReqdHDATT.Value = SCCurrentT.Value * 1000 / CurrentDensityTT.Value
        PlateResiTT.Value = dradaRioEarthingPlateResistance(SoilResistivityT.Value, PlateLengthT.Value, PlateWidthT.Value, 1)
        PlateHDATT.Value = dradaRioEarthingPlateHeatDissArea(PlateLengthT.Value, PlateWidthT.Value, PlateThiknessT.Value, 1)
        ' Pit counts round up. A plate resistance of 12.5 against a required system resistance of
        ' 2 needs 7 pits, and the heat count is the required area over one plate's area, rounded
        ' up the same way.
        PlateStationQtyResiTT.Value = Math.Ceiling(PlateResiTT.Value / EarthingSystemRRT.Value)
        PlateStationQtyHDATT.Value = Math.Ceiling(ReqdHDATT.Value / PlateHDATT.Value)
    End Sub
    Private Sub PipeCB_Click(sender As Object, e As EventArgs) Handles PipeCB.Click
        CurrentDensityTT.Value = 7570 / Math.Sqrt(SoilResistivityT.Value * SCClearingTimeT.Value)
        ReqdHDATT.Value = SCCurrentT.Value * 1000 / CurrentDensityTT.Value
        PipeResiTT.Value = dradaRioEarthingPIPERODResistance(SoilResistivityT.Value, PipeLengthT.Value, PipeDiametersT.Value, 1)
        ' The pipe passes its perforation value to the heat-area helper.
        PipeHDATT.Value = dradaRioEarthingPIPERODHeatDissArea(PipeDiametersT.Value, PipeLengthT.Value, PipePerfortionT.Value, 1)
        PipeStationQtyResiTT.Value = Math.Ceiling(PipeResiTT.Value / EarthingSystemRRT.Value)
        PipeStationQtyHDATT.Value = Math.Ceiling(ReqdHDATT.Value / PipeHDATT.Value)
    End Sub
    Private Sub RodCB_Click(sender As Object, e As EventArgs) Handles RodCB.Click
        CurrentDensityTT.Value = 7570 / Math.Sqrt(SoilResistivityT.Value * SCClearingTimeT.Value)
        ReqdHDATT.Value = SCCurrentT.Value * 1000 / CurrentDensityTT.Value
        ' This uses the same helper as the pipe, with 0 as the perforation argument.
        RodHDATT.Value = dradaRioEarthingPIPERODHeatDissArea(RodDiametersT.Value, RodLengthT.Value, 0, 1)
        RodResiTT.Value = dradaRioEarthingPIPERODResistance(SoilResistivityT.Value, RodLengthT.Value, RodDiametersT.Value, 1)
        RodStationQtyResiTT.Value = Math.Ceiling(RodResiTT.Value / EarthingSystemRRT.Value)
        RodStationQtyHDATT.Value = Math.Ceiling(ReqdHDATT.Value / RodHDATT.Value)
    End Sub

    Private Sub PipeSB_Click(sender As Object, e As EventArgs) Handles PipeSB.Click
        ' Both counts stay 0 until the matching Calculate button has run, so until then this
        ' returns and leaves the flyout open.
        If PipeStationQtyResiTT.Value = 0 Or PipeStationQtyHDATT.Value = 0 Then Exit Sub
        ' Taking the larger count meets both the resistance count and the heat-area count.
        PipeNoOfPitsT.Value = Math.Max(PipeStationQtyResiTT.Value, PipeStationQtyHDATT.Value)
        eDPipeFlyOut.Close()
    End Sub
    Private Sub PlateSB_Click(sender As Object, e As EventArgs) Handles PlateSB.Click
        ' This follows the same rule as the pipe: it needs both counts from Calculate and takes
        ' the larger one.
        If PlateStationQtyResiTT.Value = 0 Or PlateStationQtyHDATT.Value = 0 Then Exit Sub
        PlateNoOfPitsT.Value = Math.Max(PlateStationQtyResiTT.Value, PlateStationQtyHDATT.Value)
        eDPlateFlyOut.Close()
    End Sub
    Private Sub RodSB_Click(sender As Object, e As EventArgs) Handles RodSB.Click
        ' This follows the same rule as the pipe and the plate, using the rod counts.
        If RodStationQtyResiTT.Value = 0 Or RodStationQtyHDATT.Value = 0 Then Exit Sub
        RodNoOfPitsT.Value = Math.Max(RodStationQtyResiTT.Value, RodStationQtyHDATT.Value)
        eDRodFlyOut.Close()
    End Sub

    Private Sub MeshCalculateB_Click(sender As Object, e As EventArgs) Handles MeshCalculateB.Click
        ' Only STRIP rows of the selected size are matched, and width, thickness and the pit count
        ' come from the first match. With no match, MeshWT, MeshTT and MeshQtyT keep their earlier
        ' values.
        For i As Integer = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
            If dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Shape") = "STRIP" And MeshSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size") Then
                MeshWT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Width Of Conductor (mm)")
                MeshTT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Thickness Of Conductor (mm)")
                MeshQtyT = MeshNoOfPitsT.Value
                Exit For
            End If
        Next
        ' Resistance is 0.443 rho / sqrt(area) + rho / length. A rho of 100, an area of 400 and a
        ' length of 200 give 2.215 + 0.5 = 2.715.
        MeshResiT.Value = (0.443 * (SoilResistivityT.Value / Math.Sqrt(MeshAreaT.Value))) + (SoilResistivityT.Value / MeshLengthT.Value)
        MeshHDAT.Value = dradaRioEarthingSTRIPHeatDissArea(MeshLengthT.Value, MeshWT, MeshTT, MeshQtyT)
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDTmpDS As New DataSet
        ' An empty return means the dialog was cancelled. The chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDTmpXR As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' DTDs in the file are rejected rather than processed.
            eDTmpXR.DtdProcessing = DtdProcessing.Prohibit
            eDTmpDS.ReadXml(eDTmpXR)
            End Using
            ' The first table's name must match the name that the save handler writes through the
            ' cloned project table. Any other file is reported and leaves the grids untouched. A
            ' file with no tables throws here and reaches the Catch, which shows the same message.
            If eDTmpDS.Tables(0).TableName = "Earthing Network Calculation" Then
                ' Both grids are emptied before the records are replayed, so loaded rows are not
                ' appended to the previous calculation.
                PECBGDataGrid.Rows.Clear()
                PECNBDataGrid.Rows.Clear()
                For k As Integer = 0 To eDTmpDS.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(eDTmpDS.Tables(0).Rows(k))
                Next
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' This is reached only when loading finished without an exception and the table name
        ' matched.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' An existing file is deleted and recreated empty; WriteXml below then writes the whole
        ' content in either case.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The upper bound is inclusive, so this adds one record more than the larger grid has
        ' rows. Indexes 0 through that row count are passed in.
        ' The file gets a copy of the table's columns only, so it holds this calculation alone and
        ' the project's table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Clone()
        For i As Integer = 0 To Math.Max(PECNBDataGrid.Rows.Count, PECBGDataGrid.Rows.Count)
            ' Each pass adds an empty row to the cloned table, keeps it in dradaRioRecordRow and
            ' lets eDSaveProjectParameters fill it for grid index i.
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), i)
        Next
        ' The XML carries the cloned table's name, which the open handler checks before loading.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

End Class
