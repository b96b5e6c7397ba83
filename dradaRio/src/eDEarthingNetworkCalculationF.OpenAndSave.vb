' Saves the earthing network calculation on this form into the shared "Earthing Network
' Calculation" table and loads it back. Saving writes one table row per index up to the larger of
' the two conductor grids' row counts, all under the same Design ID. If that Design ID already has
' rows, they are deleted first, but only after the user confirms. The saved-design list is then
' rebuilt from the distinct ID, name and revision values. Opening finds every row for the selected
' Design ID, clears both conductor grids and passes each row to the loader, which overwrites the
' scalar fields and appends at most one row to each grid. The shared dradaRioRecordRow array
' carries the matched or newly added rows between these steps.
Imports eDBase.Support
Imports eDControlTreeView.LayerTreeView
Imports dradaRio.dradaRioGlobals

Partial Public Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Fault Current"
    ''' <summary>
    ''' Copies one saved row into the form. Scalar fields are overwritten on every call, so when a
    ''' design spans several rows, the values from the last row passed stay on screen. The two
    ''' conductor grids instead gain a row per call, which is why OpenB_Click clears them first.
    ''' Every column read here except Remarks is assigned without a DBNull check.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        '---------------------------Project Details---------------------------------------------------------
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        '--------------------Soil & Fault Details-------------------------------------------------------

        SoilResistivityT.Value = eDRow("Earth Resistivity")
        SCCurrentT.Value = eDRow("Fault Current")
        SCClearingTimeT.Value = eDRow("Fault Clearing Time")

        '--------------------------------Earthing Network Details----------------------------------------------------------
        EarthingSystemRRT.Value = eDRow("Required Earthing Network Resistance")
        CurrentDensityTT.Value = eDRow("Current Density")
        ReqdHDATT.Value = eDRow("Reqd Heat Dissipation Area")

        '---------------------Local Network Details-------------------------------------------------------------

        If eDRow("PlateTypeCheckBox") = True Then
            ' An included element gets the Unchecked state with the tick-right image, and an
            ' excluded one gets the Checked state with the tick-wrong image. The same pairing is
            ' repeated for pipe, rod and mesh.
            PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            PlateIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PlateNoOfPitsT.Value = eDRow("Plate No Of Pits")
            PlateLengthT.Value = eDRow("Plate Length")
            PlateWidthT.Value = eDRow("Plate Width")
            PlateThiknessT.Value = eDRow("Plate Thikness")
            PlateMaterialT.Text = eDRow("Plate Material")
            PlateHDATT.Value = eDRow("Plate One Pit HDA")
            PlateResiTT.Value = eDRow("Plate One Pit Resistance")
            PlateStationQtyHDATT.Value = eDRow("Plate Qty HDA")
            PlateStationQtyResiTT.Value = eDRow("Plate Qty Resistance")
            PlateResiT.Value = eDRow("Plate Resistance")
            PlateHDAT.Value = eDRow("Plate Heat Diss Area")

        Else
            ' Excluded element: every field is zeroed or blanked so nothing from a previously
            ' opened design stays visible.
            PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            PlateIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            PlateNoOfPitsT.Value = 0
            PlateLengthT.Value = 0
            PlateWidthT.Value = 0
            PlateThiknessT.Value = 0
            PlateMaterialT.Text = ""
            PlateHDATT.Value = 0
            PlateResiTT.Value = 0
            PlateStationQtyHDATT.Value = 0
            PlateStationQtyResiTT.Value = 0
            PlateResiT.Value = 0
            PlateHDAT.Value = 0
        End If

        ' The flag column is compared to True through late binding, so it must hold a value that
        ' converts to Boolean.
        If eDRow("PipeTypeCheckBox") = True Then
            PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            PipeIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PipeNoOfPitsT.Value = eDRow("Pipe No Of Pits")
            PipeLengthT.Value = eDRow("Pipe Length")
            PipeDiametersT.Value = eDRow("Pipe Diameter")
            PipePerfortionT.Value = eDRow("Pipe Perforation")
            PipeMaterialT.Text = eDRow("Pipe Material")
            PipeHDATT.Value = eDRow("Pipe One Pit HDA")
            PipeResiTT.Value = eDRow("Pipe One Pit Resistance")
            PipeStationQtyHDATT.Value = eDRow("Pipe Qty HDA")
            PipeStationQtyResiTT.Value = eDRow("Pipe Qty Resistance")
            PipeResiT.Value = eDRow("Pipe Resistance")
            PipeHDAT.Value = eDRow("Pipe Heat Diss Area")
        Else
            PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            PipeIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            PipeNoOfPitsT.Value = 0
            PipeLengthT.Value = 0
            PipeDiametersT.Value = 0
            PipePerfortionT.Value = 0
            PipeMaterialT.Text = ""
            PipeHDATT.Value = 0
            PipeResiTT.Value = 0
            PipeStationQtyHDATT.Value = 0
            PipeStationQtyResiTT.Value = 0
            PipeResiT.Value = 0
            PipeHDAT.Value = 0
        End If


        If eDRow("RodTypeCheckBox") = True Then
            RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            RodIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            RodNoOfPitsT.Value = eDRow("Rod No Of Pits")
            RodLengthT.Value = eDRow("Rod Length")
            RodDiametersT.Value = eDRow("Rod Diameter")
            RodMaterialT.Text = eDRow("Rod Material")
            RodHDATT.Value = eDRow("Rod One Pit HDA")
            RodResiTT.Value = eDRow("Rod One Pit Resistance")
            RodStationQtyHDATT.Value = eDRow("Rod Qty HDA")
            RodStationQtyResiTT.Value = eDRow("Rod Qty Resistance")
            RodResiT.Value = eDRow("Rod Resistance")
            RodHDAT.Value = eDRow("Rod Heat Diss Area")
        Else
            RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            RodIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            RodNoOfPitsT.Value = 0
            RodLengthT.Value = 0
            RodDiametersT.Value = 0
            RodMaterialT.Text = ""
            RodHDATT.Value = 0
            RodResiTT.Value = 0
            RodStationQtyHDATT.Value = 0
            RodStationQtyResiTT.Value = 0
            RodResiT.Value = 0
            RodHDAT.Value = 0
        End If

        ' Mesh keeps its quantity in MeshNoOfPitsT and its size as text, and has no per-pit or
        ' per-quantity HDA and resistance fields, unlike plate, pipe and rod.
        If eDRow("MeshTypeCheckBox") = True Then
            MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
            MeshIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            MeshMaterialT.Text = eDRow("Mesh Material")
            MeshNoOfPitsT.Value = eDRow("Mesh Quantity")
            MeshAreaT.Value = eDRow("Mesh Area")
            MeshLengthT.Value = eDRow("Mesh Strip Length")
            MeshSizeT.Text = eDRow("Mesh Size")
            MeshHDAT.Value = eDRow("Mesh Heat Diss Area")
            MeshResiT.Value = eDRow("Mesh Resistance")
        Else
            MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
            MeshIncludeCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            MeshMaterialT.Text = ""
            MeshNoOfPitsT.Value = 0
            MeshAreaT.Value = 0
            MeshLengthT.Value = 0
            MeshSizeT.Text = ""
            MeshHDAT.Value = 0
            MeshResiT.Value = 0
        End If

        EarthingSystemHDATT.Value = eDRow("Total Heat Dissipation Area")
        ' The earthing scheme is shown as watermark text, not assigned to Text.
        EarthingSchemeTT.WatermarkText = eDRow("Earthing Scheme")
        EarthingSystemResiTT.Value = eDRow("Earthing Resistance")

        '--------------------------------Earthing Conductor Burial in Ground----------------------------------------------
        If eDRow("Ground Type") = "Null" Then '<-----Holds As Null When No Earth Conductor Is Included
            '-----No Code-----'
        Else
            ' Ground Type holds the literal string "Null", not DBNull, for a row without a buried
            ' conductor. Any other value appends one row, and each following line writes into it
            ' through Rows.Count - 1, the index of the row just added.
            PECBGDataGrid.Rows.Add()
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGMaterialShapeGT").Value = eDRow("Ground Type")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGMaterialGT").Value = eDRow("Ground Material")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGBuriedLengthGT").Value = eDRow("Ground Buried Length")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGSizeGT").Value = eDRow("Ground Size")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGNoofConductorGT").Value = eDRow("Ground No of Conductor")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGDepthofBurialGT").Value = eDRow("Ground Depth of Burial")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGResistanceGT").Value = eDRow("Ground Resistance")
            PECBGDataGrid.Rows(PECBGDataGrid.Rows.Count - 1).Cells("PECBGHeatDissipaAreaGT").Value = eDRow("Ground Heat Dissipation Area")
        End If


        '--------------------------------Earthing Conductor Resistance Calculation--------------------------------------

        PECNBOverAllResistanceTT.Value = 0

        ' PECNBOverAllResistanceTT was reset to zero just above. After several rows it therefore
        ' shows the last row's overall resistance only if that row has a non-burial entry, and
        ' zero otherwise.
        If eDRow("Non Burial Type") = "Null" Then '<-----Holds As Null When No Earth Conductor Is Included
            '-----No Code-----'
        Else
            PECNBDataGrid.Rows.Add()

            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBMaterialShapeGT").Value = eDRow("Non Burial Type")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBMaterialGT").Value = eDRow("Non Burial Material")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBConductorLengthGT").Value = eDRow("Non Burial Conductor Length")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBSizeGT").Value = eDRow("Non Burial Size")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBResistanceGT").Value = eDRow("Non Burial Resistance")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBNoofPECGT").Value = eDRow("Non Burial No of Conductor")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBResistivityAt20GT").Value = eDRow("Non Burial Resistivity At 20")
            PECNBDataGrid.Rows(PECNBDataGrid.Rows.Count - 1).Cells("PECNBConnectionMethodGT").Value = eDRow("Non Burial Connection Method")

            PECNBOverAllResistanceTT.Value = eDRow("Non Burial Overall Resistance")
        End If

        ' Remarks is the only column tested for DBNull, because converting DBNull to the String
        ' Text property would throw an InvalidCastException.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculation list from the table. ToTable(True, ...) returns the distinct
    ''' combinations of the four columns, so the several rows stored for one design appear once as
    ''' long as they share those values. The default view leaves out rows marked Deleted, so a
    ''' design's rows removed by an overwrite are not listed.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        Dim eDTableView As DataTable
        eDTableView = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        ' The grid was cleared above, so row i of the grid is always the row added in the same
        ' pass.
        For i = 0 To eDTableView.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1: the third row, i = 2, shows "3".
            SavedDataGridT.Rows.Item(i).HeaderCell.Value = Convert.ToString(i + 1)
            SavedDataGridT.Rows.Item(i).Height = 20
            SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDTableView.Rows(i)("Project Name") 'ProjectName
            SavedDataGridT.Rows.Item(i).Cells("DesignID").Value = eDTableView.Rows(i)("Design ID")
            SavedDataGridT.Rows.Item(i).Cells("RevisionNo").Value = eDTableView.Rows(i)("Revision No")
            SavedDataGridT.Rows.Item(i).Cells("RevisionDate").Value = eDTableView.Rows(i)("Revision Date")
        Next
    End Sub

    ''' <summary>
    ''' Validates the project details, deals with an existing Design ID, then appends the form's
    ''' data as new rows and refreshes the list.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' All six project detail controls must pass, otherwise nothing is written.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT}) = False Then
            Exit Sub
        End If

        ' Quotes in the Design ID are doubled so the filter literal stays valid: A'1 becomes
        ' 'A''1'.
        If dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' Only a Yes answer deletes the earlier rows. Any other answer leaves the table
            ' untouched and ends the save.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                For j = 0 To dradaRioRecordRow.Length - 1
                    ' Delete marks each row as Deleted, or removes it outright if it was added
                    ' since the last AcceptChanges. Either way, it drops out of later Select
                    ' results and the default view.
                    dradaRioRecordRow(j).Delete()
                Next
            Else
                Exit Sub
            End If
        End If

        ' The loop bound below is inclusive, so one more row is written than the larger grid
        ' holds. For example, 2 buried and 3 non-burial grid rows give a maximum of 3, indices 0
        ' to 3, and four table rows.
        Dim eDBiggerNumberOfRows As Integer = Math.Max(PECNBDataGrid.Rows.Count, PECBGDataGrid.Rows.Count)

        For i = 0 To eDBiggerNumberOfRows

            ' Rows.Add() with no values appends a row with column defaults and returns it. It is
            ' wrapped in a one-element array because dradaRioRecordRow is the shared DataRow array
            ' that Select also fills.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Rows.Add()}
            ' Index i tells eDSaveProjectParameters which grid row goes into this table row.
            eDSaveProjectParameters(dradaRioRecordRow(0), i)

        Next
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Rebuilding the list lets a new or overwritten design appear straight away.
        eDProjectCalculationRetrieve()

    End Sub
    ''' <summary>
    ''' Loads every stored row of the selected design back into the form.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' Without a selection there is no design to look up, so the user is warned and nothing is
        ' cleared.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If


        ' The Design ID is read from CurrentRow, not SelectedRows. Convert.ToString turns an empty
        ' cell into an empty string, giving an empty ID filter instead of an exception.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Both grids are cleared first because eDOpenProjectParameters only appends to them.
        PECBGDataGrid.Rows.Clear()
        PECNBDataGrid.Rows.Clear()

        ' Rows are applied in the order Select returns them, and each can add one row to each
        ' conductor grid.
        For i = 0 To dradaRioRecordRow.Count - 1

            eDOpenProjectParameters(dradaRioRecordRow(i))

        Next
        Me.TextExtra = ""
        ' After loading, the first tab is shown and the saved-list tab is enabled again.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub
#End Region

End Class
