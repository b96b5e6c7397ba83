' Saves and loads the earthing-conductor sizing inputs as XML project files. Both handlers stop if
' dradaRioOpenSaveDLG returns an empty string, and otherwise take the file path from
' eDMainF.eDOpenDlg.Tag. Opening accepts a file only when its first table has the expected name,
' then gives that table's first row to eDOpenProjectParameters. Saving fills a fresh row through
' eDSaveProjectParameters.
Imports System.IO
Imports System.Xml
Partial Public Class eDPECS_IEC603645542011F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eDOpenProject.Click
        Dim eDDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Dim rdr As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external resources that the file refers
            ' to.
            rdr.XmlResolver = Nothing
            Try
                ' The Finally block closes the reader even when ReadXml throws.
                eDDataSet.ReadXml(rdr)
            Finally
                rdr.Close()
            End Try
            ' A file with no tables, or a matching table with no rows, throws here or on the next
            ' line and is reported through the Catch below.
            If (eDDataSet.Tables(0).TableName = "Protective Earthing Conductor Sizing IEC:60364") Then
                eDOpenProjectParameters(eDDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' The success message is reached only after the table-name check passes.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes the current inputs as the one row of a copy of the table's layout to the chosen file;
    ''' the project's table is left as it was.
    ''' </summary>
    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Either branch leaves an empty file at the chosen path before WriteXml runs.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Clone()
        ' Rows.Add() with no values adds a default row and returns it. The shared
        ' dradaRioRecordRow field holds it for filling.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
