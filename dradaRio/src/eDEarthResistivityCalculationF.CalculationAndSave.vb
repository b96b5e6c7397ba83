' Backs the earth resistivity form: it turns the direction rows in DirectionDataGridIP into a
' result grid with an average resistance, derives eight scaled direction values and one combined
' resistance, plots those values on a radar chart, and stores or reloads rows in the "Earth
' Resistivity Measurement Method" table of dradaRioProjectToolsDataSet. The input grid is the
' shared source for the result, graph and save paths. AveragrResistanceTT is set only by
' ResultB_Click and is copied into every saved row, so a save stores whatever average that click
' last produced. Saving ends by refreshing the saved-designs list.
Imports Devcomponents.Dotnetbar
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Navigator
Imports eDBaseClass.eDControls
Imports dradaRio.dradaRioMathematicsModule
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class eDEarthResistivityCalculationF
    Inherits KryptonForm

#Region "Variables Declarations"


#End Region

#Region "Direction Calculation"

    ''' <summary>
    ''' Builds the result tab from the input grid. If validation fails, the method exits with
    ''' SavedTabT still disabled, so that tab only reopens after a full successful pass.
    ''' </summary>
    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' An empty grid must stop here, because the average below divides by the row count.
        If DirectionDataGridIP.Rows.Count = 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Add Direction for Calculation.", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        ' Cleared first so that running the calculation again replaces the output rows instead of
        ' appending duplicates.
        DirectionDataGridOP.Rows.Clear()

        SavedTabT.Enabled = False
        ' Checks the single-entry direction, irregularity and distance controls rather than the
        ' grid. A False result leaves without touching the output.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", WestT, SouthWestT, SouthT, SouthEastT, NorthWestT, NorthT, NorthEastT, IrregularityT, EastT, DistanceT) = False Then Exit Sub
        ' Resets the accumulator, since the loop adds into the value the control already holds.
        AveragrResistanceTT.Value = 0

        ' Each pass appends one output row and addresses it as Rows.Count - 1, so the new row is
        ' always the one filled. Both the I-suffixed and the plain direction columns are copied
        ' under the same names prefixed with R.
        For I As Integer = 0 To DirectionDataGridIP.Rows.Count - 1
            DirectionDataGridOP.Rows.Add()

            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RDistanceGT").Value = DirectionDataGridIP.Rows(I).Cells("DistanceGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthIGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthEastIGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthEastIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("REastIGT").Value = DirectionDataGridIP.Rows(I).Cells("EastIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthEastIGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthEastIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthIGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthWestIGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthWestIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RWestIGT").Value = DirectionDataGridIP.Rows(I).Cells("WestIGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthWestIGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthWestIGT").Value

            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthEastGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthEastGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("REastGT").Value = DirectionDataGridIP.Rows(I).Cells("EastGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthEastGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthEastGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RSouthWestGT").Value = DirectionDataGridIP.Rows(I).Cells("SouthWestGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RWestGT").Value = DirectionDataGridIP.Rows(I).Cells("WestGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RNorthWestGT").Value = DirectionDataGridIP.Rows(I).Cells("NorthWestGT").Value

            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RAvrgResistanceGT").Value = DirectionDataGridIP.Rows(I).Cells("AvrgResistanceGT").Value
            DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RIrregularityFactorGT").Value = DirectionDataGridIP.Rows(I).Cells("IrregularityFactorGT").Value
            ' Running sum of every row's average resistance, read back from the cell just written.
            AveragrResistanceTT.Value = AveragrResistanceTT.Value + DirectionDataGridOP.Rows(DirectionDataGridOP.Rows.Count - 1).Cells("RAvrgResistanceGT").Value

        Next


        ' Turns the sum into a mean over the input rows. For example, rows holding 10, 12 and 14
        ' give 36 / 3 = 12.
        AveragrResistanceTT.Value = AveragrResistanceTT.Value / DirectionDataGridIP.Rows.Count
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
        ' The "*" marks the form as holding unsaved results. SaveB_Click clears it again.
        Me.TextExtra = "*"
        eDTabControl.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Scales each of the eight compass readings by 6.28 (about 2π) times the distance. For
    ''' example, distance 5 and reading 2 give 6.28 × 5 × 2 = 62.8. The eight products feed the area
    ''' sum below.
    ''' </summary>
    Private Sub eDDirectionCalculation()
        NorthTT.Value = 6.28 * DistanceT.Value * NorthT.Value
        NorthEastTT.Value = 6.28 * DistanceT.Value * NorthEastT.Value
        EastTT.Value = 6.28 * DistanceT.Value * EastT.Value
        SouthEastTT.Value = 6.28 * DistanceT.Value * SouthEastT.Value
        SouthTT.Value = 6.28 * DistanceT.Value * SouthT.Value
        SouthWestTT.Value = 6.28 * DistanceT.Value * SouthWestT.Value
        WestTT.Value = 6.28 * DistanceT.Value * WestT.Value
        NorthWestTT.Value = 6.28 * DistanceT.Value * NorthWestT.Value

        ' Each term is 0.5·a·b/√2, which is 0.5·a·b·sin 45°: the area of the triangle between two
        ' neighbouring rays 45° apart. The eight terms go round the compass and close from
        ' NorthWest back to North, so together they give the area of the octagon the values draw
        ' on a radar plot.
        TotalResistanceT = 0.5 * (NorthTT.Value * (NorthEastTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (NorthEastTT.Value * (EastTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (EastTT.Value * (SouthEastTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (SouthEastTT.Value * (SouthTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (SouthTT.Value * (SouthWestTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (SouthWestTT.Value * (WestTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (WestTT.Value * (NorthWestTT.Value / Sqrt(2)))
        TotalResistanceT = TotalResistanceT + 0.5 * (NorthWestTT.Value * (NorthTT.Value / Sqrt(2)))
        ' Scales the octagon area by the irregularity factor before the radius is taken.
        TotalResistanceT = TotalResistanceT * IrregularityT.Value

        ' Takes the radius of the circle whose area equals the scaled octagon area. For example,
        ' all eight values at 10 give 8 × 35.36 ≈ 282.8, and with factor 1 that is √(282.8 /
        ' 3.14159) ≈ 9.49.
        ResistanceTT.Value = Math.Sqrt(TotalResistanceT / 3.14159265)

    End Sub

    ''' <summary>
    ''' Replaces the chart contents with one series of the eight scaled values, in the same
    ''' clockwise order from North used by the area sum. It needs a selected row in
    ''' DirectionDataGridIP, because SelectedRows(0) raises an exception when nothing is selected.
    ''' </summary>
    Private Sub AddPoinToGraph()
        eDChart.Series.Clear()
        Dim eDSeries As New System.Windows.Forms.DataVisualization.Charting.Series
        eDSeries.Name = DirectionDataGridIP.SelectedRows(0).Cells("DistanceGT").Value & " Mtr."
        eDSeries.Points.Add(New Double() {NorthTT.Value})
        eDSeries.Points.Add(New Double() {NorthEastTT.Value})
        eDSeries.Points.Add(New Double() {EastTT.Value})
        eDSeries.Points.Add(New Double() {SouthEastTT.Value})
        eDSeries.Points.Add(New Double() {SouthTT.Value})
        eDSeries.Points.Add(New Double() {SouthWestTT.Value})
        eDSeries.Points.Add(New Double() {WestTT.Value})
        eDSeries.Points.Add(New Double() {NorthWestTT.Value})
        eDChart.Series.Add(eDSeries)
        ' The series is looked up by the name just given to it, so the chart type is set on the
        ' series that was added.
        eDChart.Series(eDSeries.Name).ChartType = SeriesChartType.Radar
    End Sub
#End Region

#Region "Calculation Records"

    ''' <summary>
    ''' Fills one table row from the project text boxes and input-grid row eDi. The column names
    ''' here must match the ones read back in eDOpenProjectParameters exactly, including the
    ''' lowercase "East input".
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow, ByVal eDi As Integer)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Distance") = DirectionDataGridIP.Rows(eDi).Cells("DistanceGT").Value
        eDRow("North Input") = DirectionDataGridIP.Rows(eDi).Cells("NorthIGT").Value
        eDRow("North") = DirectionDataGridIP.Rows(eDi).Cells("NorthGT").Value
        eDRow("South Input") = DirectionDataGridIP.Rows(eDi).Cells("SouthIGT").Value
        eDRow("South") = DirectionDataGridIP.Rows(eDi).Cells("SouthGT").Value
        eDRow("East input") = DirectionDataGridIP.Rows(eDi).Cells("EastIGT").Value
        eDRow("East") = DirectionDataGridIP.Rows(eDi).Cells("EastGT").Value
        eDRow("West Input") = DirectionDataGridIP.Rows(eDi).Cells("WestIGT").Value
        eDRow("West") = DirectionDataGridIP.Rows(eDi).Cells("WestGT").Value
        eDRow("North East Input") = DirectionDataGridIP.Rows(eDi).Cells("NorthEastIGT").Value
        eDRow("North East") = DirectionDataGridIP.Rows(eDi).Cells("NorthEastGT").Value
        eDRow("North West Input") = DirectionDataGridIP.Rows(eDi).Cells("NorthWestIGT").Value
        eDRow("North West") = DirectionDataGridIP.Rows(eDi).Cells("NorthWestGT").Value
        eDRow("South East Input") = DirectionDataGridIP.Rows(eDi).Cells("SouthEastIGT").Value
        eDRow("South East") = DirectionDataGridIP.Rows(eDi).Cells("SouthEastGT").Value
        eDRow("South West Input") = DirectionDataGridIP.Rows(eDi).Cells("SouthWestIGT").Value
        eDRow("South West") = DirectionDataGridIP.Rows(eDi).Cells("SouthWestGT").Value
        eDRow("Irregularity Factor") = DirectionDataGridIP.Rows(eDi).Cells("IrregularityFactorGT").Value
        eDRow("Resistance") = DirectionDataGridIP.Rows(eDi).Cells("AvrgResistanceGT").Value
        ' The same form-level average is written into every row of a design, so all rows saved
        ' together carry one identical value.
        eDRow("Average Value of Resistance") = AveragrResistanceTT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverses eDSaveProjectParameters for one stored row and appends one input-grid row per call.
    ''' The project fields are overwritten on each call, so the last row read decides them. The
    ''' stored average is not read back; ResultB_Click recomputes it from the grid.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        DirectionDataGridIP.Rows.Add()
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("DistanceGT").Value = eDRow("Distance")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthIGT").Value = eDRow("North Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthGT").Value = eDRow("North")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthIGT").Value = eDRow("South Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthGT").Value = eDRow("South")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("EastIGT").Value = eDRow("East input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("EastGT").Value = eDRow("East")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("WestIGT").Value = eDRow("West Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("WestGT").Value = eDRow("West")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthEastIGT").Value = eDRow("North East Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthEastGT").Value = eDRow("North East")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthWestIGT").Value = eDRow("North West Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("NorthWestGT").Value = eDRow("North West")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthEastIGT").Value = eDRow("South East Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthEastGT").Value = eDRow("South East")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthWestIGT").Value = eDRow("South West Input")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("SouthWestGT").Value = eDRow("South West")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("IrregularityFactorGT").Value = eDRow("Irregularity Factor")
        DirectionDataGridIP.Rows(DirectionDataGridIP.Rows.Count - 1).Cells("AvrgResistanceGT").Value = eDRow("Resistance")
        ' Remarks is the only column checked for DBNull before being assigned to a text property.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub

    ''' <summary>
    ''' Refills the saved-designs grid with one line per distinct combination of design ID, project
    ''' name, revision number and revision date. Several stored rows of a single design therefore
    ''' collapse to one line.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        Dim eDi As Integer
        SavedDataGridT.Rows.Clear()


        ' DefaultView leaves out rows marked by Delete(), so designs removed during an overwrite
        ' drop out of this list.
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For eDi = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The row header shows a number that starts at 1.
            SavedDataGridT.Rows(eDi).HeaderCell.Value = Convert.ToString(eDi + 1)
            SavedDataGridT.Rows(eDi).Height = 20

            SavedDataGridT.Rows(eDi).Cells("ProjectName").Value = eDDataTable.Rows(eDi)("Project Name")
            SavedDataGridT.Rows(eDi).Cells("DesignID").Value = eDDataTable.Rows(eDi)("Design ID")
            SavedDataGridT.Rows(eDi).Cells("RevisionNo").Value = eDDataTable.Rows(eDi)("Revision No")
            SavedDataGridT.Rows(eDi).Cells("RevisionDate").Value = eDDataTable.Rows(eDi)("Revision Date")
        Next

    End Sub
#End Region

#Region "Save"

    ''' <summary>
    ''' Validates the project fields, resolves a clash with an existing design ID, then writes one
    ''' table row per input-grid row. With an empty input grid nothing is added, so an accepted
    ''' overwrite leaves that design with no rows.
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        Dim eDi As Integer
        Dim eDj As Integer

        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub

        ' Upper-casing before both the lookup and the save means IDs that differ only in letter
        ' case count as the same design.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Apostrophes are doubled for the Select filter syntax. For example, AB'C becomes the
        ' filter text 'AB''C'.
        If dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' All rows of the design are deleted, one per stored distance. Answering No leaves
                ' the table untouched and skips the save entirely.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                For eDj = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(eDj).Delete()
                Next
            Else
                Exit Sub
            End If
        Else
        End If

        For eDi = 0 To DirectionDataGridIP.Rows.Count - 1
            ' Rows.Add with no values appends a new row with column defaults straight away. It is
            ' then wrapped in a one-element array so the shared dradaRioRecordRow variable can
            ' hold it.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), eDi)
        Next

        ' Clears the unsaved marker set by ResultB_Click and tags the form as having changed data.
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the saved-designs list so that the new or replaced design shows up.
        eDProjectCalculationRetrieve()
    End Sub
#End Region

End Class
