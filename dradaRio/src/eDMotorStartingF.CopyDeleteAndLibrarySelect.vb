' Manages the large motor starting form's list of saved calculations, its transformer and cable
' library pickers, and its scratch-work files. Copy and delete act on the one selected row of
' SavedDataGridT and on the row of the "Large Motor Starting" table with the same Design ID, and
' both set the form's Tag to "Data Modified". The picker handlers first bind a popup grid to a
' library table; the select handlers then copy the chosen grid row into the form's inputs and a
' summary caption, and hide the popup. Open and save read or write one calculation row as XML, at
' the path found in eDMainF.eDOpenDlg.Tag once the dialog helper returns a non-empty result.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports eDGridViewFilterControl
Imports System.Xml
Imports System.IO
Partial Public Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Declarations"
    ''' <summary>
    ''' Copies the selected calculation under a new Design ID, made by appending a random
    ''' three-digit suffix to the old one.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        Randomize()
        ' Rnd is in [0,1), so 900*Rnd()+100 lies in [100,1000) and Int gives 100 to 999; for
        ' example Rnd()=0.5 gives 550, and ID "M1" becomes "M1550".
        Dim eDRandom As Integer = Int((999 - 100 + 1) * Rnd() + 100)
        ' Draws again while the suffixed ID already exists in the table; single quotes are doubled
        ' so the ID stays a valid literal in the Select filter.
        Do While dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandom).Replace("'", "''") & "'").Length > 0
            eDRandom = Int((999 - 100 + 1) * Rnd() + 100)
        Loop
        ' The confirmation comes after a free suffix is found, and anything but Yes leaves the
        ' table untouched.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' The empty row is added first, and its Design ID is null, so the Select below still
        ' matches only the source row.
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Rows.Add()}
        ' ItemArray copies every column of the source row, including its old Design ID, which the
        ' next line overwrites.
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
        dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandom
        eDProjectCalculationRetrieve()
        Tag = "Data Modified"
    End Sub
    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            ' Select returns an array, and only its first match is deleted.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' An Added row is removed from the table at once; any other row is only marked Deleted
            ' until changes are accepted.
            dradaRioRecordRow(0).Delete()
            ' The grid row is removed directly, not by rebinding.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Tag = "Data Modified"
        End If
    End Sub
    Private Sub SelectTRB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectTRB.Click
        eDTransformerPopUpF.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' IIf evaluates both branches, and a null impedance becomes 0, while the rated output is
    ''' assigned as it is.
    ''' </summary>
    Private Sub eDTRSelectB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        With TransformerGrid.SelectedRows(0)
            TRkVAT.Value = .Cells("Rated Output (kVA)").Value
            TRImpT.Value = IIf(IsDBNull(.Cells("Impedance (%)").Value), 0, .Cells("Impedance (%)").Value)
            ' The caption is built from the row's values, for example
            ' "1000kVA,11kV/0.433kV,5%,Dyn11".
            TRParametersG.ValuesPrimary.Description = .Cells("Rated Output (kVA)").Value & "kVA," & .Cells("Primary Voltage Rating (kV)").Value & "kV/" & .Cells("Secondary Voltage Rating (kV)").Value & "kV," & .Cells("Impedance (%)").Value & "%," & .Cells("Connection").Value
            eDTransformerPopUpF.Hide()
        End With
    End Sub
    ''' <summary>
    ''' Both the grid's filter and the table's DefaultView.RowFilter are cleared, so the popup lists
    ''' every transformer again.
    ''' </summary>
    Private Sub eDTRClearFilterB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        TransformerGrid.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Transformer Data Distribution").DefaultView.RowFilter = ""
    End Sub
    ''' <summary>
    ''' Unchecked means HT and checked means LT; the cable picker, the select handler and the
    ''' clear-filter handler all read this same state.
    ''' </summary>
    Private Sub HTLTCableT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTLTCableT.Click
        If HTLTCableT.Checked = Global.ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            Me.HTLTCableT.Text = "HT"
        Else
            Me.HTLTCableT.Text = "LT"
        End If
    End Sub
    ''' <summary>
    ''' The grid is rebound to the MV or LV cable table before the modal popup opens, so it always
    ''' shows the table for the current toggle.
    ''' </summary>
    Private Sub SelectCableB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectCableB.Click
        If HTLTCableT.Checked = Global.ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            dradaRioDataGridViewSetup(CableGrid, dradaRioLibraryDataSet.Tables("Cable Data MV"))
            dradaRioAddColumnName(CableGrid, eDCablePopUpF.eDColumnNameCM, "Cable Data MV")
        Else
            dradaRioDataGridViewSetup(CableGrid, dradaRioLibraryDataSet.Tables("Cable Data LV"))
            dradaRioAddColumnName(CableGrid, eDCablePopUpF.eDColumnNameCM, "Cable Data LV")
        End If
        eDCablePopUpF.ShowDialog(Me)
    End Sub
    Private Sub eDCableSelectB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        With CableGrid.SelectedRows(0)
            CableSizeT.Value = .Cells("Phase Conductor Size (sq mm)").Value
            ' A null resistance or reactance is set to 0, as with the transformer impedance.
            CableResiT.Value = IIf(IsDBNull(.Cells("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), 0, .Cells("Resistance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value)
            CableReactT.Value = IIf(IsDBNull(.Cells("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value), 0, .Cells("Reactance At PVC-70 °C XLPE-90 °C (Ohm/km)").Value)
            ' The two tables use different column names for voltage and armour, so each branch
            ' builds its caption from its own columns, for example "11kV,3 x
            ' 240mm²,Aluminium(XLPE)(Armoured)".
            If HTLTCableT.Checked = Global.ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
                CablePHG.ValuesPrimary.Description = .Cells("Voltage Rating-Earthed (kV)").Value & "kV," & .Cells("Cores").Value & " x " & .Cells("Phase Conductor Size (sq mm)").Value & "mm²," & .Cells("Phase Conductor Material").Value & "(" & .Cells("Insulation Type").Value & ")" & "(" & .Cells("Armour").Value & ")"
            Else
                CablePHG.ValuesPrimary.Description = .Cells("Voltage Rating (kV)").Value & "Volts," & .Cells("Cores").Value & " x " & .Cells("Phase Conductor Size (sq mm)").Value & "mm²," & .Cells("Phase Conductor Material").Value & "(" & .Cells("Insulation Type").Value & ")" & "(" & .Cells("ARMOUR").Value & ")"
            End If
        End With
        eDCablePopUpF.Hide()
    End Sub
    ''' <summary>
    ''' Clears the filter of whichever cable table the toggle currently selects.
    ''' </summary>
    Private Sub eDCableClearFilterB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CableGrid.ClearFilter(True, Nothing)
        If HTLTCableT.Checked = Global.ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            dradaRioLibraryDataSet.Tables("Cable Data MV").DefaultView.RowFilter = ""
        Else
            dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = ""
        End If
    End Sub
    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDTempDS As DataSet = New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDTempXML As XmlTextReader = New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With DTD processing prohibited, a file that contains a DTD throws during reading and
            ' is reported by the catch below as not a calculation file.
            eDTempXML.DtdProcessing = DtdProcessing.Prohibit
            eDTempDS.ReadXml(eDTempXML)
            ' A file with no tables or no rows throws at Tables(0) or at the row lookup and lands
            ' in the catch below.
            If eDTempDS.Tables(0).TableName <> "Large Motor Starting" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                ' Exit Sub inside the Using block still disposes the reader.
                Exit Sub
            Else
                ' Only the last row of the file, the most recently saved, is loaded.
                eDOpenProjectParameters(eDTempDS.Tables(0).Rows(eDTempDS.Tables(0).Rows.Count - 1))
            End If
            End Using
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' Reached only when the Try block loads a row without an exception.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' After a load, TextExtra is cleared, the first tab is shown and the results tab is
        ' enabled.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Any existing file is replaced by an empty one; Create returns an open stream, which is
        ' closed at once so that WriteXml can open the path.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The new row goes into a copy of the table's structure, so the project's
        ' saved-calculation table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Clone()
        ' eDSaveProjectParameters fills this single new row from the form.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' The whole copy is written, so the file holds only this calculation.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        ' Tag is set to "Data Modified" here, as it is after a copy or delete.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
#End Region
End Class
