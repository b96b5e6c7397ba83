' Handles three buttons on the IEEE 80 grid earthing form: working out riser conductor quantity
' and weight from library tables, and opening or saving the form's inputs as an XML scratch file.
' After dradaRioOpenSaveDLG returns a non-empty result, open and save read the chosen path from
' eDMainF.eDOpenDlg.Tag. eDOpenProjectParameters and eDSaveProjectParameters move the values
' between a single row and the form. Save writes a copy of the table "Grid Earthing Design
' IEEE:80", and open accepts a file only when its first table has that name.
Imports dradaRio.dradaRioGlobals
Imports System.IO
Imports System.Xml

Partial Public Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "   Events() Declarations"
    'Calculate Weight
    Private Sub eDRiserCalculationFlyCalB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDRiserCalculationFlyCalB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", NoofPedestalsT, AvgPedestalHeightT) Then Exit Sub
        ' Quantity is pedestals times average height times two, for example 10 pedestals at 1.5
        ' gives 30.
        RiserConductorQtyTT.Value = NoofPedestalsT.Value * AvgPedestalHeightT.Value * 2

        ' Both lookups need an exact text match. If either finds no row, the weight box is left
        ' unchanged, and so is any unlisted shape.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Size]=" & "'" & RiserConductorSizeT.Text & "'")
        Dim CMRows = dradaRioLibraryDataSet.Tables("ES IEEE80 Material Constants").Select("[Earthing Conductor Material]=" & "'" & RiserMaterialT.Text & "'")
        If dradaRioRecordRow.Count > 0 AndAlso CMRows.Count > 0 Then
            Select Case RiserConductorShapeT.Text
                Case "CABLE"
                    ' Since 0.785375 is about π/4, squaring the diameter from sqrt(4A/π) gives
                    ' back roughly the area A. For example, A = 50 mm² becomes 5e-5 m², which is
                    ' then multiplied by specific weight and 1000. ROD and WIRE use the same
                    ' formula.
                    RiserConductorWeightTT.Value = (0.785375 * Math.Sqrt(dradaRioRecordRow(0)("Cross Section Area (sq mm)") * 4 / Math.PI) ^ 2 * 0.000001) * CMRows(0)("Specific weight") * 1000
                Case "ROD"
                    RiserConductorWeightTT.Value = (0.785375 * Math.Sqrt(dradaRioRecordRow(0)("Cross Section Area (sq mm)") * 4 / Math.PI) ^ 2 * 0.000001) * CMRows(0)("Specific weight") * 1000
                Case "STRIP"
                    ' A strip's area is width times thickness, for example 25 × 3 = 75 mm², or
                    ' 7.5e-5 m².
                    RiserConductorWeightTT.Value = (dradaRioRecordRow(0)("Width Of Conductor (mm)") * dradaRioRecordRow(0)("Thickness Of Conductor (mm)") * 0.000001) * CMRows(0)("Specific weight") * 1000
                Case "WIRE"
                    RiserConductorWeightTT.Value = (0.785375 * Math.Sqrt(dradaRioRecordRow(0)("Cross Section Area (sq mm)") * 4 / Math.PI) ^ 2 * 0.000001) * CMRows(0)("Specific weight") * 1000
            End Select
        End If
    End Sub
    'Open Calculation Parameters
    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim OpenCalculationDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using CalxmlReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, external resources referenced by the file are not fetched while it
            ' is read.
            CalxmlReader.XmlResolver = Nothing
            OpenCalculationDataSet.ReadXml(CalxmlReader)
            End Using
            ' A file with no tables or no rows throws here and falls through to the same message
            ' in the Catch block.
            If OpenCalculationDataSet.Tables(0).TableName = "Grid Earthing Design IEEE:80" Then eDOpenProjectParameters(OpenCalculationDataSet.Tables(0).Rows(0)) Else dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' This runs only on success; every failure path exits before it.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    'Save Calculation Parameters
    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Any old file is replaced by an empty one. Close releases the handle from File.Create so
        ' WriteXml can open the path.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The file gets a copy of the table's columns only, so it holds this calculation alone and
        ' the project's table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Clone()
        ' The blank row is added to the copy and placed in the shared dradaRioRecordRow array, so
        ' eDSaveProjectParameters fills that row.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
#End Region
End Class
