' Manages the saved designs and the conductor grids of the earthing network calculation form.
' Copying and deleting work on rows of the "Earthing Network Calculation" table, and both set the
' form's Tag to "Data Modified". Per-type checkboxes switch the plate, pipe, rod and mesh inputs
' on or off. The PECBG grid is edited through one shared flyout, and the toolbar button that opens
' it decides whether its Add, Insert or Change button is visible. Each of those buttons then calls
' PECBGAddInsertChangeCalculations, which looks up the chosen size in the "ES Earthing Data"
' library table and writes resistance and heat dissipation area into the affected row, using
' form-level fields shared between calls.
Imports Crainiate.Diagramming.Layers
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming

Partial Public Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Runs only when exactly one saved design is selected. The copy's ID is the source ID followed
    ''' by a random three-digit number, and a new number is drawn until that combined ID is unused.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value in [0,1), so 900 * Rnd() + 100 lies in [100,1000) and Int
            ' truncates it to 100..999. For example, Rnd 0.3571 gives 421.39, which becomes 421.
            Dim eDDesignID As Integer = Int((900 * Rnd()) + 100) ' Create a Unique Design ID Here
            ' The filter tests the combined ID, with quotes doubled in the source part so an
            ' apostrophe cannot close the filter string. The loop ends only when no saved row
            ' already has that ID.
            Do While dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDDesignID & "'").Length > 0
                eDDesignID = Int((900 * Rnd()) + 100)
            Loop
            ' The number is drawn before the question is asked, so choosing No copies nothing and
            ' leaves the table unchanged.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' Every saved row of the design is copied: a blank row is added, filled with the source row's
                ' values (ItemArray copies the Design ID too), then given the new Design ID.
                For Each FoundRow In dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                    ' Rows.Add with no values appends a default row to the table and returns it.
                    ' It is wrapped in a one-element array because dradaRioRecordRow holds an
                    ' array, which DeleteB_Click also reuses.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Rows.Add}
                    ' Assigning ItemArray overwrites every column of the new row in one step.
                    dradaRioRecordRow(0).ItemArray = FoundRow.ItemArray.ToArray
                    ' The random number is appended as text, so design 12 with 457 becomes "12457".
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDDesignID
                Next
                ' Called once, after every row of the copy has been added to the table.
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ' Delete Saved Desing
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Deletion needs exactly one selected saved design. With none or several selected, only
        ' the notice in the Else branch is shown.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' Select returns every row carrying the selected Design ID, so a design stored
                ' over several rows is removed as a whole.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                For i = 0 To dradaRioRecordRow.Length - 1
                    ' DataRow.Delete removes a row still in the Added state outright; other rows
                    ' are marked Deleted until changes are accepted.
                    dradaRioRecordRow(i).Delete()
                Next
                ' The grid row is removed by hand because nothing in this handler rebuilds the
                ' grid from the table.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' PlateCB is clicked before the flyout opens, so whatever its handler does has finished before
    ''' the flyout is shown; the pipe and rod buttons follow the same order.
    ''' </summary>
    Private Sub PlateCalculateB_Click(sender As Object, e As EventArgs) Handles PlateCalculateB.Click
        PlateCB.PerformClick()
        eDPlateFlyOut.Show()
    End Sub

    Private Sub PipeCalculateB_Click(sender As Object, e As EventArgs) Handles PipeCalculateB.Click
        PipeCB.PerformClick()
        eDPipeFlyOut.Show()
    End Sub

    Private Sub RodCalculateB_Click(sender As Object, e As EventArgs) Handles RodCalculateB.Click
        RodCB.PerformClick()
        eDRodFlyOut.Show()
    End Sub

    ' Setting Checkbox and Enable/Disable Depend on Checkbox 
    Private Sub PlateIncludeCB_Click(sender As Object, e As EventArgs) Handles PlateIncludeCB.Click
        ' When the control reads Unchecked at the moment of the click, the tick image is shown and
        ' the calculate button and all five plate inputs are enabled. Any other state shows the
        ' cross image and disables them all.
        If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            PlateIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PlateCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            PlateMaterialT.Enabled = True
            PlateLengthT.Enabled = True
            PlateThiknessT.Enabled = True
            PlateNoOfPitsT.Enabled = True
            PlateWidthT.Enabled = True
        Else
            PlateIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            PlateCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            PlateMaterialT.Enabled = False
            PlateLengthT.Enabled = False
            PlateThiknessT.Enabled = False
            PlateNoOfPitsT.Enabled = False
            PlateWidthT.Enabled = False
        End If
    End Sub

    ' Setting Checkbox and Enable/Disable Depend on Checkbox 
    Private Sub PipeIncludeCB_Click(sender As Object, e As EventArgs) Handles PipeIncludeCB.Click
        ' Same pattern as the plate handler, covering the pipe calculate button and its five
        ' inputs.
        If PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            PipeIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PipeCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            PipePerfortionT.Enabled = True
            PipeNoOfPitsT.Enabled = True
            PipeMaterialT.Enabled = True
            PipeLengthT.Enabled = True
            PipeDiametersT.Enabled = True
        Else
            PipeIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            PipeCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            PipePerfortionT.Enabled = False
            PipeNoOfPitsT.Enabled = False
            PipeMaterialT.Enabled = False
            PipeLengthT.Enabled = False
            PipeDiametersT.Enabled = False
        End If
    End Sub

    ' Setting Checkbox and Enable/Disable Depend on Checkbox 
    Private Sub RodIncludeCB_Click(sender As Object, e As EventArgs) Handles RodIncludeCB.Click
        ' Same pattern, covering the rod calculate button and its four inputs.
        If RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            RodIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            RodCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            RodNoOfPitsT.Enabled = True
            RodMaterialT.Enabled = True
            RodLengthT.Enabled = True
            RodDiametersT.Enabled = True
        Else
            RodIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            RodCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False

            RodNoOfPitsT.Enabled = False
            RodMaterialT.Enabled = False
            RodLengthT.Enabled = False
            RodDiametersT.Enabled = False
        End If
    End Sub

    ' Setting Checkbox and Enable/Disable Depend on Checkbox 
    Private Sub MeshIncludeCB_Click(sender As Object, e As EventArgs) Handles MeshIncludeCB.Click
        ' Same pattern, covering the mesh calculate button and its four inputs.
        If MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            MeshIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            MeshCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            MeshMaterialT.Enabled = True
            MeshLengthT.Enabled = True
            MeshAreaT.Enabled = True
            MeshSizeT.Enabled = True
        Else
            MeshIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            MeshCalculateB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False

            MeshMaterialT.Enabled = False
            MeshLengthT.Enabled = False
            MeshAreaT.Enabled = False
            MeshSizeT.Enabled = False
        End If
    End Sub

    Private Sub eDPlateFlyClose_Click(sender As Object, e As EventArgs) Handles eDPlateFlyClose.Click
        eDPlateFlyOut.Close()
    End Sub

    Private Sub eDPipeFlyClose_Click(sender As Object, e As EventArgs) Handles eDPipeFlyClose.Click
        eDPipeFlyOut.Close()
    End Sub

    Private Sub eDRodFlyClose_Click(sender As Object, e As EventArgs) Handles eDRodFlyClose.Click
        eDRodFlyOut.Close()
    End Sub

    ''' <summary>
    ''' Closes the shared flyout without changing the grid; whatever was typed stays in its inputs
    ''' for the next opening.
    ''' </summary>
    Private Sub eDAddPECFlyClose_Click(sender As Object, e As EventArgs) Handles eDAddPECFlyClose.Click
        eDPECBGFlyout.Close()
    End Sub

    ''' <summary>
    ''' Showing only the Add button makes a confirmed flyout append a new row at the end of the
    ''' grid.
    ''' </summary>
    Private Sub PECBGAdd_Click(sender As Object, e As EventArgs) Handles PECBGAdd.Click
        PECBGAddB.Visible = True
        PECBGInsertB.Visible = False
        PECBGChangeB.Visible = False
        eDPECBGFlyout.Show(PECNGroungG)
    End Sub

    Private Sub PECBGDataGridAddB_Click(sender As Object, e As EventArgs) Handles PECBGAddB.Click
        ' Every flyout input must pass the validity check; on failure nothing is added and the
        ' flyout stays open.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {PECBGMaterialShapeT, PECBGMaterialT, PECBGBurriedLengthT, PECBGSizeT, PECBGNoOfConductorT, PECBGDepthOfBurialT}) = False Then Exit Sub
        PECBGDataGrid.Rows.Add()
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGMaterialShapeGT").Value = PECBGMaterialShapeT.SelectedItem.ToString
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGMaterialGT").Value = PECBGMaterialT.SelectedItem.ToString
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGBuriedLengthGT").Value = PECBGBurriedLengthT.Value
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGSizeGT").Value = PECBGSizeT.Text
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGNoofConductorGT").Value = PECBGNoOfConductorT.Value
        PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGDepthofBurialGT").Value = PECBGDepthOfBurialT.Value
        ' The calculation reads the flyout inputs rather than the cells just written, so it must
        ' run before the flyout is closed or its inputs change.
        PECBGAddInsertChangeCalculations(PECBGDataGrid.Rows.Count - 1)
        eDPECBGFlyout.Close()
    End Sub

    ''' <summary>
    ''' Insert does nothing unless a grid row is selected, because the new row is placed relative to
    ''' that selection.
    ''' </summary>
    Private Sub PECBGInsert_Click(sender As Object, e As EventArgs) Handles PECBGInsert.Click
        If PECBGDataGrid.SelectedRows.Count > 0 Then
            PECBGAddB.Visible = False
            PECBGInsertB.Visible = True
            PECBGChangeB.Visible = False
            eDPECBGFlyout.Show(PECNGroungG)
        End If
    End Sub

    Private Sub PECBGDataGridInsertB_Click(sender As Object, e As EventArgs) Handles PECBGInsertB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {PECBGMaterialShapeT, PECBGMaterialT, PECBGBurriedLengthT, PECBGSizeT, PECBGNoOfConductorT, PECBGDepthOfBurialT}) = False Then Exit Sub
        ' Insert(index, 1) puts one blank row at the selected row's position and pushes the
        ' selected row down one place, so the new row sits at SelectedRows(0).Index - 1. For
        ' example, if row 3 is selected, the blank row becomes row 3 and the selected row becomes
        ' row 4, so 4 - 1 = 3.
        PECBGDataGrid.Rows.Insert(PECBGDataGrid.SelectedRows(0).Index, 1)
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGMaterialShapeGT").Value = PECBGMaterialShapeT.SelectedItem.ToString
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGMaterialGT").Value = PECBGMaterialT.SelectedItem.ToString
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGBuriedLengthGT").Value = PECBGBurriedLengthT.Value
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGSizeGT").Value = PECBGSizeT.Text
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGNoofConductorGT").Value = PECBGNoOfConductorT.Value
        PECBGDataGrid.Rows(PECBGDataGrid.SelectedRows(0).Index - 1).Cells("PECBGDepthofBurialGT").Value = PECBGDepthOfBurialT.Value
        PECBGAddInsertChangeCalculations(PECBGDataGrid.SelectedRows(0).Index - 1)
        eDPECBGFlyout.Close()
    End Sub

    ''' <summary>
    ''' The selected row's cells are copied into the flyout inputs, so the user edits existing
    ''' values rather than starting from blank.
    ''' </summary>
    Private Sub PECBGChange_Click(sender As Object, e As EventArgs) Handles PECBGChange.Click
        If PECBGDataGrid.SelectedRows.Count > 0 Then
            PECBGAddB.Visible = False
            PECBGInsertB.Visible = False
            PECBGChangeB.Visible = True

            PECBGMaterialShapeT.Text = PECBGDataGrid.SelectedRows(0).Cells("PECBGMaterialShapeGT").Value
            PECBGMaterialT.Text = PECBGDataGrid.SelectedRows(0).Cells("PECBGMaterialGT").Value
            PECBGBurriedLengthT.Value = PECBGDataGrid.SelectedRows(0).Cells("PECBGBuriedLengthGT").Value
            PECBGSizeT.Text = PECBGDataGrid.SelectedRows(0).Cells("PECBGSizeGT").Value
            PECBGNoOfConductorT.Value = PECBGDataGrid.SelectedRows(0).Cells("PECBGNoofConductorGT").Value
            PECBGDepthOfBurialT.Value = PECBGDataGrid.SelectedRows(0).Cells("PECBGDepthofBurialGT").Value
            eDPECBGFlyout.Show(PECNGroungG)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the selected row in place, then recalculates that same row index.
    ''' </summary>
    Private Sub PECBGDataGridChangeB_Click(sender As Object, e As EventArgs) Handles PECBGChangeB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {PECBGMaterialShapeT, PECBGMaterialT, PECBGBurriedLengthT, PECBGSizeT, PECBGNoOfConductorT, PECBGDepthOfBurialT}) = False Then Exit Sub
        PECBGDataGrid.SelectedRows(0).Cells("PECBGMaterialShapeGT").Value = PECBGMaterialShapeT.SelectedItem.ToString
        PECBGDataGrid.SelectedRows(0).Cells("PECBGMaterialGT").Value = PECBGMaterialT.SelectedItem.ToString
        PECBGDataGrid.SelectedRows(0).Cells("PECBGBuriedLengthGT").Value = PECBGBurriedLengthT.Value
        PECBGDataGrid.SelectedRows(0).Cells("PECBGSizeGT").Value = PECBGSizeT.SelectedItem.ToString
        PECBGDataGrid.SelectedRows(0).Cells("PECBGNoofConductorGT").Value = PECBGNoOfConductorT.Value
        PECBGDataGrid.SelectedRows(0).Cells("PECBGDepthofBurialGT").Value = PECBGDepthOfBurialT.Value
        PECBGAddInsertChangeCalculations(PECBGDataGrid.SelectedRows(0).Index)
        eDPECBGFlyout.Close()
    End Sub

    ''' <summary>
    ''' eDRow is the grid index to fill. Values come from the flyout inputs and the library table,
    ''' and the results are also kept in form-level fields.
    ''' </summary>
    Private Sub PECBGAddInsertChangeCalculations(eDRow As Integer)
        ' STRIP conductors are sized by width and thickness. Every other shape is sized by
        ' cross-section area, which is converted to an equivalent round diameter.
        If PECBGMaterialShapeT.Text = "STRIP" Then
            For i = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
                ' A library row must match both the STRIP shape and the selected size, and Exit
                ' For keeps the first match.
                If dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Shape") = "STRIP" And PECBGSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size") Then
                    STRIPLT = PECBGBurriedLengthT.Value
                    STRIPWT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Width Of Conductor (mm)")
                    STRIPTT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Thickness Of Conductor (mm)")
                    STRIPQtyT = PECBGNoOfConductorT.Value
                    STRIPBurialDepthT = PECBGDepthOfBurialT.Value
                    Exit For
                End If
            Next
            ' If no library row matched, the STRIP fields still hold their values from an earlier
            ' calculation, and those values are used here.
            STRIPResiT = dradaRioEarthingSTRIPResistance(SoilResistivityT.Value, STRIPLT, STRIPWT, STRIPQtyT)
            STRIPHDAT = dradaRioEarthingSTRIPHeatDissArea(STRIPLT, STRIPWT, STRIPTT, STRIPQtyT)
            PECBGDataGrid.Rows(eDRow).Cells("PECBGResistanceGT").Value = STRIPResiT
            PECBGDataGrid.Rows(eDRow).Cells("PECBGHeatDissipaAreaGT").Value = STRIPHDAT
        Else
            ' This lookup matches on size alone, so the first library row with that size is used
            ' whatever its shape.
            For i = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
                If PECBGSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size") Then
                    OCONDLT = PECBGBurriedLengthT.Value
                    OCONDAreaT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Cross Section Area (sq mm)")
                    OCONDQtyT = PECBGNoOfConductorT.Value
                    OCONDBurialDepthT = PECBGDepthOfBurialT.Value
                    Exit For
                End If
            Next
            ' A circle with area A has diameter sqrt(4A / π). For example, 50 sq mm gives sqrt(200
            ' / 3.1416) = sqrt(63.66) ≈ 7.98 mm.
            OCONDDiaT = Math.Sqrt(((OCONDAreaT * 4) / Math.PI))
            ' Soil resistivity is read when the row is calculated. Rows already in the grid keep
            ' their results if SoilResistivityT changes later.
            OCONDResiT = dradaRioEarthingRODCABLEWIREResistance(SoilResistivityT.Value, OCONDLT, OCONDDiaT, OCONDQtyT)
            OCONDHDAT = dradaRioEarthingRODCABLEWIREHeatDissArea(OCONDDiaT, OCONDLT, OCONDQtyT)
            PECBGDataGrid.Rows(eDRow).Cells("PECBGResistanceGT").Value = OCONDResiT
            PECBGDataGrid.Rows(eDRow).Cells("PECBGHeatDissipaAreaGT").Value = OCONDHDAT
        End If
    End Sub

    ''' <summary>
    ''' Removes only the grid row, after a Yes answer; neither the dataset nor the form's Tag is
    ''' touched.
    ''' </summary>
    Private Sub PECBGDelete_Click(sender As Object, e As EventArgs) Handles PECBGDelete.Click
        If PECBGDataGrid.SelectedRows.Count > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Data?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                PECBGDataGrid.Rows.RemoveAt(PECBGDataGrid.SelectedRows(0).Index)
            End If
        End If
    End Sub

    Private Sub PECNBHG_Click(sender As Object, e As EventArgs) Handles PECNBHG.Click
        ' ShowDialog blocks this handler until the popup is closed or hidden.
        eDPopUpForm.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' Hiding a form shown with ShowDialog ends its modal state.
    ''' </summary>
    Private Sub PECNBHG_Leave(sender As Object, e As EventArgs) Handles PECNBHG.Leave
        eDPopUpForm.Hide()
    End Sub


    ''' <summary>
    ''' Adds a PECNB row after all seven inputs pass the validity check; this grid is filled
    ''' straight from the form's inputs, with no flyout.
    ''' </summary>
    Private Sub AddPECNB_Click(sender As Object, e As EventArgs) Handles AddPECNB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {PECNBSizeT, PECNBShapeT, PECNBResiAt20T, PECNBNoOfConductorT, PECNBMaterialT, PECNBInstallationT, PECNBConductorLengthT}) = False Then Exit Sub
        ' The calculation runs before any cells are written, so PECNBResistanceT has been updated
        ' when the row copies it.
        PECNBAddInsertChangeCalculations()
        PECNBDataGrid.Rows.Add()
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBMaterialShapeGT").Value = PECNBShapeT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBMaterialGT").Value = PECNBMaterialT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBConductorLengthGT").Value = PECNBConductorLengthT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBSizeGT").Value = PECNBSizeT.Text
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBNoofPECGT").Value = PECNBNoOfConductorT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBResistivityAt20GT").Value = PECNBResiAt20T.Value
        ' Resistance is taken from the input control as it stands after the calculation above, not
        ' computed in this handler.
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBResistanceGT").Value = PECNBResistanceT.Value
        PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBConnectionMethodGT").Value = PECNBInstallationT.Text
    End Sub

End Class
