' Opens and saves a single busbar sizing calculation as an XML file matching the .eDx pattern.
' Both handlers first call dradaRioOpenSaveDLG, stop if it returns an empty string, and then read
' the chosen path from eDMainF.eDOpenDlg.Tag. Opening loads the file into a DataSet, checks the
' first table's name and passes that table's first row to eDOpenProjectParameters. Saving fills
' one row of a cloned table through eDSaveProjectParameters and writes that table to the path.
' Both handlers clear TextExtra after success.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Xml
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms

Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    '*************************************************************************
    '*                   Open Saved Project Calculation                      *
    '*************************************************************************
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click

        ' ReadXml fills this DataSet from the file, so its tables and columns come from the file
        ' rather than from the project's own schema.
        Dim OpenPanelBusbarCBIPDataSet As New DataSet

        If (dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "") Then Return

        Try
            Using OpenXmlReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external resources such as DTDs that the
            ' file refers to.
            OpenXmlReader.XmlResolver = Nothing
            OpenPanelBusbarCBIPDataSet.ReadXml(OpenXmlReader)
            End Using

            ' A file with no tables, or an empty first table, makes Tables(0) or Rows(0) throw,
            ' and so does any failure in eDOpenProjectParameters; all of these land in the Catch
            ' and show the same message as a wrong table name.
            If OpenPanelBusbarCBIPDataSet.Tables(0).TableName = "Panel Busbar Sizing Calculations - CBIP" Then
                eDOpenProjectParameters(OpenPanelBusbarCBIPDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Return
            End If

        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        TextExtra = ""
        ' These steps run only after a successful load, since every failure path returns first.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True

    End Sub

    '*************************************************************************
    '*               Save Project Calculation Button Click Event             *
    '*************************************************************************
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click

        If (dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "") Then Return

        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            ' Close releases the handle that File.Create returns, so the later WriteXml can open
            ' the same path.
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The file holds only this calculation, written from an empty copy of the table; the
        ' project's own table gets no row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Clone()
        ' Rows.Add with no arguments appends a row of default values, which
        ' eDSaveProjectParameters then fills.
        Dim eDSaveRow As DataRow = eDSaveTable.Rows.Add()
        eDSaveProjectParameters(eDSaveRow)
        ' The clone keeps the source table's name, which is the name the open handler checks for
        ' when reading the file back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Return

    End Sub

End Class
