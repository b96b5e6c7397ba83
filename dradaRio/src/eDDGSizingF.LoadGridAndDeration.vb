' Manages a list of loads in a grid, edited through a flyout panel, plus derating factors for an
' alternator and an engine, and saves or opens the load list as an XML file. The Add, Insert and
' Change handlers all open the same flyout and differ only in which confirm button they show.
' Committing a temperature, altitude or enclosure choice looks up factors in the library's "DG
' Data DF" table. Those lookups set single factor controls, whose ValueChanged handlers then
' recompute the overall products. Open and save both take the file path from eDMainF.eDOpenDlg.Tag
' after dradaRioOpenSaveDLG returns a non-empty result, and both reuse the shared
' dradaRioRecordRow field.
Imports System.IO
Imports System.Xml

Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Asks for confirmation and then removes only SelectedRows(0), so when several rows are
    ''' selected just one is deleted. With no selection it shows an information message instead.
    ''' </summary>
    Private Sub DeleteBS_Click(sender As Object, e As EventArgs) Handles DeleteBS.Click, DeleteLoadTSB.Click
        If LoadDataGT.SelectedRows.Count > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Load?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                LoadDataGT.Rows.RemoveAt(LoadDataGT.SelectedRows(0).Index)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Load To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
    ''' <summary>
    ''' Showing only AddLoadB makes the flyout offer the add action alone, and the load fields keep
    ''' whatever values they last held.
    ''' </summary>
    Private Sub AddDataBS_Click(sender As Object, e As EventArgs) Handles AddDataBS.Click, AddLoadTSB.Click
        AddLoadB.Visible = True
        InsertLoadB.Visible = False
        ChangeLoadB.Visible = False
        eDFlyOutLoad.Show(LoadDetailsAndSequenceHG)
    End Sub
    ''' <summary>
    ''' Does nothing on an empty grid, since an insert needs an existing row to place the new load
    ''' against.
    ''' </summary>
    Private Sub InsertDataBS_Click(sender As Object, e As EventArgs) Handles InsertDataBS.Click, InserLoadTSB.Click
        If LoadDataGT.Rows.Count > 0 Then
            AddLoadB.Visible = False
            InsertLoadB.Visible = True
            ChangeLoadB.Visible = False
            eDFlyOutLoad.Show(LoadDetailsAndSequenceHG)
        End If
    End Sub
    ''' <summary>
    ''' Runs only when exactly one row is selected; with zero or several it does nothing. It copies
    ''' every cell of that row into the flyout fields, so ChangeLoadB starts from the load's current
    ''' values.
    ''' </summary>
    Private Sub ChangeBS_Click(sender As Object, e As EventArgs) Handles ChangeBS.Click, ChangeLoadTSB.Click
        If LoadDataGT.SelectedRows().Count = 1 Then
            AddLoadB.Visible = False
            InsertLoadB.Visible = False
            ChangeLoadB.Visible = True
            LoadNameExpT.Text = LoadDataGT.SelectedRows(0).Cells("LoadNameGT").Value
            LoadTypeExpT.Text = LoadDataGT.SelectedRows(0).Cells("LoadTypeGT").Value
            QuantityExpT.Value = LoadDataGT.SelectedRows(0).Cells("QuantityGT").Value
            RatingExpT.Value = LoadDataGT.SelectedRows(0).Cells("RatingGT").Value
            UnitExpT.Text = LoadDataGT.SelectedRows(0).Cells("UnitGT").Value
            FullLoadPFExpT.Value = LoadDataGT.SelectedRows(0).Cells("FullLoadPFGT").Value
            LoadFactorExpT.Value = LoadDataGT.SelectedRows(0).Cells("LoadFactorGT").Value
            AllowedVoltageExpT.Value = LoadDataGT.SelectedRows(0).Cells("VDPerGT").Value
            StarterExpT.Text = LoadDataGT.SelectedRows(0).Cells("StarterGT").Value
            NxFLAmpExpT.Value = LoadDataGT.SelectedRows(0).Cells("StartingCurrentnIflGT").Value
            EfficiencyExpT.Value = LoadDataGT.SelectedRows(0).Cells("EfficiencyPerGT").Value
            eDFlyOutLoad.Show(LoadDetailsAndSequenceHG)
        End If
    End Sub
    Private Sub eDFlyClose_Click(sender As Object, e As EventArgs) Handles eDFlyCloseLoad.Click
        eDFlyOutLoad.Close()
    End Sub
    ''' <summary>
    ''' Opens the extra outputs flyout over the output group. It is closed by
    ''' eDFlyCloseOutputs_Click.
    ''' </summary>
    Private Sub MoreOutPutBS_Click(sender As Object, e As EventArgs) Handles MoreOutPutBS.Click
        eDFlyOutMoreOutputs.Show(OutputG)
    End Sub
    Private Sub eDFlyCloseOutputs_Click(sender As Object, e As EventArgs) Handles eDFlyCloseOutputs.Click
        eDFlyOutMoreOutputs.Close()
    End Sub
    ''' <summary>
    ''' The selected temperature is concatenated unquoted into the Select filter, so it is compared
    ''' as a number. Only the first matching row is read. A DBNull factor becomes 1.0, which leaves
    ''' the product in ALTAmbientTempDFT_ValueChanged unchanged.
    ''' </summary>
    Private Sub TempratureT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles TempratureT.SelectionChangeCommitted
        AmbientTempMT.WatermarkText = TempratureT.SelectedItem.ToString
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Ambient Temperature] =" & TempratureT.SelectedItem.ToString & "")
        If IsDBNull(dradaRioRecordRow(0).Item("Ambient Temperature DF")) Then
            ALTAmbientTempDFT.Value = 1.0#
        Else
            ALTAmbientTempDFT.Value = dradaRioRecordRow(0).Item("Ambient Temperature DF")
        End If

        ' The same temperature is looked up again in the engine column, and dradaRioRecordRow is
        ' overwritten with that result.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Ambient Temperature] =" & TempratureT.SelectedItem.ToString & "")
        If IsDBNull(dradaRioRecordRow(0).Item("Engine Ambient Temperature DF")) Then
            EngineAmbientTempDFMT.Value = 1.0#
        Else
            EngineAmbientTempDFMT.Value = dradaRioRecordRow(0).Item("Engine Ambient Temperature DF")
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as the temperature lookup, but uses the altitude columns for both the
    ''' alternator and the engine.
    ''' </summary>
    Private Sub AltitudeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AltitudeT.SelectionChangeCommitted
        AltitudeMT.WatermarkText = AltitudeT.SelectedItem.ToString
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Altitude] =" & AltitudeT.SelectedItem.ToString & "")
        If IsDBNull(dradaRioRecordRow(0).Item("Altitude DF")) Then
            ALTAltitudeDFT.Value = 1.0#
        Else
            ALTAltitudeDFT.Value = dradaRioRecordRow(0).Item("Altitude DF")
        End If

        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Altitude] =" & AltitudeT.SelectedItem.ToString & "")
        If IsDBNull(dradaRioRecordRow(0).Item("Engine Altitude DF")) Then
            EngineAltitudeDFMT.Value = 1.0#
        Else
            EngineAltitudeDFMT.Value = dradaRioRecordRow(0).Item("Engine Altitude DF")
        End If


    End Sub
    ''' <summary>
    ''' Unlike temperature and altitude, the enclosure value is wrapped in single quotes in the
    ''' filter because it is compared as text.
    ''' </summary>
    Private Sub EncloserT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles EncloserT.SelectionChangeCommitted
        EncloserMT.WatermarkText = EncloserT.SelectedItem.ToString
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Enclosure IP] ='" & EncloserT.SelectedItem.ToString & "'")
        If IsDBNull(dradaRioRecordRow(0).Item("Enclosure IP DF")) Then
            ALTEnclosureDFT.Value = 1.0#
        Else
            ALTEnclosureDFT.Value = dradaRioRecordRow(0).Item("Enclosure IP DF")
        End If

        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Enclosure IP] ='" & EncloserT.SelectedItem.ToString & "'")
        If IsDBNull(dradaRioRecordRow(0).Item("Engine Enclosure IP DF")) Then
            EngineEnclosureDFMT.Value = 1.0#
        Else
            EngineEnclosureDFMT.Value = dradaRioRecordRow(0).Item("Engine Enclosure IP DF")
        End If

    End Sub
    ''' <summary>
    ''' One handler serves all three alternator factors, so the product is rebuilt whenever any of
    ''' them changes. For example, 0.95 × 0.9 × 1.0 gives an overall factor of 0.855.
    ''' </summary>
    Private Sub ALTAmbientTempDFT_ValueChanged(sender As Object, e As EventArgs) Handles ALTAmbientTempDFT.ValueChanged, ALTAltitudeDFT.ValueChanged, ALTEnclosureDFT.ValueChanged
        ALTOverallDFT.Value = ALTAmbientTempDFT.Value * ALTAltitudeDFT.Value * ALTEnclosureDFT.Value
    End Sub
    ''' <summary>
    ''' Engine counterpart of the alternator product, wired to the three engine factor controls in
    ''' the same way.
    ''' </summary>
    Private Sub EngineEnclosureDFMT_ValueChanged(sender As Object, e As EventArgs) Handles EngineAmbientTempDFMT.ValueChanged, EngineAltitudeDFMT.ValueChanged, EngineEnclosureDFMT.ValueChanged
        EngineOverallDFMT.Value = EngineAmbientTempDFMT.Value * EngineAltitudeDFMT.Value * EngineEnclosureDFMT.Value
    End Sub

    ''' <summary>
    ''' Reads the chosen file into a new DataSet, then passes each row of its first table to
    ''' eDOpenProjectParameters.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim ReadXMLData As New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using XMLReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' With DTD processing prohibited, a file that contains a DTD makes the reader
                ' throw. That lands in the Catch, which shows the not-a-calculation message.
                XMLReader.DtdProcessing = DtdProcessing.Prohibit
                ReadXMLData.ReadXml(XMLReader)
            End Using

            ' Only the first table's name is checked. It matches because the save handler writes a
            ' clone of "DG Set Sizing", and cloning keeps the table name.
            If ReadXMLData.Tables(0).TableName = "DG Set Sizing" Then
                ' The grid is cleared only after the name check passes, so choosing a wrong file
                ' keeps the current loads. An exception in the loop leaves the rows loaded so far
                ' in the grid.
                LoadDataGT.Rows.Clear()
                For I00 As Int32 = 0 To ReadXMLData.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(ReadXMLData.Tables(0).Rows(I00))
                Next I00
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' Reached only when reading and loading succeed. It then clears TextExtra and returns to
        ' the first tab.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Writes the grid's loads to the chosen .eDx file, with the schema embedded so that the open
    ''' handler can read it back.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Whether or not the file already exists, the target is left as an empty file before the
        ' table is written.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The rows go into a copy of the table's structure, so the file holds only this
        ' calculation and the shared table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("DG Set Sizing").Clone()
        For I00 As Int32 = 0 To LoadDataGT.Rows.Count - 1
            ' Each grid row gets a new row in the "DG Set Sizing" copy. eDSaveProjectParameters
            ' fills it using the grid index.
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), I00)
        Next I00

        ' WriteSchema stores the column types and table name along with the data. The open handler
        ' relies on that table name to accept the file.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)
        ' After saving, TextExtra is cleared and the form's Tag is set to "Data Modified".
        Me.TextExtra = "" : Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
