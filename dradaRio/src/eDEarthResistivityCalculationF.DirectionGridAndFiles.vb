' Manages the direction-reading grid of the earth resistivity form and saves or opens it as a
' scratch-work file. One flyout panel serves add, insert and change, and each opening handler
' leaves only its own commit button visible on it. Insert and change use the grid's first selected
' row, copying between the direction inputs, the computed fields and the matching grid columns,
' then call AddPoinToGraph. Saving writes one row per grid row into a clone of the project
' dataset's measurement-method table. Opening accepts a file only when its first table has that
' same name, and passes each row to eDOpenProjectParameters.
Imports System.IO
Imports System.Xml

Partial Public Class eDEarthResistivityCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

	Private Sub DirectionInsertB_Click(sender As Object, e As EventArgs) Handles DirectionInsertB.Click
		' When the check returns False, nothing is calculated and the grid is left unchanged.
		If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", WestT, SouthWestT, SouthT, SouthEastT, NorthWestT, NorthT, NorthEastT, IrregularityT, EastT, DistanceT) = False Then
			Exit Sub
		End If

		' eDDirectionCalculation runs before the selection check, so it still runs when no row is
		' selected, even though nothing is then inserted.
		eDDirectionCalculation()
		If DirectionDataGridIP.SelectedRows.Count = 0 Then
			Exit Sub
		End If
		' Inserting at the selected index pushes the selected row down by one. If row 3 is
		' selected, the blank row takes index 3 and the selected row moves to 4, so Index - 1 in
		' each line below points at the new row.
		DirectionDataGridIP.Rows.Insert(DirectionDataGridIP.SelectedRows(0).Index, 1)

		' Raw readings from the T inputs go to the columns ending in IGT, and the TT fields
		' further down go to the plain GT columns. ChangeDataBS_Click reads these pairs back the
		' same way.
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("DistanceGT").Value = DistanceT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthIGT").Value = NorthT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthEastIGT").Value = NorthEastT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("EastIGT").Value = EastT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthEastIGT").Value = SouthEastT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthIGT").Value = SouthT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthWestIGT").Value = SouthWestT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("WestIGT").Value = WestT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthWestIGT").Value = NorthWestT.Value

		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthGT").Value = NorthTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthEastGT").Value = NorthEastTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("EastGT").Value = EastTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthEastGT").Value = SouthEastTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthGT").Value = SouthTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("SouthWestGT").Value = SouthWestTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("WestGT").Value = WestTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("NorthWestGT").Value = NorthWestTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("AvrgResistanceGT").Value = ResistanceTT.Value
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Cells("IrregularityFactorGT").Value = IrregularityT.Value
		' Selecting the new row must come last, because every line above finds the new row through
		' the original row, which is still selected.
		DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index - 1).Selected = True

		AddPoinToGraph()
		eDFlyOut.Close()
	End Sub

	Private Sub DirectionDeleteB_Click(sender As Object, e As EventArgs) Handles DeleteBS.Click, DeleteDirectionTSB.Click
		If DirectionDataGridIP.SelectedRows.Count > 0 Then
			' The row is removed only when the dialog returns Yes; any other result leaves the
			' grid as it is.
			If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Do You Want To Delete Data...???", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
				DirectionDataGridIP.Rows.RemoveAt(DirectionDataGridIP.SelectedRows(0).Index)
			End If
		End If
	End Sub

	Private Sub eDFlyClose_Click(sender As Object, e As EventArgs) Handles eDFlyClose.Click
		eDFlyOut.Close()
	End Sub

	Private Sub AddDataBS_Click(sender As Object, e As EventArgs) Handles AddDataBS.Click, AddDirectionTSB.Click
		' All three commit buttons sit on the same flyout, so the one left visible decides what
		' committing does.
		DirectionADDB.Visible = True
		DirectionInsertB.Visible = False
		DirectionChangeB.Visible = False
		eDFlyOut.Show(DirectionDetailsHG)
	End Sub

	Private Sub InsertDataBS_Click(sender As Object, e As EventArgs) Handles InsertDataBS.Click, InsertDirectionTSB.Click
		' An insert needs an existing row to go above, so with an empty grid the flyout never
		' opens. DirectionInsertB_Click also checks that a row is selected.
		If DirectionDataGridIP.Rows.Count > 0 Then
			DirectionADDB.Visible = False
			DirectionInsertB.Visible = True
			DirectionChangeB.Visible = False
			eDFlyOut.Show(DirectionDetailsHG)
		Else
			Exit Sub
		End If
	End Sub

	Private Sub ChangeDataBS_Click(sender As Object, e As EventArgs) Handles ChangeDataBS.Click, ChangeDirectionTSB.Click
		If DirectionDataGridIP.SelectedRows.Count > 0 Then
			DirectionADDB.Visible = False
			DirectionInsertB.Visible = False
			DirectionChangeB.Visible = True

			' Loads the selected row back into the flyout, and each column is read into the
			' control that the insert handler fills it from.
			DistanceT.Value = DirectionDataGridIP.SelectedRows(0).Cells("DistanceGT").Value
			NorthT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthIGT").Value
			NorthEastT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthEastIGT").Value
			EastT.Value = DirectionDataGridIP.SelectedRows(0).Cells("EastIGT").Value
			SouthEastT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthEastIGT").Value
			SouthT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthIGT").Value
			SouthWestT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthWestIGT").Value
			WestT.Value = DirectionDataGridIP.SelectedRows(0).Cells("WestIGT").Value
			NorthWestT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthWestIGT").Value

			NorthTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthGT").Value
			NorthEastTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthEastGT").Value
			EastTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("EastGT").Value
			SouthEastTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthEastGT").Value
			SouthTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthGT").Value
			SouthWestTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("SouthWestGT").Value
			WestTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("WestGT").Value
			NorthWestTT.Value = DirectionDataGridIP.SelectedRows(0).Cells("NorthWestGT").Value
			ResistanceTT.Value = DirectionDataGridIP.Rows(DirectionDataGridIP.SelectedRows(0).Index).Cells("AvrgResistanceGT").Value

			AddPoinToGraph()
			eDFlyOut.Show(DirectionDetailsHG)
		Else
			Exit Sub
		End If
	End Sub

	Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
		Dim eDProjectSelectDLG As New DataSet

		' An empty return ends the open with nothing changed; otherwise the path is taken from
		' eDMainF.eDOpenDlg.Tag.
		If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then
			Exit Sub
		End If

		Try
			Using dradaRioPrjReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
			' With DTD processing prohibited, a file containing a DTD throws, and the Catch below
			' reports it as not a calculation file.
			dradaRioPrjReader.DtdProcessing = DtdProcessing.Prohibit
			eDProjectSelectDLG.ReadXml(dradaRioPrjReader)
			End Using

			' eDSaveProject_Click writes this table name by cloning the project table, so a file
			' with any other first table is refused before the grid is cleared.
			If eDProjectSelectDLG.Tables(0).TableName = "Earth Resistivity Measurement Method" Then
				DirectionDataGridIP.Rows.Clear()

				' Rows are loaded in file order, so the grid comes back in the order it was saved.
				For i As Integer = 0 To eDProjectSelectDLG.Tables(0).Rows.Count - 1
					eDOpenProjectParameters(eDProjectSelectDLG.Tables(0).Rows(i))
				Next
			Else
				dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
				Exit Sub
			End If
		Catch ex As Exception
			' Any failure while reading or loading shows the same message as a wrong table name.
			dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
			Exit Sub
		End Try

		dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
		' Reached only after a successful load; it switches to the first tab and enables the
		' results tab.
		eDTabControl.SelectedIndex = 0
		ResultsTabT.Enabled = True
	End Sub

	Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
		If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then
			Exit Sub
		End If

		' An existing file is deleted and recreated empty, so the save always overwrites it.
		If File.Exists(eDMainF.eDOpenDlg.Tag) Then
			File.Delete(eDMainF.eDOpenDlg.Tag)
			' Closing the stream returned by File.Create frees the path, so WriteXml can open it
			' further down.
			File.Create(eDMainF.eDOpenDlg.Tag).Close()
		Else
			File.Create(eDMainF.eDOpenDlg.Tag).Close()
		End If

		Dim eDRowCount As Integer
		' The file gets a copy of the table's columns only, so it holds this calculation alone and
		' the project's table is left as it was.
		Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Clone()
		For eDRowCount = 0 To DirectionDataGridIP.Rows.Count - 1
			' Rows.Add() with no values appends a row of defaults and returns it. The shared
			' dradaRioRecordRow field holds it as element 0, and eDSaveProjectParameters fills it
			' from grid row eDRowCount. Five grid rows give table rows 0 to 4.
			dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
			eDSaveProjectParameters(dradaRioRecordRow(0), eDRowCount)
		Next
		' The written file keeps the cloned table's name, which is the name eDOpenProject_Click
		' looks for.
		eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
		Me.TextExtra = ""
		Me.Tag = "Data Modified"
		dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
	End Sub

End Class
