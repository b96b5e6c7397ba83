' Works out the weight of earthing conductors and structural members from library tables, collects
' them as rows of a member grid, totals them, and saves or reopens the rows under a Design ID in
' the "Earthing Conductor Costing" table. Calculate reads the shape, material, designation, length
' and quantity controls, looks up the matching library row and writes WeightT and GrossWeightT.
' SGAdd_Click copies those controls into a new grid row, and ResultB_Click sums the grid into
' TotalWeightT. Saving writes one table row per grid row, each repeating the project fields and
' the total; opening reverses this. eDCalculateFailed carries Calculate's outcome to its callers.
Imports System
Imports System.Data
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System.Math
Imports DevComponents.Editors
Imports Microsoft.VisualBasic
Partial Public Class eDCostCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Reset to False at the start of every Calculate and set to True only when a recognised shape
    ''' has no matching library row; SGAdd_Click reads it right after calling Calculate.
    ''' </summary>
    Private eDCalculateFailed As Boolean

    ''' <summary>
    ''' Calculate runs first so that WeightT and GrossWeightT match the current inputs before they
    ''' are copied. Each cell is written on the last grid row, which is the one Rows.Add has just
    ''' appended.
    ''' </summary>
    Private Sub SGAdd_Click(sender As Object, e As EventArgs) Handles SGAdd.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {ShapeT, MaterialT, DesignationT, LengthT, QtyT}) Then Exit Sub

        Calculate()
        If eDCalculateFailed Then Exit Sub

        eMemberDataGrid.Rows.Add()
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SShapeGT").Value = ShapeT.SelectedItem.ToString
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SMaterialGT").Value = MaterialT.SelectedItem.ToString
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SDesignationGT").Value = DesignationT.SelectedItem.ToString
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SLengthGT").Value = LengthT.Value
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SQtyGT").Value = QtyT.Value
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SWeightGT").Value = WeightT.Value
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SDensityGT").Value = DensityT.Value
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SGrossWeightGT").Value = GrossWeightT.Value
    End Sub

    ''' <summary>
    ''' Only the first selected row is removed, and only after the user answers Yes.
    ''' </summary>
    Private Sub SGDelete_Click(sender As Object, e As EventArgs) Handles SGDelete.Click
        If eMemberDataGrid.SelectedRows.Count <= 0 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Data?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            eMemberDataGrid.Rows.RemoveAt(eMemberDataGrid.SelectedRows(0).Index)
        End If
    End Sub

    ''' <summary>
    ''' Quantity is not among the checked controls, so a zero QtyT still lets Calculate run and
    ''' gives a gross weight of zero.
    ''' </summary>
    Private Sub DesignationT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DesignationT.SelectionChangeCommitted
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {ShapeT, MaterialT, LengthT}) Then Exit Sub
        Calculate()
    End Sub

    ''' <summary>
    ''' One handler serves both LengthT and QtyT; sender is late bound, so .value is resolved at run
    ''' time. A zero value skips recalculation and leaves the previous result on screen.
    ''' </summary>
    Private Sub LengthT_ValueChanged(sender As Object, e As EventArgs) Handles LengthT.ValueChanged, QtyT.ValueChanged
        If sender.value = 0 Then Exit Sub
        Calculate()
    End Sub
    ''' <summary>
    ''' Each shape block runs Select twice, once to test for a match and once to fetch it, and only
    ''' row 0 of the result is used. Shapes other than the five tested leave WeightT, GrossWeightT
    ''' and the failure flag unchanged. In every branch, gross weight = weight per metre × quantity
    ''' × length.
    ''' </summary>
    Private Sub Calculate()
        eDCalculateFailed = False
        If ShapeT.Text = "STRIP" Or ShapeT.Text = "WIRE" Or ShapeT.Text = "ROD" Then
            ' The shape and designation are joined into the filter text as they stand.
            If dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & ShapeT.Text & "' And [Conductor size]='" & DesignationT.Text & "'").Length > 0 Then
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & ShapeT.Text & "' And [Conductor size]='" & DesignationT.Text & "'")
                ' The library gives cross-section in square millimetres, and 0.000001 converts it
                ' to square metres before it is multiplied by DensityT. For example, 100 sq mm
                ' with density 7850 gives 100 × 0.000001 × 7850 = 0.785 per metre; with quantity 2
                ' and length 10, the gross weight is 0.785 × 2 × 10 = 15.7.
                WeightT.Value = dradaRioRecordRow(0)("Cross Section Area (sq mm)") * 0.000001 * DensityT.Value
                GrossWeightT.Value = (WeightT.Value * QtyT.Value * LengthT.Value)
            Else
                eDCalculateFailed = True
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "STRIP/WIRE/ROD Library Data Not Available!!! ", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        ' The library holds steel weight per metre, and other materials scale it by a density
        ' ratio over 7850. For example, 10 kG/m steel becomes 10 × 2710 / 7850 ≈ 3.452 for AL and
        ' 10 × 8940 / 7850 ≈ 11.389 for CU. DensityT is not used here. A material outside the
        ' three cases keeps the old WeightT, but the gross weight is still recomputed from it.
        If ShapeT.Text = "ANGLE" Then
            If dradaRioLibraryDataSet.Tables("Structure-Angle").Select("[Designation]='" & DesignationT.Text & "'").Length > 0 Then
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Structure-Angle").Select("[Designation]='" & DesignationT.Text & "'")
                Select Case MaterialT.Text
                    Case "STEEL"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)")
                    Case "AL"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 2710 / 7850
                    Case "CU"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 8940 / 7850
                End Select
                GrossWeightT.Value = (WeightT.Value * QtyT.Value * LengthT.Value)
            Else
                eDCalculateFailed = True
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "ANGLE - Library Data Not Available!!! ", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
        ' Uses the same lookup and material scaling as ANGLE, but on the beam table.
        If ShapeT.Text = "BEAM" Then
            If dradaRioLibraryDataSet.Tables("Structure-Beam").Select("[Designation]='" & DesignationT.Text & "'").Length > 0 Then
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Structure-Beam").Select("[Designation]='" & DesignationT.Text & "'")
                Select Case MaterialT.Text
                    Case "STEEL"
                        WeightT.Value = Convert.ToDouble(dradaRioRecordRow(0)("Weight per Metre (kG)"))
                    Case "AL"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 2710 / 7850
                    Case "CU"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 8940 / 7850
                End Select
                GrossWeightT.Value = (WeightT.Value * QtyT.Value * LengthT.Value)
            Else
                eDCalculateFailed = True
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "BEAM - Library Data Not Available!!! ", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
        ' Uses the same lookup and material scaling as ANGLE, on the channel table. Because this
        ' is the last block, the failure path needs no Exit Sub.
        If ShapeT.Text = "CHANNEL" Then
            If dradaRioLibraryDataSet.Tables("Structure-Channel").Select("[Designation]='" & DesignationT.Text & "'").Length > 0 Then
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Structure-Channel").Select("[Designation]='" & DesignationT.Text & "'")
                Select Case MaterialT.Text
                    Case "STEEL"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)")
                    Case "AL"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 2710 / 7850
                    Case "CU"
                        WeightT.Value = dradaRioRecordRow(0)("Weight per Metre (kG)") * 8940 / 7850
                End Select
                GrossWeightT.Value = (WeightT.Value * QtyT.Value * LengthT.Value)
            Else
                eDCalculateFailed = True
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "CHANNEL - Library Data Not Available!!! ", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Error)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recalculates the current inputs first, which may show the library error dialog. Then, if the
    ''' grid has rows, it rebuilds TotalWeightT from zero as the sum of every SGrossWeightGT cell.
    ''' Setting TextExtra to "*" is undone by SaveB_Click and OpenB_Click.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        Calculate()
        If eMemberDataGrid.RowCount <= 0 Then Exit Sub
        TotalWeightT.Value = 0
        For eDiR As Integer = 0 To eMemberDataGrid.RowCount - 1
            TotalWeightT.Value += eMemberDataGrid.Rows(eDiR).Cells("SGrossWeightGT").Value
        Next
        TextExtra = "*"
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Fills one table row from grid row eDi plus the project header fields, so every saved row
    ''' repeats the header and the total. Quantity is stored under "Rate", gross weight under "Cost"
    ''' and the total under "Total Cost". eDOpenProjectParameters reads these same columns, so names
    ''' changed here must change there too.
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

        eDRow("PEC Shape") = eMemberDataGrid.Rows(eDi).Cells("SShapeGT").Value
        eDRow("PEC Material") = eMemberDataGrid.Rows(eDi).Cells("SMaterialGT").Value
        eDRow("PEC Size") = eMemberDataGrid.Rows(eDi).Cells("SDesignationGT").Value
        eDRow("Length") = eMemberDataGrid.Rows(eDi).Cells("SLengthGT").Value
        eDRow("Rate") = eMemberDataGrid.Rows(eDi).Cells("SQtyGT").Value
        eDRow("Weight") = eMemberDataGrid.Rows(eDi).Cells("SWeightGT").Value
        eDRow("Density") = eMemberDataGrid.Rows(eDi).Cells("SDensityGT").Value
        eDRow("Cost") = eMemberDataGrid.Rows(eDi).Cells("SGrossWeightGT").Value
        eDRow("Total Cost") = TotalWeightT.Value

        eDRow("Remarks") = RemarksT.Text
    End Sub
    ''' <summary>
    ''' Called once per saved row. It appends one grid row each time and overwrites the header and
    ''' input controls, so after a multi-row open the inputs show the last row read. Only Remarks
    ''' goes through Convert.ToString, which turns DBNull into an empty string; the other columns
    ''' are assigned directly.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        eMemberDataGrid.Rows.Add()
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SShapeGT").Value = eDRow("PEC Shape")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SMaterialGT").Value = eDRow("PEC Material")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SDesignationGT").Value = eDRow("PEC Size")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SLengthGT").Value = eDRow("Length")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SQtyGT").Value = eDRow("Rate")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SWeightGT").Value = eDRow("Weight")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SDensityGT").Value = eDRow("Density")
        eMemberDataGrid.Rows(eMemberDataGrid.Rows.Count - 1).Cells("SGrossWeightGT").Value = eDRow("Cost")

        ShapeT.Text = eDRow("PEC Shape")
        MaterialT.Text = eDRow("PEC Material")
        DesignationT.Text = eDRow("PEC Size")
        LengthT.Value = eDRow("Length")
        QtyT.Value = eDRow("Rate")
        WeightT.Value = eDRow("Weight")
        DensityT.Value = eDRow("Density")
        GrossWeightT.Value = eDRow("Cost")

        TotalWeightT.Value = eDRow("Total Cost")

        RemarksT.Text = Convert.ToString(eDRow("Remarks"))
    End Sub
    ''' <summary>
    ''' ToTable(True, ...) keeps only distinct combinations of the four columns, so a design saved
    ''' as several member rows appears once in the list. Row headers are numbered from 1.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing")
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        End With
        For eDiR As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(eDiR).HeaderCell.Value = Convert.ToString(eDiR + 1)
            SavedDataGridT.Rows(eDiR).Height = 20
            SavedDataGridT.Rows(eDiR).Cells("ProjectName").Value = eDDataTable.Rows(eDiR).Item("Project Name")
            SavedDataGridT.Rows(eDiR).Cells("DesignID").Value = eDDataTable.Rows(eDiR).Item("Design ID")
            SavedDataGridT.Rows(eDiR).Cells("RevisionNo").Value = eDDataTable.Rows(eDiR).Item("Revision No")
            SavedDataGridT.Rows(eDiR).Cells("RevisionDate").Value = eDDataTable.Rows(eDiR).Item("Revision Date")
        Next
    End Sub

    ''' <summary>
    ''' Any existing rows with the same Design ID are replaced only after the user confirms;
    ''' otherwise the save is abandoned before anything is written.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", New Control() {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT}) Then Exit Sub

        ' The ID is upper-cased before the lookup, so the stored IDs and the duplicate check both
        ' use the upper-case form.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Apostrophes are doubled so that an ID containing a quote still forms a valid filter
        ' literal.
        If dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                ' Delete marks each old row; Select returns current rows, so these rows no longer
                ' match later lookups.
                For eDiR As Integer = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(eDiR).Delete()
                Next
            Else
                Exit Sub
            End If
        End If

        For eDi As Integer = 0 To eMemberDataGrid.Rows.Count - 1
            ' Rows.Add with no values appends a new default row and returns it. The row is wrapped
            ' in an array because dradaRioRecordRow is declared as a DataRow array.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Rows.Add}
            eDSaveProjectParameters(dradaRioRecordRow(0), eDi)
        Next
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!! ", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the saved-calculation list so the new or replaced design appears.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
        Else
            ' The ID is read from CurrentRow, not SelectedRows(0). Convert.ToString turns an empty
            ' cell into an empty string before the quotes are doubled.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' The member grid is cleared only when matching rows exist, so an ID with no rows
                ' leaves the current grid as it was.
                eMemberDataGrid.Rows.Clear()
                For eDi As Integer = 0 To dradaRioRecordRow.Count - 1
                    eDOpenProjectParameters(dradaRioRecordRow(eDi))
                Next
            End If
            TextExtra = ""
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
        End If
    End Sub


End Class
