' Event handlers on the earth-resistivity form that work on the "Earth Resistivity Measurement
' Method" table of dradaRioProjectToolsDataSet. In that table one saved calculation is the set of
' rows that share a Design ID. Open, report, copy and delete each find that set from the Design ID
' in SavedDataGridT with a DataTable.Select filter that doubles single quotes. Each of these
' handlers reassigns the shared array dradaRioRecordRow before reading it. Copy and delete change
' the table and set the form's Tag to "Data Modified". The two direction handlers call
' eDDirectionCalculation, copy the input boxes and the ...TT boxes into a row of
' DirectionDataGridIP, then call AddPoinToGraph and close eDFlyOut.
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports unvell.ReoGrid
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports dradaRio.eDCommonProjectFileIO
Imports System.Threading
Imports System.ComponentModel.DataAnnotations
Imports Telerik.WinControls.UI
Imports System.Data.OleDb
Partial Public Class eDEarthResistivityCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Loads the selected saved calculation back into the form. The direction grid is emptied first
    ''' so its old rows do not mix with the loaded ones. Each matching table row is then passed to
    ''' eDOpenProjectParameters in the order Select returns it, ResultB is clicked in code, and the
    ''' first tab is shown.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        If SavedDataGridT.SelectedRows.Count > 0 Then
            DirectionDataGridIP.Rows.Clear()
            ' Doubling single quotes keeps the ID inside the filter literal, so an ID O'Hara
            ' becomes [Design ID]='O''Hara' rather than ending the string early.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' When no row matches, nothing is loaded, but ResultB is still clicked and the tab
            ' still switches.
            If dradaRioRecordRow.Count > 0 Then
                For i = 0 To dradaRioRecordRow.Count - 1
                    eDOpenProjectParameters(dradaRioRecordRow(i))
                Next
            End If
            ' PerformClick raises ResultB's Click event at once, so its handler runs before the
            ' tab change below.
            ResultB.PerformClick()
            eDTabControl.SelectedIndex = 0
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
        End If

    End Sub
  
    ''' <summary>
    ''' Writes the selected calculation into a fresh copy of the embedded Excel template. The target
    ''' path is read back from eDMainF.eDOpenDlg.Tag after dradaRioOpenSaveDLG returns. An empty
    ''' return ends the handler before any file is touched.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count > 0 Then
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
                Exit Sub
            Else
                ' An existing file is deleted and a new template copy takes its place. Cells not
                ' written below therefore keep the template's content and not an older report's.
                ' If the delete or the copy fails, the handler stops before anything is written.
                If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                    If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                    Threading.Thread.Sleep(500)
                    If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Soil Resistivity.xls", eDMainF.eDOpenDlg.Tag) = False Then
                        Exit Sub
                    End If
                Else
                    If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Soil Resistivity.xls", eDMainF.eDOpenDlg.Tag) = False Then
                        Exit Sub
                    End If
                End If

                ' Jet 4.0 with "Excel 8.0" opens .xls workbooks. HDR=NO treats the first sheet row
                ' as data, so an address like A1 means the sheet's real first row.
                dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
                ' The connection opens before Try, so a failed Open raises without reaching Close.
                ' Once it is open, Finally closes it whether the writes succeed or throw.
                dradaRioReportXLSConnection.Open()
                Try
                ' If no row matches, the index 0 reads below throw. Finally still closes the
                ' connection, and the success message is never shown.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Project Details
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A1", "Licensee : " & dradaRioLicenseeName)
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A2", "Phone : " & dradaRioContactNo)
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "E2", "email : " & dradaRioEmailID)
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "E5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "E7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
                ' Only the first matched row supplies the average written to D92.
                dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "D92", dradaRioRecordRow(0).Item("Average Value of Resistance"))

                eDCellNo = 12
                For i = 0 To dradaRioRecordRow.Count - 1
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "B" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "C" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North East Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "D" & eDCellNo.ToString, dradaRioRecordRow(i).Item("East input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "E" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South East Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "F" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "G" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South West Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "H" & eDCellNo.ToString, dradaRioRecordRow(i).Item("West Input"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "I" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North West Input"))

                    eDCellNo += 1
                Next

                ' The second block uses the same column order but takes the fields without "Input"
                ' and starts at row 31. It can use rows 31 to 91, which is 61 records, before it
                ' meets the average in D92.
                eDCellNo = 31
                For i = 0 To dradaRioRecordRow.Count - 1
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "B" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "C" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North East"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "D" & eDCellNo.ToString, dradaRioRecordRow(i).Item("East"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "E" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South East"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "F" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "G" & eDCellNo.ToString, dradaRioRecordRow(i).Item("South West"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "H" & eDCellNo.ToString, dradaRioRecordRow(i).Item("West"))
                    dradaRioReportExcelCellWrite("SOIL RESISTIVITY", "I" & eDCellNo.ToString, dradaRioRecordRow(i).Item("North West"))

                    eDCellNo += 1
                Next
                Finally
                    ' Runs on both success and exception, so the workbook file is released either
                    ' way.
                    dradaRioReportXLSConnection.Close()
                End Try
                ' Reached only when every write in Try completed.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If

    End Sub

    ''' <summary>
    ''' Duplicates every row of the selected design under a new Design ID, made by appending a
    ''' three-digit number to the old ID as text.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        Dim Copy As Integer
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value in [0,1), so 900*Rnd()+100 lies in [100,1000) and Int gives 100
            ' to 999; for example, Rnd()=0.5 gives 550. Randomize above seeds Rnd from the system
            ' timer, so separate runs draw different numbers.
            Copy = Int((999 - 100 + 1) * Rnd() + 100)
            ' Draws again until no row carries the candidate ID. The & operator joins text, not
            ' sums, so ID P1 with 550 probes [Design ID]='P1550'.
            Do While dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & Copy & "'").Length > 0
                Copy = Int((999 - 100 + 1) * Rnd() + 100)
            Loop

            ' The number is picked before the question is asked; answering No discards it and
            ' changes nothing.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                ' The no-argument Add creates a row with default values and appends it. Its values
                ' are then replaced by those of a row of the selected design ID, one copy a row
                ' (distance), all under the same new ID.
                For Each FoundRow In dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                    ' dradaRioRecordRow is an array field, so the new row is wrapped in a
                    ' one-element array and used as element 0.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Rows.Add()}
                    ' ItemArray copies every column, including the old Design ID, which the next
                    ' line replaces.
                    dradaRioRecordRow(0).ItemArray = FoundRow.ItemArray.ToArray
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & Copy
                Next
                eDProjectCalculationRetrieve()
                ' Here and in DeleteB_Click the form's Tag is set to this text after the table
                ' changes.
                Me.Tag = "Data Modified"
            End If
        End If


    End Sub

    ''' <summary>
    ''' After confirmation, removes every table row of the selected design and then its row in
    ''' SavedDataGridT.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                ' This filter reads the ID from SelectedRows(0), with the same quote doubling as
                ' the other handlers.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                For i = 0 To dradaRioRecordRow.Length - 1
                    ' DataRow.Delete marks loaded rows as Deleted until AcceptChanges, and drops
                    ' rows added since the last AcceptChanges at once. Neither case disturbs this
                    ' loop, because it walks the Select array and not the table.
                    dradaRioRecordRow(i).Delete()
                Next
                ' The grid row is removed directly instead of the grid being rebuilt from the
                ' table.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If

        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
   
    ''' <summary>
    ''' Appends one measurement row to DirectionDataGridIP once all ten input boxes pass
    ''' dradaRioInputValidityCheck. A failed check leaves the grid, the chart and the flyout as they
    ''' were.
    ''' </summary>
    Private Sub DirectionADDB_Click(sender As Object, e As EventArgs) Handles DirectionADDB.Click


        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {WestT, SouthWestT, SouthT, SouthEastT, NorthWestT, NorthT, NorthEastT, IrregularityT, EastT, DistanceT}) Then
            Exit Sub
        Else

            ' Runs before the copy, so the ...TT and ResistanceTT values read below are whatever
            ' they hold after this call returns.
            eDDirectionCalculation()

            ' Rows.Add appends at the end, so Count - 1 is the new row's index on every line
            ' below. The input boxes fill the ...IGT columns and the ...TT boxes fill the ...GT
            ' columns.
            Me.DirectionDataGridIP.Rows.Add()
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("DistanceGT").Value = Me.DistanceT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthIGT").Value = Me.NorthT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthEastIGT").Value = Me.NorthEastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("EastIGT").Value = Me.EastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthEastIGT").Value = Me.SouthEastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthIGT").Value = Me.SouthT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthWestIGT").Value = Me.SouthWestT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("WestIGT").Value = Me.WestT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthWestIGT").Value = Me.NorthWestT.Value

            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthGT").Value = Me.NorthTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthEastGT").Value = Me.NorthEastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("EastGT").Value = Me.EastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthEastGT").Value = Me.SouthEastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthGT").Value = Me.SouthTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("SouthWestGT").Value = Me.SouthWestTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("WestGT").Value = Me.WestTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("NorthWestGT").Value = Me.NorthWestTT.Value

            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("AvrgResistanceGT").Value = Me.ResistanceTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Cells("IrregularityFactorGT").Value = Me.IrregularityT.Value
            ' Selecting the new row makes it the row that DirectionChangeB_Click edits, since that
            ' handler writes to SelectedRows(0).
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.Rows.Count - 1).Selected = True
            ' The chart is updated and the flyout closed only after every cell of the row is
            ' filled.
            AddPoinToGraph()
            eDFlyOut.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the selected grid row in place with the same column mapping as DirectionADDB_Click.
    ''' With no selection nothing runs; with several rows selected, only SelectedRows(0) changes.
    ''' </summary>
    Private Sub DirectionChangeB_Click(sender As Object, e As EventArgs) Handles DirectionChangeB.Click
        If Me.DirectionDataGridIP.SelectedRows.Count > 0 Then
            ' Called before the copy, as in DirectionADDB_Click, so the ...TT values read below
            ' are those left after it returns.
            eDDirectionCalculation()

            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("DistanceGT").Value = Me.DistanceT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthIGT").Value = Me.NorthT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthEastIGT").Value = Me.NorthEastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("EastIGT").Value = Me.EastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthEastIGT").Value = Me.SouthEastT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthIGT").Value = Me.SouthT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthWestIGT").Value = Me.SouthWestT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("WestIGT").Value = Me.WestT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthWestIGT").Value = Me.NorthWestT.Value

            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthGT").Value = Me.NorthTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthEastGT").Value = Me.NorthEastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("EastGT").Value = Me.EastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthEastGT").Value = Me.SouthEastTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthGT").Value = Me.SouthTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("SouthWestGT").Value = Me.SouthWestTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("WestGT").Value = Me.WestTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("NorthWestGT").Value = Me.NorthWestTT.Value

            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("AvrgResistanceGT").Value = Me.ResistanceTT.Value
            Me.DirectionDataGridIP.Rows.Item(Me.DirectionDataGridIP.SelectedRows(0).Index).Cells("IrregularityFactorGT").Value = Me.IrregularityT.Value
            ' As in DirectionADDB_Click, the chart call and eDFlyOut.Close come after the row edit
            ' is complete.
            AddPoinToGraph()
            eDFlyOut.Close()
        End If
    End Sub
End Class
