' Event handlers on the capacitor sizing form that copy and delete saved calculations in the
' shared "Capacitor Sizing" table, keep a grid of capacitor bank stages, and open or save
' scratch-work files. The add, insert, change and delete stage handlers each edit BankkVARGTTT and
' then call BankStagekVARCalculation, which rebuilds the stage totals from every grid row. The
' open and save handlers run dradaRioOpenSaveDLG first and then read the file path from
' eDMainF.eDOpenDlg.Tag. Open hands each loaded row to eDOpenProjectParameters. Save builds one
' row per stage with eDSaveProjectParameters in a copy of the table's layout and writes that copy
' as XML.
Imports System.Xml
Imports dradaRio.dradaRioGlobals
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    '#####################################################################################################################################################################################################################################################################################################################################
    '                                   PROJECT CALCULATION CONTROL's CODE SECTION
    '#####################################################################################################################################################################################################################################################################################################################################

    '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    '                                       CAPACITOR SIZING CALCULATION's CONTROLS'S EVENTS
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click

        ' Nothing happens unless exactly one saved row is selected, so with none or several
        ' selected the click is ignored without a message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            Dim TempID As Integer
            ' Single quotes in the design ID are doubled so the ID stays a valid literal in the
            ' Select filter. Every table row with that ID is fetched, so a design stored as
            ' several rows is copied whole.
            Dim TempDataRow = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' Rnd returns a value in [0, 1), so Int(900 * Rnd() + 100) is a three-digit suffix
            ' from 100 to 999; for example Rnd = 0.5 gives 550. The loop draws again while the
            ' original ID with that suffix already exists in the table.
            Randomize()
            Do
                TempID = Int(900 * Rnd() + 100)
            Loop While dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & TempID).Replace("'", "''") & "'").Length > 0
            ' Each source row gets the same new ID, so the copied rows stay grouped under one
            ' design. For example, "CS1" with suffix 427 becomes "CS1427".
            For Each DataRow In TempDataRow
                ' Rows.Add() with no arguments appends an empty row. Its ItemArray is then
                ' overwritten with every column of the source row, and only after that is the ID
                ' replaced, so the replacement is not lost.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Rows.Add()}
                dradaRioRecordRow(0).ItemArray = DataRow.ItemArray
                dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & TempID
            Next
            eDProjectCalculationRetrieve()
            Me.Tag = "Data Modified"

        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click

        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' The filter is built the same way as in CreateCopyB_Click, so every row of the
                ' selected design is matched.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                For Each TempRow As DataRow In dradaRioRecordRow
                    ' DataRow.Delete marks each row as deleted in the DataSet. The grid row is
                    ' then removed by hand, which keeps the grid in step with the table without
                    ' reloading it.
                    TempRow.Delete()
                Next
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

#Region "Capacitor Bank Stage Calculation Controls's Events"

    Private Sub AddDataBS_Click(sender As Object, e As EventArgs) Handles AddDataBS.Click
        ' All three stage inputs must be filled before any row is created. On failure the method
        ' leaves through Exit Sub and the grid is unchanged.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", BankRatingRVTT, BankRatedVTT, BankQuantityTT) Then Exit Sub

        ' Only a rated voltage below the operating voltage is rejected; equal values are allowed
        ' and give 100 percent below.
        If BankRatedVTT.Value < OperatingVoltageT.Value Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Value Should Be Greater then Operating Voltage", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        Dim TempRowIndex As Int16 = BankkVARGTTT.Rows.Count
        BankkVARGTTT.Rows.Add()
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatingRVGT").Value = BankRatingRVTT.Value
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatedVGT").Value = BankRatedVTT.Value
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankQuantityGT").Value = BankQuantityTT.Value
        ' Output at operating voltage is rating × (Vop / Vrated)² × quantity. For example, 50 kVAR
        ' rated at 480 V, operated at 440 V, with quantity 2: (440/480)² ≈ 0.8403, so 50 × 0.8403
        ' × 2 ≈ 84.03.
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatingOVGT").Value = BankRatingRVTT.Value * (OperatingVoltageT.Value / BankRatedVTT.Value) * (OperatingVoltageT.Value / BankRatedVTT.Value) * BankQuantityTT.Value
        ' Dividing by rating × quantity cancels both, so the percentage is just (Vop / Vrated)² ×
        ' 100. It is about 84.03 in the example above, whatever the rating or quantity.
        BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankPReducedGT").Value = (BankkVARGTTT.Rows(BankkVARGTTT.Rows.Count - 1).Cells("BankRatingOVGT").Value / (BankRatingRVTT.Value * BankQuantityTT.Value)) * 100

        ' Totals are recomputed from the whole grid after every edit rather than adjusted by the
        ' new row alone.
        BankStagekVARCalculation()
    End Sub

    Private Sub InsertDataBS_Click(sender As Object, e As EventArgs) Handles InsertDataBS.Click
        If BankkVARGTTT.SelectedRows.Count > 0 Then
            If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", BankRatingRVTT, BankRatedVTT, BankQuantityTT) Then Exit Sub

            If BankRatedVTT.Value < OperatingVoltageT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Value Should Be Greater then Operating Voltage", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

            ' Inserting one row at the selected index pushes the selected row down by one. Its
            ' Index is then one higher, so Index - 1 addresses the newly inserted row in the lines
            ' that follow.
            BankkVARGTTT.Rows.Insert(BankkVARGTTT.SelectedRows(0).Index, 1)
            ' The same inputs, validation and formulas as in AddDataBS_Click fill the inserted
            ' row.
            BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankRatingRVGT").Value = BankRatingRVTT.Value
            BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankRatedVGT").Value = BankRatedVTT.Value
            BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankQuantityGT").Value = BankQuantityTT.Value
            BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankRatingOVGT").Value = BankRatingRVTT.Value * (OperatingVoltageT.Value / BankRatedVTT.Value) * (OperatingVoltageT.Value / BankRatedVTT.Value) * BankQuantityTT.Value
            BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankPReducedGT").Value = (BankkVARGTTT.Rows(BankkVARGTTT.SelectedRows(0).Index - 1).Cells("BankRatingOVGT").Value / (BankRatingRVTT.Value * BankQuantityTT.Value)) * 100
            BankStagekVARCalculation()
        End If
    End Sub

    Private Sub ChangeBS_Click(sender As Object, e As EventArgs) Handles ChangeBS.Click
        If BankkVARGTTT.SelectedRows.Count > 0 Then
            If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", BankRatingRVTT, BankRatedVTT, BankQuantityTT) Then Exit Sub

            If BankRatedVTT.Value < OperatingVoltageT.Value Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Value Should Be Greater then Operating Voltage", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

            ' The selected row is overwritten in place, and its derived columns are recalculated
            ' from the current inputs, not from the row's old values.
            BankkVARGTTT.SelectedRows(0).Cells("BankRatingRVGT").Value = BankRatingRVTT.Value
            BankkVARGTTT.SelectedRows(0).Cells("BankRatedVGT").Value = BankRatedVTT.Value
            BankkVARGTTT.SelectedRows(0).Cells("BankQuantityGT").Value = BankQuantityTT.Value
            BankkVARGTTT.SelectedRows(0).Cells("BankRatingOVGT").Value = BankRatingRVTT.Value * (OperatingVoltageT.Value / BankRatedVTT.Value) * (OperatingVoltageT.Value / BankRatedVTT.Value) * BankQuantityTT.Value
            BankkVARGTTT.SelectedRows(0).Cells("BankPReducedGT").Value = (BankkVARGTTT.SelectedRows(0).Cells("BankRatingOVGT").Value / (BankRatingRVTT.Value * BankQuantityTT.Value)) * 100
            BankStagekVARCalculation()
        End If
    End Sub

    Private Sub DeleteBS_Click(sender As Object, e As EventArgs) Handles DeleteBS.Click
        If BankkVARGTTT.SelectedRows.Count > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Are You Sure You Want To Delete Load???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                ' Only the first selected row is removed, even when several are selected. The
                ' totals are then rebuilt without it.
                BankkVARGTTT.Rows.RemoveAt(BankkVARGTTT.SelectedRows(0).Index)
                BankStagekVARCalculation()

            End If

        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "You Have To Select Row First The Delete", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub

    Private Sub BankStagekVARCalculation()
        ' The totals are reset first because the loop only adds to them. Without the reset, each
        ' call would stack on the previous totals.
        TotalBankRatingRVTT.Value = 0
        TotalBankRatingOVTT.Value = 0
        TotalBankStagesTT.Value = 0
        For i = 0 To BankkVARGTTT.Rows.Count - 1
            ' The rated total multiplies by quantity here because BankRatingRVGT holds a single
            ' unit's rating, while BankRatingOVGT already includes the quantity and is summed
            ' directly.
            TotalBankRatingRVTT.Value += BankkVARGTTT.Rows(i).Cells("BankRatingRVGT").Value * BankkVARGTTT.Rows(i).Cells("BankQuantityGT").Value
            TotalBankRatingOVTT.Value += BankkVARGTTT.Rows(i).Cells("BankRatingOVGT").Value
            TotalBankStagesTT.Value += BankkVARGTTT.Rows(i).Cells("BankQuantityGT").Value
        Next
        ' When the grid is empty, both totals are zero and the overall figure is set to zero.
        If TotalBankRatingRVTT.Value = 0 Then
            OverallBankPReducedTT.Value = 0
        Else
            ' This is a weighted overall percentage. For example, row A (50 kVAR × 2 at 84.03)
            ' plus row B (25 kVAR × 1 at 100 %) gives 109.03 / 125 × 100 ≈ 87.2.
            OverallBankPReducedTT.Value = (TotalBankRatingOVTT.Value / TotalBankRatingRVTT.Value) * 100
        End If
        ' The warning does not undo or block the edit that triggered it, so the grid can still
        ' hold stages whose total exceeds the final bank rating.
        If CapacitorBankRatingFinalTT.Value < TotalBankRatingOVTT.Value Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Stage Bank kVAR Rating Is More Than Bank kVAR Rating", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
#End Region

    Private Sub eDBankStageFlyoutHG_Click(sender As Object, e As EventArgs) Handles eDBankStageFlyoutHG.Click
        If BankRatedVTT.ValueObject Is Nothing Then
            ' The stage rated voltage is pre-filled from the bank's capacitor voltage rating when
            ' it is empty and the flyout header is clicked.
            BankRatedVTT.Value = CapacitorVoltageRatingT.Value

        End If
    End Sub

    Private Sub eDBankStageFlyPanelCloseB_Click(sender As Object, e As EventArgs) Handles eDBankStageFlyPanelCloseB.Click
        eDBankStageFlyout.Close()
    End Sub

    '#####################################################################################################################################################################################################################################################################################################################################
    '                                           PROJECT CONTROL BUTTONS's EVENT SECTION
    '#####################################################################################################################################################################################################################################################################################################################################

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim TempXMLData As New DataSet
        Dim TempXMLDataReader As XmlTextReader = Nothing
        ' The method stops when dradaRioOpenSaveDLG returns an empty string. Otherwise the chosen
        ' path is read from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Return
        Try
            TempXMLDataReader = New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch DTDs or external entities that the file
            ' refers to.
            TempXMLDataReader.XmlResolver = Nothing
            TempXMLData.ReadXml(TempXMLDataReader)
            ' The stage grid is cleared only after the file parses and its first table is
            ' "Capacitor Sizing". A rejected file therefore leaves the current stages in place.
            If TempXMLData.Tables(0).TableName = "Capacitor Sizing" Then
                BankkVARGTTT.Rows.Clear()
            End If
                If TempXMLData.Tables(0).TableName = "Capacitor Sizing" Then
                    For Each DataRow In TempXMLData.Tables(0).Rows
                        ' Each loaded row is passed along with the total row count of the file's
                        ' table.
                        eDOpenProjectParameters(DataRow, TempXMLData.Tables(0).Rows.Count)
                    Next
                Else
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub
                End If
        Catch ex As Exception
            ' Any exception while reading or loading shows the same message as a wrong table name.
            ' The Finally block still closes the reader after this Exit Sub.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Finally
            If TempXMLDataReader IsNot Nothing Then TempXMLDataReader.Close()
        End Try
        ' The success message, tab reset and Results tab enabling run only when the Try block
        ' finished without leaving early.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Return
        ' An existing file is deleted and recreated empty. Create returns an open stream, so it is
        ' closed at once to avoid holding the file before WriteXml opens it.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' Clone copies only the columns and constraints, so the saved file contains no rows from
        ' the shared table.
        Dim TempTable As DataTable = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Clone()
        ' With no stages, one row is still written with index 0 so the calculation's other
        ' parameters are saved. Otherwise row i is filled for stage i.
        If BankkVARGTTT.Rows.Count = 0 Then
            ' New rows go into a copy of the "Capacitor Sizing" table layout, not the shared table.
            dradaRioRecordRow = New DataRow() {TempTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), 0)
        Else
            For i = 0 To BankkVARGTTT.Rows.Count - 1
                dradaRioRecordRow = New DataRow() {TempTable.Rows.Add()}
                eDSaveProjectParameters(dradaRioRecordRow(0), i)
            Next
        End If
        ' This writes only the rows added above.
        TempTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        ' The form's Tag is set to "Data Modified" after saving, just as after a copy or delete.
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub


End Class 'eDCapacitorSizingF
