' Transformer loss capitalisation: the inputs on InputTabT give per-kilowatt capitalised costs for
' iron, copper and auxiliary loss, and ResultB_Click applies them to each candidate transformer
' row in LoadDataGT. SaveB_Click writes one row per transformer into the shared "Transformer
' Losses Capitalization" table, repeating the project header in each row, and OpenB_Click rebuilds
' the form from those rows by Design ID. Me.TextExtra set to "*" marks unsaved changes for
' FormClosing. SavedTabT is enabled only after a calculation or an open and is disabled again by
' any input edit. Me.Tag reports how the form was closed.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data
Imports Crainiate
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows
Imports System.Data.OleDb
Imports dradaRio.dradaRioGlobals
Imports ComponentFactory
Imports eDGridViewFilterControl.eDDataGridViewFilterControl
Imports System.Runtime.InteropServices

Partial Public Class eDTransformerLossCapitalisationF
  Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

  Private Sub eDTransformerLossCapitalisationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.Text = "dradaRio - Transformer Loss Capitalisation (" + dradaRioProjectName + ")"
    ' A "Tools ShortCut" launch hides the saved and retrieve tabs and shows eDSaveProject instead;
    ' any other launch does the reverse.
    If eDMainF.AccessibleName = "Tools ShortCut" Then
      SavedTabT.Visible = False
      eDSaveProject.Visible = True
      RetrieveTabT.Visible = False
    Else
      SavedTabT.Visible = True
      eDSaveProject.Visible = False
      RetrieveTabT.Visible = True
    End If
    eDTabControl.SelectedIndex = 0
    ProjectNameT.Text = dradaRioProjectName
    DesignByT.Text = eDMainF.eDSBUser.Text
    RevisionDateT.Text = Date.Today
    RevisionNoT.SelectedIndex = 0
    ' Fills the saved-calculations grid before the tab captions and images are styled below.
    eDProjectCalculationRetrieve()
    'Setting Form To Icon  View
    If eDMainF.eDTabControlTextT.Text = "Icon" Then
      Me.InputTabT.Text = ""
      Me.RetrieveTabT.Text = ""
      Me.SavedTabT.Text = ""
      Me.ResultB.Text = ""
      Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
      Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
      Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
      Me.ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
    ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
      Me.InputTabT.Text = Me.InputTabT.ToolTipBody
      Me.RetrieveTabT.Text = Me.RetrieveTabT.ToolTipBody
      Me.SavedTabT.Text = Me.SavedTabT.ToolTipBody
      Me.ResultB.Text = Me.ResultB.ToolTipBody
      Me.InputTabT.ImageSmall = Nothing
      Me.RetrieveTabT.ImageSmall = Nothing
      Me.SavedTabT.ImageSmall = Nothing
      Me.ResultB.Image = Nothing
    End If
    SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
    ' Saving stays unavailable until ResultB_Click has produced results.
    SavedTabT.Enabled = False
    ''SuperTooltip
    If eDMainF.eDKRGBShowToolTip.Checked = True Then
      eDSuperTooltip.Enabled = True
    Else
      eDSuperTooltip.Enabled = False
    End If
    ' Both markers start empty: no unsaved edits and no close outcome yet.
    Me.Tag = ""
    Me.TextExtra = ""
    ' Change handlers are attached only now, after the defaults above are written, so those
    ' assignments cannot mark the form modified.
    eDFormChangedEvents()
    dradaRioLibraryTableClearFilter()
    'LoadDataGrid
    dradaRioDataGridViewSetup(TRDataGrid, dradaRioLibraryDataSet.Tables("Transformer Data Distribution"))
    AddHandler LoadDataGT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
    AddHandler LoadDataGT.Paint, AddressOf dradaRioDGVNoData
    ' LoadDetailsG is moved into the shared pop-up form, which is then set up as a transformer
    ' picker with filter and column-chooser buttons.
    eDPopUpForm.Controls.Add(LoadDetailsG)
    LoadDetailsG.Dock = DockStyle.Fill
    eDPopUpForm.Text = eDPopUpForm.Text + "Select Configurations"
    eDPopUpForm.Size = New Size(605, 350)
    eDPopUpForm.eDMaxB.Visible = False
    eDPopUpForm.eDFilterB.Visible = True
    eDPopUpForm.eDColumnsB.Visible = True
    AddHandler eDPopUpForm.eDFilterB.Click, AddressOf eDClearFilterB_Click
    AddHandler eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
    dradaRioAddColumnName(TRDataGrid, eDPopUpForm.eDColumnNameCM, "Transformer Data Distribution")
    Me.Focus()
  End Sub

  Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
    ' The tooltip is turned on when the button reads Unchecked and off otherwise.
    If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
      eDSuperTooltip.Enabled = True
    Else
      eDSuperTooltip.Enabled = False
    End If
  End Sub

  Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
    ' Opens the support help file at the topic named after this form.
    Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
  End Sub

  Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
    If e.KeyChar = ChrW(27) Then Call Me.Close()
  End Sub

  Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
    ' ResultB is shown only on the input tab; the other listed tabs hide it.
    If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
      Me.ResultB.Visible = False
    ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
      Me.ResultB.Visible = True
    ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
      Me.ResultB.Visible = False
    ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
      Me.ResultB.Visible = False
    End If
  End Sub

  Private Sub eDTransformerLossCapitalisationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    ' An unsaved change asks before closing: Yes closes and tags "Close Without Saving", No
    ' cancels the close and tags "Wait for Saving". Without pending edits the tag becomes
    ' "Modified" if SaveB_Click ran this session, else "Not Modified".
    If Me.TextExtra = "*" Then 'Data Modified But Not Saved!!!
      If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
        Me.Tag = "Close Without Saving"
      Else
        e.Cancel = True
        Me.Tag = "Wait for Saving"
      End If
    Else
      If Me.Tag = "Data Modified" Then
        Me.Tag = "Modified"
      Else
        Me.Tag = "Not Modified"
      End If
    End If
  End Sub

  Private Sub eDItemChecked(Sender As Object, e As ToolStripItemClickedEventArgs)
    Dim eDMenuItem As ToolStripMenuItem = DirectCast(e.ClickedItem, ToolStripMenuItem)
    ' A menu item that is checked at click time hides its column in TRDataGrid; an unchecked item
    ' shows it. The item text must match a column name.
    If eDMenuItem.Checked Then
      TRDataGrid.Columns(eDMenuItem.Text).Visible = False
    Else
      TRDataGrid.Columns(eDMenuItem.Text).Visible = True
    End If
  End Sub

  Private Sub eDClearFilterB_Click(sender As Object, e As EventArgs)
    ' Clears the grid's filter and the table view's RowFilter, so both the grid and the shared
    ' library table are unfiltered again.
    TRDataGrid.ClearFilter(True, Nothing)
    dradaRioLibraryDataSet.Tables("Transformer Data Distribution").DefaultView.RowFilter = String.Empty
  End Sub

  Private Sub eDFormChangedEvents()
    ' Walks every child control of the input tab and wires whichever change event that control
    ' type offers to eDFormChanged. Controls of other types are left unwatched.
    For Each eDInputControl As Control In dradaRioPopulateChildControlList(Me.InputTabT)
      If TypeOf eDInputControl Is CheckBox Then
        AddHandler DirectCast(eDInputControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
      ElseIf TypeOf eDInputControl Is RadioButton Then
        AddHandler DirectCast(eDInputControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
      ElseIf TypeOf eDInputControl Is TextBox Then
        AddHandler DirectCast(eDInputControl, TextBox).TextChanged, AddressOf eDFormChanged
      ElseIf TypeOf eDInputControl Is DevComponents.Editors.DoubleInput Then
        AddHandler DirectCast(eDInputControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
      ElseIf TypeOf eDInputControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
        ' Uses SelectionChangeCommitted, which fires only on user selection, so combo values set
        ' from code do not mark the form modified.
        AddHandler DirectCast(eDInputControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
      End If
    Next
  End Sub

  'Form Changed Events
  Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
    ' Any input edit makes the result button available, flags unsaved data and disables saving, so
    ' results must be recalculated before they can be stored.
    If Me.ResultB.Visible = False Then
      Me.ResultB.Visible = True
    End If
    Me.TextExtra = "*"
    Me.SavedTabT.Enabled = False
  End Sub

  Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
    Dim c As Integer
    Dim Capacity, eDIronLoss, eDCuLoss, AuxLoss, QPrice As Double
    Me.SavedTabT.Enabled = False
    ' Stops without touching results if any required input is empty.
    If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", UnitRateT, TransformerRatingT, RateofinterestT, OperatingHourPerYearT, LoadFactorT, ExpectedLifeT) = False Then Exit Sub
    ' Factor1 is the compound growth (1+r)^n; Factor2 = (Factor1-1)/(r*Factor1) is the
    ' present-worth factor of a yearly cost over n years. Example: r=10%, n=2 gives Factor1 = 1.21
    ' and Factor2 = 0.21/0.121 ≈ 1.7355.
    Factor1T.Value = (1.0 + RateofinterestT.Value / 100.0) ^ ExpectedLifeT.Value
    Factor2T.Value = ((Factor1T.Value - 1.0) / ((RateofinterestT.Value / 100.0) * Factor1T.Value))
    ' Alf = 0.2*LF + 0.8*LF², so 50% load factor gives 0.1 + 0.2 = 0.3.
    AlfT.Value = (0.2 * (LoadFactorT.Value / 100.0) + 0.8 * _
    (LoadFactorT.Value / 100.0) * (LoadFactorT.Value / 100.0))
    ' Cost per kW of iron loss = hours × unit rate × Factor2, e.g. 8760 × 5 × 1.7355 ≈ 76,016.
    ' Copper loss is scaled by Alf (≈22,805) and auxiliary loss by 0.4 (≈30,406).
    CapCostIronLossT.Value = OperatingHourPerYearT.Value * (UnitRateT.Value) * Factor2T.Value
    CapCostCuLossT.Value = CapCostIronLossT.Value * AlfT.Value
    CapCostAUXLossT.Value = CapCostIronLossT.Value * (0.4)
    ' Capitalised cost = quoted price + each loss × its rate. Example: price 100,000 with iron 2,
    ' copper 10 and aux 1 kW gives ≈ 100,000 + 152,033 + 228,050 + 30,406 ≈ 510,490.
    For c = 0 To LoadDataGT.Rows.Count - 1 Step 1
      eDIronLoss = CDbl(LoadDataGT.Rows(c).Cells("IronLossGT").Value)
      eDCuLoss = CDbl(LoadDataGT.Rows(c).Cells("CULossGT").Value)
      AuxLoss = CDbl(LoadDataGT.Rows(c).Cells("AuxLossGT").Value)
      QPrice = CDbl(LoadDataGT.Rows(c).Cells("QuotedPriceGT").Value)
      LoadDataGT.Rows(c).Cells("CapCostGT").Value = QPrice + (eDIronLoss * CapCostIronLossT.Value) + (eDCuLoss * CapCostCuLossT.Value) + (AuxLoss * CapCostAUXLossT.Value)
    Next c
    ' A fresh result counts as unsaved, and only now is the save tab enabled.
    Me.TextExtra = "*" 'Data Modified But Not Saved...
    Me.SavedTabT.Enabled = True
  End Sub

  ''' <summary>
  ''' Fills one table row: the project header and inputs, then the transformer in grid row eDi.
  ''' SaveB_Click calls this once per grid row, so every row carries the same header.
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
    eDRow("Transformer Rating") = TransformerRatingT.Value
    eDRow("Operating Hours/Year") = OperatingHourPerYearT.Value
    eDRow("Expected Life of Transformer") = ExpectedLifeT.Text
    eDRow("Electricity Charges") = UnitRateT.Value
    eDRow("Rate of Interest") = RateofinterestT.Value
    eDRow("Load Factor") = LoadFactorT.Value
    eDRow("Capitalized Cost  of Iron Loss") = CapCostIronLossT.Value
    eDRow("Capitalized Cost  of CU Loss") = CapCostCuLossT.Value
    eDRow("Capitalized Cost  of AUX Loss") = CapCostAUXLossT.Value
    eDRow("Factor1") = Factor1T.Value
    eDRow("Factor2") = Factor2T.Value
    eDRow("Factor3") = Factor1T.Value

    ' The grid column names must match those used by ResultB_Click, or the cell lookup fails.
    eDRow("Transformer ID") = LoadDataGT.Rows(eDi).Cells("TrIDGT").Value
    eDRow("Iron Loss (kW)") = LoadDataGT.Rows(eDi).Cells("IronLossGT").Value
    eDRow("Cu Loss (kW)") = LoadDataGT.Rows(eDi).Cells("CULossGT").Value
    eDRow("Aux Loss (kW)") = LoadDataGT.Rows(eDi).Cells("AUXLossGT").Value
    eDRow("Quoted Price (Rs)") = LoadDataGT.Rows(eDi).Cells("QuotedPriceGT").Value
    eDRow("Capitalised Cost (Rs)") = LoadDataGT.Rows(eDi).Cells("CapCostGT").Value
    eDRow("Remarks") = RemarksT.Text
  End Sub

  ''' <summary>
  ''' Loads one saved row. Header fields are rewritten on every call, so after OpenB_Click's loop
  ''' the last row's values remain, while each call appends one transformer row to LoadDataGT.
  ''' </summary>
  Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
    ProjectNameT.Text = eDRow("Project Name")
    DesignIDT.Text = eDRow("Design ID")
    RevisionNoT.Text = eDRow("Revision No")
    RevisionDateT.Text = eDRow("Revision Date")
    DesignByT.Text = eDRow("Design By")
    EquipmentIDT.Text = eDRow("Equipment ID")
    TransformerRatingT.Value = eDRow("Transformer Rating")
    OperatingHourPerYearT.Value = eDRow("Operating Hours/Year")
    ExpectedLifeT.Value = eDRow("Expected Life of Transformer")
    UnitRateT.Value = eDRow("Electricity Charges")
    RateofinterestT.Value = eDRow("Rate of Interest")
    LoadFactorT.Value = eDRow("Load Factor")
    CapCostIronLossT.Value = eDRow("Capitalized Cost  of Iron Loss")
    CapCostCuLossT.Value = eDRow("Capitalized Cost  of CU Loss")
    CapCostAUXLossT.Value = eDRow("Capitalized Cost  of AUX Loss")
    Factor1T.Value = eDRow("Factor1")
    Factor2T.Value = eDRow("Factor2")
    Factor1T.Value = eDRow("Factor3")
    'LoadDataGrid
    LoadDataGT.Rows.Add()
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("TrIDGT").Value = eDRow("Transformer ID")
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("IronLossGT").Value = eDRow("Iron Loss (kW)")
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("CULossGT").Value = eDRow("Cu Loss (kW)")
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("AUXLossGT").Value = eDRow("Aux Loss (kW)")
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("QuotedPriceGT").Value = eDRow("Quoted Price (Rs)")
    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("CapCostGT").Value = eDRow("Capitalised Cost (Rs)")
    ' Remarks may be stored as DBNull, which cannot be assigned to Text, so it becomes an empty
    ' string.
    If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
      RemarksT.Text = ""
    Else
      RemarksT.Text = eDRow("Remarks")
    End If
  End Sub

  Private Sub eDProjectCalculationRetrieve()
    ' The table holds one row per transformer; the distinct view keeps one entry per Design ID,
    ' project, revision number and date combination.
    SavedDataGridT.Rows.Clear()
    'Distinct Rows With Selected Columns
    eDProjectData = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").DefaultView.ToTable(True, "Design ID", "Project Name",
                                                                   "Revision No", "Revision Date")
    For i As Integer = 0 To eDProjectData.Rows.Count - 1 Step 1
      SavedDataGridT.Rows.Add()
      ' The row header shows a 1-based serial number.
      SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString(i + 1)
      SavedDataGridT.Rows(i).Height = 20
      SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDProjectData.Rows(i)("Project Name")
      SavedDataGridT.Rows(i).Cells("DesignID").Value = eDProjectData.Rows(i)("Design ID")
      SavedDataGridT.Rows(i).Cells("RevisionNo").Value = eDProjectData.Rows(i)("Revision No")
      SavedDataGridT.Rows(i).Cells("RevisionDate").Value = eDProjectData.Rows(i)("Revision Date")
    Next
  End Sub

  Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
    Dim i, k As Integer
    ' All project header fields must be filled. The Design ID is upper-cased before it is stored
    ' and looked up.
    If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
    DesignIDT.Text = DesignIDT.Text.ToUpper
    ' Apostrophes are doubled so the Design ID stays a valid quoted literal in the row filter
    ' expression.
    If dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'").Length > 0 Then
      If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" + DesignIDT.Text + "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                   "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
        'Remove Existing Rows
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'")
        ' On confirmation every row with this Design ID is deleted before the new rows go in, so
        ' an overwrite replaces the whole earlier set.
        For i = 0 To dradaRioRecordRow.Length - 1 Step 1
          dradaRioRecordRow(i).Delete()
        Next
      Else
        ' Declining the overwrite leaves the table and the form untouched.
        Exit Sub
      End If
    End If
    'SaveA
    For k = 0 To LoadDataGT.Rows.Count - 1
      ' DataRowCollection.Add with no values creates and appends a row with default values, which
      ' is then filled in place.
      dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Rows.Add()}
      eDSaveProjectParameters(dradaRioRecordRow(0), k)
    Next
    Me.TextExtra = ""
    ' Clears the unsaved marker and tags the form so FormClosing reports "Modified".
    Me.Tag = "Data Modified"
    dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    ' Refreshes the saved grid so a new or overwritten Design ID appears.
    eDProjectCalculationRetrieve()
  End Sub

  Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
    Dim i As Integer
    ' Needs a selected row, but the Design ID is taken from CurrentRow.
    If SavedDataGridT.SelectedRows.Count <= 0 Then
      dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
      Exit Sub
    End If
    'Retieve Project Data
    LoadDataGT.Rows.Clear()
    ' Matches on Design ID only, so all stored transformer rows for that ID are loaded into the
    ' grid.
    dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
    For i = 0 To dradaRioRecordRow.Count - 1 Step 1
      eDOpenProjectParameters(dradaRioRecordRow(i))
    Next
    ' Writing values into the input controls fires the change handlers, which set "*" and disable
    ' saving; both are reset here so an opened calculation counts as saved and can be saved again.
    Me.TextExtra = ""
    eDTabControl.SelectedIndex = 0
    SavedTabT.Enabled = True
  End Sub

End Class
