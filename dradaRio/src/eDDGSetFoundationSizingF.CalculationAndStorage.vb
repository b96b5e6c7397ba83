' Sizes a foundation for a piece of equipment and stores each design as a row in the "DG Set
' Foundation Sizing" table of a shared dataset. Any edit on the input tab marks the form changed
' and locks the results and saved tabs. ResultB validates the inputs and converts them to pounds
' and feet. It takes the foundation weight as three times the equipment weight, then derives depth
' and bearing load and decides whether the design is permitted. Save and open move values between
' the form's controls and a DataRow found by Design ID. Both go through the form-level
' dradaRioRecordRow array.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports System.Drawing

Partial Public Class eDDGSetFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Widens a combo's drop-down so its longest item fits. It starts from the current
    ''' DropDownWidth, so the list only ever grows and never shrinks.
    ''' </summary>
    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles NatureofsoilT.DropDown, EquipmenWeightUnitT.DropDown, MinFoudationDepthUnitT.DropDown, FoundationUnitT.DropDown
        dradaRioComboBox = DirectCast(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Room for a scroll bar is added only when there are more items than MaxDropDownItems,
        ' since only then does the list scroll.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count <= dradaRioComboBox.MaxDropDownItems, 0, SystemInformation.VerticalScrollBarWidth)
        Dim dradaRioItem As Integer
        For dradaRioItem = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(dradaRioItem).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If (dradaRioComboWdth < dradaRioComboNewWidth) Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub

    Private Sub eDFormChangedEvents()
        ' Attaches eDFormChanged to each supported control type on the input tab. Calling this a
        ' second time would attach the handler again, and it would then run twice per edit.
        For Each dradaRioCheck In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf dradaRioCheck Is CheckBox Then
                AddHandler DirectCast(dradaRioCheck, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf dradaRioCheck Is RadioButton Then
                AddHandler DirectCast(dradaRioCheck, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf dradaRioCheck Is TextBox Then
                AddHandler DirectCast(dradaRioCheck, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf dradaRioCheck Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(dradaRioCheck, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf dradaRioCheck Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(dradaRioCheck, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Any input edit makes earlier results stale. ResultB is shown, "*" marks the form as
        ' unsaved, and both output tabs stay locked until ResultB recomputes.
        If Not ResultB.Visible Then ResultB.Visible = True
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultB.Click
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False

        ' If any listed input fails the check, the method stops with both tabs still disabled.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SoilBearingCapaT, MinFNDDepthT, FoundationWidthT, FoundationWeightT, FoundationTypeT, FoundationLengthT, EquipmentWeightT, EquipmentNameT) Then Exit Sub

        ' kG becomes pounds at 2.2046 lb per kG. Any other unit text is taken as already in
        ' pounds.
        If EquipmenWeightUnitT.Text = "kG" Then EquipmentWeightLBSTT.Value = EquipmentWeightT.Value * 2.2046 Else EquipmentWeightLBSTT.Value = EquipmentWeightT.Value

        If FoundationUnitT.Text = "Ft" Then
            FoundationLengthFtTT.Value = FoundationLengthT.Value
            FoundationWidthFtTT.Value = FoundationWidthT.Value
        Else
            FoundationLengthFtTT.Value = FoundationLengthT.Value * 3.2808
            FoundationWidthFtTT.Value = FoundationWidthT.Value * 3.2808
        End If

        ' "inch" converts to feet by 1/12. Any other unit is scaled by 0.0328084, which is feet
        ' per centimetre.
        If (MinFoudationDepthUnitT.Text = "inch") Then MinFNDDepthRequiredFtTT.Value = MinFNDDepthT.Value * 0.0833333 Else MinFNDDepthRequiredFtTT.Value = MinFNDDepthT.Value * 0.0328084

        EquipmenWeightUnitTT.Text = EquipmenWeightUnitT.Text
        FoundationUnitTT.Text = FoundationUnitT.Text
        MinFoudationDepthUnitTT.Text = MinFoudationDepthUnitT.Text

        ' Depth is three times the equipment weight divided by (FoundationWeightT × length ×
        ' width). Take 1000 kG, 2 m × 1 m and FoundationWeightT 150. That gives 2204.6 lb and
        ' 6.5616 × 3.2808 ft = 21.527 sq ft, so depth is 6613.8 / 3229.1 ≈ 2.05 ft.
        FoundationDepthTT.Value = ((EquipmentWeightLBSTT.Value * 3) / (FoundationWeightT.Value * FoundationLengthFtTT.Value * FoundationWidthFtTT.Value))
        FoundationWeightTT.Value = EquipmentWeightLBSTT.Value * 3
        ' Bearing load per square foot uses foundation plus equipment weight. With the numbers
        ' above, (6613.8 + 2204.6) / 21.527 ≈ 409.6, which is then compared with SoilBearingCapaT.
        LoadTT.Value = (FoundationWeightTT.Value + EquipmentWeightLBSTT.Value) / (FoundationLengthFtTT.Value * FoundationWidthFtTT.Value)

        ' Both comparisons are strict, so a load equal to the capacity or a depth equal to the
        ' minimum goes to the NO branch.
        If (LoadTT.Value < SoilBearingCapaT.Value And FoundationDepthTT.Value > MinFNDDepthRequiredFtTT.Value) Then
            DesignPermittedTT.WatermarkText = "YES"
            ' The "Ft" fields are overwritten in place with metres at 0.3048 m per foot. After a
            ' permitted design they hold metres, and those metre values are what
            ' eDSaveProjectParameters stores.
            FoundationLengthFtTT.Value = FoundationLengthFtTT.Value * 0.3048
            FoundationWidthFtTT.Value = FoundationWidthFtTT.Value * 0.3048
            FoundationDepthTT.Value = FoundationDepthTT.Value * 0.3048
            FoundationDimentionTT.Text = ""
            ' Each value is cut to one decimal place, so 1.2192 is shown as "1.2" and 12.192 as
            ' "12.1".
            FoundationDimentionTT.WatermarkText = (Int(FoundationLengthFtTT.Value * 10) / 10).ToString("0.0") & " x " & (Int(FoundationWidthFtTT.Value * 10) / 10).ToString("0.0") & " x " & (Int(FoundationDepthTT.Value * 10) / 10).ToString("0.0") & " Mtr."
        Else
            DesignPermittedTT.WatermarkText = "NO"
            ' This branch is taken when the computed depth is below the required minimum. It
            ' returns before the tabs are re-enabled.
            If (FoundationDepthTT.Value < MinFNDDepthRequiredFtTT.Value) Then
                FoundationDimentionTT.Value = 0
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Minimum Foundation Depth Is Sufficient", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            ElseIf (LoadTT.Value > SoilBearingCapaT.Value) Then
                FoundationDimentionTT.Value = 0
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Increase Foundation Dimension", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        End If

        ' The "*" stays because the result has not been saved yet; SaveB_Click clears it.
        Me.TextExtra = "*"
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        ' Index 1 switches to the results tab.
        eDTabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Copies inputs and computed outputs into the given row. Each key must match a column name in
    ''' the table. The dimension and the permitted flag are taken from WatermarkText, because that
    ''' is where ResultB_Click writes them.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' Version number and date are stored with each design but are not read back by
        ' eDOpenProjectParameters.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Equipment Name") = EquipmentNameT.Text
        eDRow("Equipment Weight") = EquipmentWeightT.Value
        eDRow("Equipment Weight Unit") = EquipmenWeightUnitT.Text
        eDRow("Nature of Soil") = NatureofsoilT.Text
        eDRow("Soil Bearing Capacity") = SoilBearingCapaT.Value
        eDRow("Foundation Type") = FoundationTypeT.Text
        eDRow("Foundation Length") = FoundationLengthT.Value
        eDRow("Foundation Unit") = FoundationUnitT.Text
        eDRow("Foundation Width") = FoundationWidthT.Value
        eDRow("Min Foundation Depth") = MinFNDDepthT.Value
        eDRow("Min Foundation Depth Unit") = MinFoudationDepthUnitT.Text
        eDRow("Foundation Weight") = FoundationWeightT.Value
        eDRow("Equipment Weight LBS") = EquipmentWeightLBSTT.Value
        eDRow("Foundation Depth") = FoundationDepthTT.Value
        eDRow("Minimum Foundation Depth Required") = MinFNDDepthRequiredFtTT.Value
        eDRow("Load") = LoadTT.Value
        eDRow("Foundation Dimension") = FoundationDimentionTT.WatermarkText
        eDRow("Design Suggestion") = DesignPermittedTT.WatermarkText
        eDRow("Remarks") = RemarksT.Text
    End Sub


    ''' <summary>
    ''' The reverse of eDSaveProjectParameters. Computed outputs are restored as stored, so the
    ''' results tab can show them without recalculating.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        EquipmentNameT.Text = eDRow("Equipment Name")
        EquipmentWeightT.Value = eDRow("Equipment Weight")
        EquipmenWeightUnitT.Text = eDRow("Equipment Weight Unit")
        NatureofsoilT.Text = eDRow("Nature of Soil")
        SoilBearingCapaT.Value = eDRow("Soil Bearing Capacity")
        FoundationTypeT.Text = eDRow("Foundation Type")
        FoundationLengthT.Value = eDRow("Foundation Length")
        FoundationUnitT.Text = eDRow("Foundation Unit")
        FoundationWidthT.Value = eDRow("Foundation Width")
        MinFNDDepthT.Value = eDRow("Min Foundation Depth")
        MinFoudationDepthUnitT.Text = eDRow("Min Foundation Depth Unit")

        FoundationWeightT.Value = eDRow("Foundation Weight")
        EquipmentWeightLBSTT.Value = eDRow("Equipment Weight LBS")
        FoundationDepthTT.Value = eDRow("Foundation Depth")
        MinFNDDepthRequiredFtTT.Value = eDRow("Minimum Foundation Depth Required")
        LoadTT.Value = eDRow("Load")
        FoundationDimentionTT.WatermarkText = eDRow("Foundation Dimension")
        DesignPermittedTT.WatermarkText = eDRow("Design Suggestion")
        ' Only Remarks is guarded against DBNull. Every other column is assigned as stored.
        If IsDBNull(eDRow("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow("Remarks")
    End Sub

    ''' <summary>
    ''' Rebuilds the saved-designs grid from scratch. Clearing it first keeps each grid row index
    ''' equal to its row index in eDDataTable.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing")
            ' ToTable(True, ...) keeps only distinct combinations of these four columns, so
            ' identical rows appear once.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
            For dradaRioRowIndex As Integer = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' Row headers are numbered from 1.
                SavedDataGridT.Rows(dradaRioRowIndex).HeaderCell.Value = Convert.ToString(dradaRioRowIndex + 1)
                SavedDataGridT.Rows(dradaRioRowIndex).Height = 20
                SavedDataGridT.Rows(dradaRioRowIndex).Cells("ProjectName").Value = eDDataTable.Rows(dradaRioRowIndex).Item("Project Name")
                SavedDataGridT.Rows(dradaRioRowIndex).Cells("DesignID").Value = eDDataTable.Rows(dradaRioRowIndex).Item("Design ID")
                SavedDataGridT.Rows(dradaRioRowIndex).Cells("RevisionNo").Value = eDDataTable.Rows(dradaRioRowIndex).Item("Revision No")
                SavedDataGridT.Rows(dradaRioRowIndex).Cells("RevisionDate").Value = eDDataTable.Rows(dradaRioRowIndex).Item("Revision Date")
            Next
        End With
    End Sub


    Private Sub SaveB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then Exit Sub
        ' Design IDs are uppercased before lookup and storage. The existence check and the stored
        ' key therefore compare in upper case.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the ID can sit inside the quoted filter expression of
        ' DataTable.Select.
        If dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Select returns every matching row, but only the first one is overwritten below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' The new row is wrapped in a one-element array so both paths can write through
            ' dradaRioRecordRow(0).
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Rows.Add}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        ' Tag is set to "Data Modified" so code outside this file can read it.
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The grid is refreshed so a new or renamed design appears in the saved list.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenB.Click

        ' The check uses SelectedRows, but the record below is found through CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The lookup uses the same quote-doubling filter as SaveB_Click. If no row matches,
        ' nothing is loaded, but the form still switches tabs and enables them.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        Me.TextExtra = ""
        ' Index 0 returns to the input tab so the loaded inputs are shown.
        eDTabControl.SelectedIndex = 0
        ' Setting input values above can raise eDFormChanged, which disables these tabs. They are
        ' re-enabled only after the load so the stored results stay reachable.
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

End Class
