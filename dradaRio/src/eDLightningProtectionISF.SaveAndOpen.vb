' Saves and reopens lightning protection risk assessment calculations as rows of the "Lightning
' Protection Risk Assessment IS:2309" table in the shared project DataSet, with Design ID as the
' lookup key. SaveB_Click validates the project details and finds or creates the target row. It
' then passes that row to eDSaveProjectParameters and refreshes the saved-calculations grid
' through eDProjectCalculationRetrieve. OpenB_Click takes the Design ID from the grid's current
' row, finds the matching table row and hands it to eDOpenProjectParameters, which fills the form
' controls. Both handlers share the form-level dradaRioRecordRow array and use only its first
' element.
Imports Telerik.WinControls.UI
Imports DevComponents.DotNetBar
Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Copies one stored row back into the form, column by column. Every column name read here must
    ''' exist in the row, or the indexer throws.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        ' The stored flag sets only NonHazardousRB; no other option in its group is touched here.
        If eDRow("Non-Hazardous") = True Then
            NonHazardousRB.Checked = True
        Else
            NonHazardousRB.Checked = False
        End If
        BuildingLengthT.Value = eDRow("Building Length")
        BuildingWidthT.Value = eDRow("Building Width")
        BuildingHeightT.Value = eDRow("Building Height")
        PlaceCloseToT.Text = eDRow("Place / Close To")
        ThunderStormDaysperAnnumT.Value = eDRow("Thunder Storm Days/Annum")
        LightningFlashesT.Value = eDRow("Lightning Flashes / Annum")
        AirTerminationNetworkT.Text = eDRow("Air Termination Network")
        HorizontalMeshDiamentionT.Text = eDRow("Horizontal Mesh Diamention")
        MountingHeightT.Value = CDbl(eDRow("Mounting Height"))
        ConeofProtectionT.Text = eDRow("Cone of Protection")
        AcceptableRiskT.Value = eDRow("Acceptable Risk")
        ' Each factor group is restored by text match: the radio button whose Text equals the
        ' stored string is checked. If no text matches, this loop checks nothing and the group
        ' keeps its current state.
        For Each rad As RadioButton In FactorAP.Controls.OfType(Of RadioButton)()
            If rad.Text = eDRow("Factor A Radio Button") Then
                rad.Checked = True
            End If
        Next
        For Each rad As RadioButton In FactorBP.Controls.OfType(Of RadioButton)()
            If rad.Text = eDRow("Factor B Radio Button") Then
                rad.Checked = True
            End If
        Next
        For Each rad As RadioButton In FactorCP.Controls.OfType(Of RadioButton)()
            If rad.Text = eDRow("Factor C Radio Button") Then
                rad.Checked = True
            End If
        Next
        For Each rad As RadioButton In FactorDP.Controls.OfType(Of RadioButton)()
            If rad.Text = eDRow("Factor D Radio Button") Then
                rad.Checked = True
            End If
        Next
        For Each rad As RadioButton In FactorEP.Controls.OfType(Of RadioButton)()
            If rad.Text = eDRow("Factor E Radio Button") Then
                rad.Checked = True
            End If
        Next
        GeneralArrangementT.Text = eDRow("General Arrangement")
        H1T.Value = CDbl(eDRow("Building Height (H1)"))
        H2T.Value = CDbl(eDRow("Building Height (H2)"))
        H3T.Value = CDbl(eDRow("Building Height (H3)"))
        LightningFlashesTT.Value = eDRow("Lightning Flashes/sq km per Annum")
        CollectionAreaTT.Value = eDRow("Collection Area")
        ProbabilityofLightningStruckTT.Value = eDRow("Probability of Lightning Struck")
        WeightingFactorTT.Value = eDRow("Weighting Factor")
        OverallRiskFactorTT.Value = eDRow("Overall Risk Factor")
        ' The stored suggestion is shown as watermark text, not as the control's value.
        SuggestionTT.WatermarkText = eDRow("Suggestion")
        ProtectedZoneTT.Value = eDRow("Protected Zone")
        LengthofPerimeterconductorTT.Value = eDRow("Length of Perimeter conductor")
        TotalRoofAreaTT.Value = eDRow("Total Roof Area")
        LengthWiseConductorTT.Value = eDRow("Length Wise Conductor")
        WidthWiseConductorTT.Value = eDRow("Width Wise Conductor")
        NoofDownConductorsTT.Value = eDRow("No of Down Conductors")
        LPSShapeT.Text = eDRow("LPS Conductor Shape")
        LPSSizeT.Text = eDRow("LPS Conductor Size")
        LengthofConductorLengthWiseTT.Value = eDRow("Length Wise Length of Conductor")
        LengthofConductorWidthWiseTT.Value = eDRow("Width Wise Length of Conductor")
        TotalConductorOnRoofTT.Value = eDRow("Total Conductor On Roof")
        LengthofDownConductorTT.Value = eDRow("Length of Down Conductor")
        SpacingBtwConductorLengthTT.Value = eDRow("Spacing Between Conductor Length Wise")
        SpacingBtwConductorWidthTT.Value = eDRow("Spacing Between Conductor Width Wise")
        NoofEarthPitsTT.Value = eDRow("No of Earth Pits")
        NoofTestLinksTT.Value = eDRow("No of Test Links")
        ' Remarks is tested for Nothing and DBNull so that an empty remark loads as an empty
        ' string instead of failing the Text assignment.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table's current contents.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309")
            ' ToTable(True, ...) keeps only distinct combinations of the four columns. For
            ' example, two rows with identical Design ID, project name, revision number and
            ' revision date appear as a single grid line.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        End With
        ' Rows.Add appends at the end, so grid row index eDRow lines up with table row eDRow. The
        ' header is 1-based: row 0 shows "1".
        For eDRow = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(eDRow).HeaderCell.Value = Convert.ToString(eDRow + 1)
            SavedDataGridT.Rows(eDRow).Height = 20
            SavedDataGridT.Rows(eDRow).Cells("ProjectName").Value = eDDataTable.Rows(eDRow)("Project Name")
            SavedDataGridT.Rows(eDRow).Cells("DesignID").Value = eDDataTable.Rows(eDRow)("Design ID")
            SavedDataGridT.Rows(eDRow).Cells("RevisionNo").Value = eDDataTable.Rows(eDRow)("Revision No")
            SavedDataGridT.Rows(eDRow).Cells("RevisionDate").Value = eDDataTable.Rows(eDRow)("Revision Date")
        Next
    End Sub
    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        ' Stops the save if any of the six project-detail inputs fails the validity check.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub

        ' The ID is upper-cased before the lookup, so it is both searched and stored in upper
        ' case.
        DesignIDT.Text = Me.DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the filter literal stays valid. For example, AB'1 becomes
        ' [Design ID]='AB''1'.
        If dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" + Me.DesignIDT.Text.Replace("'", "''") + "'").Length > 0 Then
            ' Only a Yes answer leads to an overwrite; any other answer exits with nothing
            ' changed.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" + Me.DesignIDT.Text + "]  Already Exists !!! Overwrite Design?", Windows.Forms.MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, Windows.Forms.MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' On overwrite, the existing matching row is rewritten; only element 0 is used
                ' below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'")
            Else
                Exit Sub
            End If
        Else
            ' The new row is added to the table at once and wrapped in a one-element array, so
            ' both branches feed element 0 to the save step.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        MyBase.TextExtra = ""
        ' Marks the form's Tag as "Data Modified" and clears TextExtra after the row has been
        ' written.
        MyBase.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", Windows.Forms.MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None)

        ' Refreshes the grid so a new or changed Design ID appears in the saved list.
        eDProjectCalculationRetrieve()
    End Sub
    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' Requires at least one selected grid row, but the lookup below reads the Design ID from
        ' CurrentRow.
        If Not SavedDataGridT.SelectedRows.Count > 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", Windows.Forms.MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, Windows.Forms.MessageBoxIcon.Asterisk) : Exit Sub
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IS:2309").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' If no row matches, the form fields are left as they were, while the tab changes below
        ' still happen.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        MyBase.TextExtra = ""
        ' Returns to the first tab and enables the saved and results tabs once a calculation has
        ' been opened.
        eDTabControl.SelectedIndex = 0 : SavedTabT.Enabled = True : ResultsTabT.Enabled = True
    End Sub

End Class
