' Copies, deletes, saves and opens records of the "Panel Busbar Sizing Calculations - AL" table in
' the shared project dataset, with each record picked by the Design ID of the saved grid's current
' row. Copy and delete change the dataset in place and set Me.Tag to "Data Modified". Save and
' open go through dradaRioOpenSaveDLG, which must return a non-empty string before
' eDMainF.eDOpenDlg.Tag is read as the file path. Save writes one row as XML, and open loads the
' first row of such a file after checking its table name.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Data
Imports unvell.ReoGrid.IO.OpenXML
Imports unvell.ReoGrid.IO.OpenXML.Schema
Imports unvell.ReoGrid.IO.OpenXML.Utility

Imports System.IO
Imports System.Xml
Imports System.Math
Imports System.Linq
Imports System.Drawing
Imports System.Windows.Forms

Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D

Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Imports dradaRio.eDCrypt
Imports dradaRio.eDColorS
Imports dradaRio.eDGridView
Imports dradaRio.eDFormControls
Imports dradaRio.eDImageFiltering
Imports dradaRio.eDGridViewFilters

'*************************************************************************************************************************************************************************
Partial Public Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
'*************************************************************************************************************************************************************************
#Region "Global Variable Declaration"
#Region "Main Tab"
#End Region
#End Region
#Region "Saved Tab"
#Region "Saved Tab Button Events"
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then 'Project Calculation Selected
            Randomize()
            ' Rnd is in [0,1), so 900 * Rnd + 100 truncated by Int gives a suffix from 100 to 999;
            ' for example Rnd = 0.5 gives 550.
            Dim eDRandomization = CInt(Int((999 - 100 + 1) * Rnd() + 100))
            ' Keeps drawing a suffix until no row has the ID with the suffix appended, so Design
            ' ID "B1" with 550 is tested as "B1550". Single quotes are doubled so the value stays
            ' one literal in the Select filter.
            Do While dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandomization).Replace("'", "''") & "'").Length > 0
                eDRandomization = CInt(Int((999 - 100 + 1) * Rnd() + 100))
            Loop

            ' Nothing is copied unless the user answers Yes.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value,
                              MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                              False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then

                ' Rows.Add() with no arguments appends a row with default values and returns it.
                ' The row is wrapped in a one-element array because the shared dradaRioRecordRow
                ' holds the result of Select calls elsewhere.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Rows.Add()}
                ' The filter matches the source row, not the blank row just added. Its whole
                ' ItemArray, Design ID included, is copied into the new row.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray

                ' Replaces the copied ID with the ID and suffix that the loop above found free, so
                ' the two rows no longer share a key.
                dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomization
                ' Runs only after the new Design ID is in place.
                eDProjectCalculationRetrieve()

                Me.Tag = "Data Modified"
            End If
        End If
    End Sub
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then 'Project Calculation Selected
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                              False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' Select returns every matching row, and only the first one, at index 0, is
                ' deleted.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete removes a row that was added since the last AcceptChanges and
                ' marks any other row as Deleted.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed separately from the data row, so the two stay in step
                ' without a rebind.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            ' Reached when no row or more than one row is selected.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                           False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
#End Region
#Region "Menu Strip Button Events"
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDOpenProjectData As New DataSet
        ' An empty return means the dialog was cancelled.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then
            Exit Sub
        Else
            Try
                Using dradaRioPathFileXML As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' A file carrying a DTD makes ReadXml throw, and the Catch below handles that
                ' case.
                dradaRioPathFileXML.DtdProcessing = DtdProcessing.Prohibit
                eDOpenProjectData.ReadXml(dradaRioPathFileXML)
                End Using
                ' Only the first table is checked. Its name matches the name the save handler
                ' writes, because Clone keeps the table name.
                If eDOpenProjectData.Tables(0).TableName = "Panel Busbar Sizing Calculations - AL" Then
                    ' Only the first row is loaded. A file with an empty table throws here and
                    ' ends up in the same Catch.
                    eDOpenProjectParameters(eDOpenProjectData.Tables(0).Rows(0))
                Else
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                                   False, Nothing, Nothing, MessageBoxIcon.None)
                    Exit Sub
                End If
            Catch ex As Exception
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                               False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End Try
        End If
        ' Reached only when no Exit Sub above was taken.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                       False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        ' Shows the first tab and enables the results tab, which now holds the opened data.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then
            Exit Sub
        Else
            ' An existing file is deleted and recreated empty before it is written.
            If File.Exists(eDMainF.eDOpenDlg.Tag) Then
                File.Delete(eDMainF.eDOpenDlg.Tag)
                ' Close releases the stream that File.Create returns, so WriteXml can open the
                ' same path.
                File.Create(eDMainF.eDOpenDlg.Tag).Close()
            Else
                File.Create(eDMainF.eDOpenDlg.Tag).Close()
            End If
        End If
        ' The file holds only this calculation, written from an empty copy of the table; the
        ' project's own table gets no row. The table name it writes is what the open handler checks.
        Dim eDSaveTable As System.Data.DataTable = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Clone()
        Dim eDSaveRow As System.Data.DataRow = eDSaveTable.Rows.Add()
        ' The form's values are written into the detached row.
        eDSaveProjectParameters(eDSaveRow)
        ' WriteXml with only a path writes data without a schema, so DataSet.ReadXml in the open
        ' handler infers the columns when it reads the file back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                       False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
#End Region
#End Region
'**********************************************************************************************************
End Class
'**********************************************************************************************************
