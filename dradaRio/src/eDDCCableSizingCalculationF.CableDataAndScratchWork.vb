' Lets the user inspect, enter and store cable data for a DC cable sizing form. A selected row of
' the cable data grid is copied into a flyout of read-only fields. A toggle switches between
' library and custom data, and custom data is entered through a property grid dialog whose items
' are built from the columns of eDDataTable. Validated entries land as one row in eDDataTableTemp.
' Scratch work is saved as a one-row XML file and opened again by checking the stored table name
' before handing the row to eDOpenProjectParameters.
Imports System.Data.OleDb
Imports System.IO
Imports System.Xml
Imports ComponentFactory
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Docking
Imports eDGridViewFilterControl
Imports eDControlTreeView
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports eDCrypt
Imports Newtonsoft.Json
Imports eDAnimations
Imports eDPropertyGrid
Imports eDTreeColumnView


Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

   'dradaRio Data Table
   'dradaRio Data Table Temp
   'dradaRio List

#Region " DC Cable Sizing Calculation Designer Area "
#End Region

#Region " DC Cable Sizing Calculation Code Area "

  Private Sub MoreParaBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreParaBS.Click

    ' With no selected row nothing is filled and the flyout is not shown.
    If eDDCCableDataGDTT.SelectedRows.Count > 0 Then

      ' Only the first selected row is read, even when several rows are selected.
      With eDDCCableDataGDTT.SelectedRows.Item(0)

        ' A DBNull cell becomes an empty string for the watermark text fields and 0 for the
        ' numeric fields below, so a blank cell never reaches a control as DBNull.
        ConductorSizeTT.WatermarkText = IIf(IsDBNull(.Cells("Conductor Size (sq mm)").Value), "", .Cells("Conductor Size (sq mm)").Value)
        ConductorMaterialTT.WatermarkText = IIf(IsDBNull(.Cells("Conductor Material").Value), "", .Cells("Conductor Material").Value)
        CoreTT.WatermarkText = IIf(IsDBNull(.Cells("Cores").Value), "", .Cells("Cores").Value)
        InsulationTypeTT.WatermarkText = IIf(IsDBNull(.Cells("Insulation Type").Value), "", .Cells("Insulation Type").Value)
        CurrentRatingAirTT.Value = IIf(IsDBNull(.Cells("Current Rating In Air (Amp)").Value), 0, .Cells("Current Rating In Air (Amp)").Value)
        CurrentRatingSurfaceTT.Value = IIf(IsDBNull(.Cells("Current Rating On Surface (Amp)").Value), 0, .Cells("Current Rating On Surface (Amp)").Value)
        ACVoltageRatingTT.Value = IIf(IsDBNull(.Cells("AC Voltage Rating (Volt)").Value), 0, .Cells("AC Voltage Rating (Volt)").Value)
        DCVoltageRatingTT.Value = IIf(IsDBNull(.Cells("DC Voltage Rating (Volt)").Value), 0, .Cells("DC Voltage Rating (Volt)").Value)
        ArmourTT.WatermarkText = IIf(IsDBNull(.Cells("Armour").Value), "", .Cells("Armour").Value)
        ArmourTypeTT.WatermarkText = IIf(IsDBNull(.Cells("Armour Type").Value), "", .Cells("Armour Type").Value)
        OverallDiameterTT.Value = IIf(IsDBNull(.Cells("Overall Diameter (mm)").Value), 0, .Cells("Overall Diameter (mm)").Value)
        OverallWeightTT.Value = IIf(IsDBNull(.Cells("Overall Weight (kg/Mtr)").Value), 0, .Cells("Overall Weight (kg/Mtr)").Value)
        ResistanceAt20TT.Value = IIf(IsDBNull(.Cells("Conductor DC Resistance (Ohm/km at 20°C)").Value), 0, .Cells("Conductor DC Resistance (Ohm/km at 20°C)").Value)
        ResistanceTT.Value = IIf(IsDBNull(.Cells("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), 0, .Cells("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value)
        CapacitanceTT.Value = IIf(IsDBNull(.Cells("Capacitance (microF/Km)").Value), 0, .Cells("Capacitance (microF/Km)").Value)
        ReactanceTT.Value = IIf(IsDBNull(.Cells("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), 0, .Cells("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value)
        ImpedanceTT.Value = IIf(IsDBNull(.Cells("Impedance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), 0, .Cells("Impedance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value)
        SCWithstandCapacityTT.Value = IIf(IsDBNull(.Cells("Short Circuit Withstand Capacity (kA)").Value), 0, .Cells("Short Circuit Withstand Capacity (kA)").Value)
        SupplierTT.WatermarkText = IIf(IsDBNull(.Cells("Supplier").Value), "", .Cells("Supplier").Value)

      End With

      ' The flyout is shown with the owner of the clicked item as its owner, after every field has
      ' been filled from the row.
      eDFlyOut.Show(sender.owner)

    Else

    End If


  End Sub

  Private Sub eDCalculatedParametersFlyoutCloseB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDCalculatedParametersFlyoutCloseB.Click

    ' Closing only hides the flyout; the values filled in by MoreParaBS_Click remain until the
    ' next fill.
    eDFlyOut.Close()

  End Sub

  Private Sub eDCableData_Click(sender As System.Object, e As System.EventArgs) Handles eDCableDataB.Click

    With sender

      ' The Unchecked state selects library mode: insulation type and core inputs are enabled and
      ' only the library data button is usable. Any other state selects custom mode with the
      ' reverse settings. This keeps exactly one of the two data buttons enabled at a time.
      If eDCableDataB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then

        eDCableDataB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        ' The group heading names the active mode so the user can see which data source is in use.
        CableConfigurationsG.ValuesPrimary.Heading = "Cable Configuration (Library Data)"
        InsulationTypeT.Enabled = True
        CoreT.Enabled = True
        eDLibraryDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
        eDCustomDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False

      Else

        eDCableDataB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        CableConfigurationsG.ValuesPrimary.Heading = "Cable Configuration (Custom Data)"
        InsulationTypeT.Enabled = False
        CoreT.Enabled = False
        eDLibraryDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
        eDCustomDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True

      End If

    End With

  End Sub

#End Region

#Region " Property Grid Custom Data "

  Private Sub eDCustomData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDCustomDataB.Click

    ' The property grid is rebuilt before every showing, so it always starts from the current row
    ' with ID 1 rather than from the previous entry.
    PropertyGridAddItems()
    eDDataEntryF.ShowDialog()

    ' Nothing is validated or stored unless the dialog left this flag set.
    If dradaRioPropertyValueChange Then

      ' The checks run in property order and stop at the first failure. For example, a conductor
      ' size of 0 shows the "Is Blank" message and leaves before any later property is checked.
      For intCounter = 0 To eDDataEntryF.eDProperties.Item.Count - 1

        'DC Resistance <0 Condition
        If eDDataEntryF.eDProperties.Item(intCounter).Name = "Conductor DC Resistance (Ohm/km at 20°C)" Then
          If eDDataEntryF.eDProperties.Item(intCounter).Value <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Conductor DC Resistance (Ohm/km at 20°C) <= 0", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            ' Clearing the temporary table on a failed check means no earlier custom row stays
            ' behind to be used as valid data.
            eDDataTableTemp.Clear()
            Exit Sub
          End If
        End If

        'Short circuit Condition
        If eDDataEntryF.eDProperties.Item(intCounter).Name = "Short Circuit Withstand Capacity (kA)" Then
          If eDDataEntryF.eDProperties.Item(intCounter).Value <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Short Circuit Withstand Capacity (kA) <= 0", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            eDDataTableTemp.Clear()
            Exit Sub
          End If
        End If

        'Current Rating In Air <0 Condition
        If eDDataEntryF.eDProperties.Item(intCounter).Name = "Current Rating In Air (Amp)" Then
          If eDDataEntryF.eDProperties.Item(intCounter).Value <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Current Rating In Air (Amp) <= 0", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            eDDataTableTemp.Clear()
            Exit Sub
          End If
        End If

        'Current Rating On Surface <= 0 Condition
        If eDDataEntryF.eDProperties.Item(intCounter).Name = "Current Rating On Surface (Amp)" Then
          If eDDataEntryF.eDProperties.Item(intCounter).Value <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Current Rating On Surface (Amp) <= 0", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            eDDataTableTemp.Clear()
            Exit Sub
          End If
        End If

        'Conductor Size >0 Condition
        If eDDataEntryF.eDProperties.Item(intCounter).Name = "Conductor Size (sq mm)" Then
          If eDDataEntryF.eDProperties.Item(intCounter).Value <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Conductor Size (sq mm) Is Blank", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            eDDataTableTemp.Clear()
            Exit Sub
          End If
        End If

      Next

      ' After all five checks pass, the old temporary rows are cleared and a fresh copy is made.
      If eDDataTableTemp IsNot Nothing Then eDDataTableTemp.Clear()
      ' Clone copies only the columns of eDDataTable, not its rows, so the new table holds just
      ' the single row added next.
      eDDataTableTemp = eDDataTable.Clone
      eDDataTableTemp.Rows.Add()

      ' Values are copied by position. A column is filled only when its name at the same index
      ' equals the property's name, which relies on PropertyGridAddItems having added one property
      ' per column in column order. Columns with no match stay DBNull in the row.
      For intCounter = 0 To eDDataEntryF.eDProperties.Item.Count - 1
        If eDDataTableTemp.Columns(intCounter).ColumnName = eDDataEntryF.eDProperties.Item(intCounter).Name Then
          eDDataTableTemp.Rows(0)(eDDataTableTemp.Columns(intCounter).ColumnName) = eDDataEntryF.eDProperties.Item(intCounter).Value
        End If
      Next

    End If


  End Sub

  Private Sub PropertyGridAddItems()
    ' eDDataTableTemp is reused below as a scratch table for each column's distinct values, so its
    ' earlier contents are cleared and then replaced.
    If eDDataTableTemp IsNot Nothing Then eDDataTableTemp.Clear()
    eDDataEntryF.eDProperties.Item.Clear()

    ' The view filtered to ID 1 supplies the starting value for every property. It needs at least
    ' one row with that ID, because Item(0) is read for each column.
    dradaRioDataTableView = New DataView(eDDataTable)
    dradaRioDataTableView.RowFilter = "[ID] = 1"

    For intCounter = 0 To eDDataTable.Columns.Count - 1

      ' The distinct values come from the table's default view, not from the ID 1 view. Each
      ' dropdown therefore lists every distinct value found in that column.
      eDDataTableTemp = eDDataTable.DefaultView.ToTable(True, eDDataTable.Columns(intCounter).ColumnName) 'Select Unique Name
      eDList = New List(Of String)

      For counter = 0 To eDDataTableTemp.Rows.Count - 1
        ' DBNull entries are skipped so the dropdown list holds only real values.
        If Not IsDBNull(eDDataTableTemp.Rows(counter)(0)) Then
          eDList.Add(eDDataTableTemp.Rows(counter)(0))
        End If
      Next

      ' The first four columns are added with their ID 1 values but hidden, so they travel with
      ' the data without being shown for editing.
      If intCounter = 0 Or intCounter = 1 Or intCounter = 2 Or intCounter = 3 Then

        eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, dradaRioDataTableView.Item(0)(intCounter), True, "Data Values", "String", True)
        eDDataEntryF.eDProperties.Item(eDDataEntryF.eDProperties.Item.Count - 1).Visible = False

      Else

        ' The owner column, whose name contains two spaces, always starts with the current user
        ' type instead of a stored value.
        If eDDataTable.Columns(intCounter).ColumnName = "Database  Owner" Then

          eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, dradaRioUserType, True, "Data Values", "String", True)
          eDDataEntryF.eDProperties.Item(eDDataEntryF.eDProperties.Item.Count - 1).Datasource = eDList

        Else
          'Add First Time in Property Grid Customize Column Data
          Select Case eDDataTable.Columns(intCounter).DataType
            ' Each property's editor type follows the column's data type. A DBNull starting value
            ' becomes a single space for strings, 0 for Int32 and 0.0 for Double, so the grid
            ' never receives DBNull.
            Case Is = System.Type.GetType("System.String")
              If IsDBNull(dradaRioDataTableView(0)(intCounter)) Then eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, " ", False, "Data Values", "String", True) Else eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, dradaRioDataTableView(0)(intCounter), False, "Data Values", "String", True)
            Case Is = System.Type.GetType("System.Int32")
              If IsDBNull(dradaRioDataTableView(0)(intCounter)) Then eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, 0, False, "Data Values", "Int32", True) Else eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, dradaRioDataTableView(0)(intCounter), False, "Data Values", "Int32", True)
            Case Is = System.Type.GetType("System.Double")
              If IsDBNull(dradaRioDataTableView(0)(intCounter)) Then eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, 0.0, False, "Data Values", "Double", True) Else eDDataEntryF.eDProperties.Item.Add(eDDataTable.Columns(intCounter).ColumnName, dradaRioDataTableView(0)(intCounter), False, "Data Values", "Double", True)
          End Select
          ' The name and dropdown list are set on the last item in the collection, which is the
          ' one just added by the Select Case.
          eDDataEntryF.eDProperties.Item(eDDataEntryF.eDProperties.Item.Count - 1).Name = eDDataTable.Columns(intCounter).ColumnName
          eDDataEntryF.eDProperties.Item(eDDataEntryF.eDProperties.Item.Count - 1).Datasource = eDList

        End If
      End If

    Next

    ' Refresh makes the grid show the rebuilt items before ShowDialog in eDCustomData_Click.
    eDDataEntryF.eDProperties.Refresh()
    eDDataEntryF.Text = "dradaRio - Custom Data"

  End Sub

#End Region

#Region " Open & Save Project Area "

  ' dradaRio - Open Project File
  Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

    Dim dradaRioDataset As New DataSet  'dradaRio DataSet

    ' An empty return means the dialog was cancelled. Otherwise the chosen path is read from the
    ' Tag of eDMainF.eDOpenDlg.
    If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

    Try
      Using XmlRead As New XmlTextReader((eDMainF.eDOpenDlg.Tag).ToString)
        ' With DTD processing prohibited, a file containing a DTD makes ReadXml throw. That
        ' exception lands in the Catch and shows the not-a-calculation-file message.
        XmlRead.DtdProcessing = DtdProcessing.Prohibit
        dradaRioDataset.ReadXml(XmlRead)
      End Using
      ' Only the first table and its first row are used; the row is handed to
      ' eDOpenProjectParameters to restore the form.
      If dradaRioDataset.Tables(0).TableName = "DC Cable Sizing Calculation" Then
        eDOpenProjectParameters(dradaRioDataset.Tables(0).Rows(0))
      Else
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Exit Sub
      End If
    Catch ex As Exception
      dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
      Exit Sub
    End Try

    dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    ' These resets run only after a successful open: the first tab is selected and the results tab
    ' becomes available.
    TextExtra = ""
    eDTabControl.SelectedIndex = 0
    ResultsTabT.Enabled = True

  End Sub


  ' dradaRio - Save Project File
  Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

    'dradaRio - Open File DLG
    If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

    ' Any existing file is replaced by an empty one. Create returns an open stream, which is
    ' closed at once so WriteXml can open the path itself.
    If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
      IO.File.Delete(eDMainF.eDOpenDlg.Tag)
      IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
    Else
      IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
    End If

    ' The row is added to an empty copy of the project table, so WriteXml writes only the
    ' current calculation and the project table gets no extra row.
    Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("DC Cable Sizing Calculation").Clone()
    ' The single new row is wrapped in a one-element array, and eDSaveProjectParameters fills it
    ' from the form.
    dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
    eDSaveProjectParameters(dradaRioRecordRow(0))
    ' WriteXml names each row element after the table. Reading the file back into a DataSet
    ' therefore gives a first table named "DC Cable Sizing Calculation", which is the name
    ' eDOpenProject_Click checks.
    eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

    TextExtra = ""
    ' After saving, the form's Tag is set to "Data Modified" and TextExtra is reset, before the
    ' success message is shown.
    Tag = "Data Modified"

    dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

  End Sub

#End Region

End Class
