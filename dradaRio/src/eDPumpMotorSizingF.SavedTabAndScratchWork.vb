' Manages the pump motor sizing form's saved calculations and its scratch-work files. Save, copy
' and delete change rows of the shared "Pump Motor Sizing" table in dradaRioProjectToolsDataSet,
' and each finds its row by Design ID with DataTable.Select. Open, report, copy and delete act on
' the row that is current in SavedDataGridT. Scratch-work files are XML written from a one-row
' clone of that table and read back into a fresh DataSet; both paths hand rows to
' eDSaveProjectParameters or eDOpenProjectParameters. The shared dradaRioRecordRow array holds the
' row being worked on, and Tag becomes "Data Modified" after saves, copies and deletes.
Imports dradaRio.dradaRioGlobals
Imports System.IO
Imports System.Xml


Partial Public Class eDPumpMotorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Checks the project detail fields and then picks a target row: the existing row with the same
    ''' Design ID once the user agrees to overwrite, or a new row otherwise. It fills that row from
    ''' the form and reloads the saved list.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT,
                                         RevisionDateT, DesignByT, EquipmentIDT) Then Exit Sub

        'Checking If Design With Same ID Exists
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' The ID is upper-cased before the lookup and the stored value comes from this box. Single
        ' quotes are doubled so that the ID stays inside the filter literal, e.g. O'NEIL becomes
        ' [Design ID]='O''NEIL'.
        If dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On overwrite the existing row is reused in place. Only the first match, index 0,
                ' is written at the save step.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                ' Answering No leaves both the table and the form unchanged.
                Exit Sub
            End If
        Else
            ' Rows.Add() with no arguments appends an empty row to the table at once. It is
            ' wrapped in a one-element array so that both branches can use dradaRioRecordRow(0).
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Rows.Add()}
        End If

        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Reloads the saved list so that the new or overwritten calculation appears in it.
        eDProjectCalculationRetrieve()
    End Sub
    ''' <summary>
    ''' Needs a selected grid row, but takes the Design ID from CurrentRow. If no table row matches,
    ''' nothing is loaded, yet the tabs are still switched and enabled.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If Not SavedDataGridT.SelectedRows.Count > 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" &
                                                       Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' A matching row is copied into the form through eDOpenProjectParameters. Only the first
        ' match is used.
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Returns to the first tab and unlocks the results and saved tabs for the loaded
        ' calculation.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
    End Sub
    ''' <summary>
    ''' Builds an Excel report for the selected calculation. It copies an embedded .xls template to
    ''' the path the user chooses, then writes labels and values into fixed cells of the
    ''' PumpMotorSizingCalculation sheet through an OLE DB connection.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If Not SavedDataGridT.SelectedRows.Count > 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty return means the dialog was cancelled. After this call, the chosen path is read
        ' from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing file is deleted first and the template is then written in its place. The
        ' method stops if either the delete or the template copy fails.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            System.Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Pump Motor Sizing Calculation.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Pump Motor Sizing Calculation.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If
        ' Shows a question dialog with an "Export Index Page" check box. Its state is read
        ' afterwards through dradaRioCommandCheckBox.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True,
                       "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)

        ' When the box is left unchecked, dradaRioExcelInterOp is called with 1 on the new file
        ' before the connection opens.
        If Not dradaRioCommandCheckBox.Checked Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        ' Connects with Jet 4.0 in Excel 8.0 mode with HDR=NO, so the sheet's first row is treated
        ' as data rather than as column names.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the connection even when a lookup or a cell write throws. In
        ' that case the success dialog is not shown, because the exception passes on.
        Try

        ' Looks the record up again from the grid's current Design ID. Index 0 is used without a
        ' count check.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" &
                                            Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Header block in A1 to B7: licensee details, then the project fields of the record.
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "D2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        ' Input block in B11 to B23. Where the record stores a unit, it goes into column D beside
        ' its value.
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B11", dradaRioRecordRow(0)("Static Suction Head"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B12", dradaRioRecordRow(0)("Static Discharge Head"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B13", dradaRioRecordRow(0)("Inlet Diameter And Outlet Diameter"))
        ' The diameters are rounded to 4 decimals, e.g. 0.123456 becomes 0.1235.
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B14", Math.Round(dradaRioRecordRow(0)("Pump Inlet Diameter"), 4))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B15", Math.Round(dradaRioRecordRow(0)("Pump Outlet Diameter"), 4))

        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B16", dradaRioRecordRow(0)("Fluid Type"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B17", dradaRioRecordRow(0)("Fluid Density"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B18", dradaRioRecordRow(0)("Fluid Flow Required"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "D18", dradaRioRecordRow(0)("Fluid Flow Required Unit"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B19", dradaRioRecordRow(0)("Fluid Flow Time Required"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "D19", dradaRioRecordRow(0)("Fluid Flow Time Required Unit"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B20", dradaRioRecordRow(0)("Fraction Loss in Pipe"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B21", dradaRioRecordRow(0)("Pump Efficiency"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B22", dradaRioRecordRow(0)("Motor Efficiency"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B23", dradaRioRecordRow(0)("Safety Margin"))

        ' Result block in B25 to B35. The selected motor rating's unit goes into D35.
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B25", dradaRioRecordRow(0)("Flow Rate"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B26", dradaRioRecordRow(0)("Inlet Velocity"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B27", dradaRioRecordRow(0)("Outlet Velocity"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B28", dradaRioRecordRow(0)("Velocity Head Inlet"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B29", dradaRioRecordRow(0)("Velocity Head Outlet"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B30", dradaRioRecordRow(0)("Difference in Velocity Head"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B31", dradaRioRecordRow(0)("Total Head"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B32", dradaRioRecordRow(0)("Actual Total Head (After Friction Losses)"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B33", dradaRioRecordRow(0)("Pump Hydraulic Power"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B34", dradaRioRecordRow(0)("Motor/Pump Shaft Power"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "B35", dradaRioRecordRow(0)("Motor Rating Selected"))
        dradaRioReportExcelCellWrite("PumpMotorSizingCalculation", "D35", dradaRioRecordRow(0)("Motor Rating Selected Unit"))

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Duplicates the selected calculation under a new Design ID made of the old one plus a
    ''' three-digit suffix. It returns silently unless exactly one row is selected.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If Not SavedDataGridT.SelectedRows.Count = 1 Then Exit Sub
        ' Rnd returns values from 0 up to but not including 1, so this gives a whole number from
        ' 100 to 999, e.g. Rnd = 0.5 gives Int(900 * 0.5 + 100) = 550. A number that gives an
        ' existing ID is drawn again.
        Randomize()
        Dim RandomCopyNo As Integer = Int((999 - 100 + 1) * Rnd() + 100)
        ' Keeps drawing a new suffix while the combined ID already exists. For example, source P1
        ' with draw 550 checks "P1550".
        Do While dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & RandomCopyNo).Replace("'", "''") & "'").Length > 0
            RandomCopyNo = Int((999 - 100 + 1) * Rnd() + 100)
        Loop
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information,
                          "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) =
            DialogResult.Yes Then
            ' The new row is added before the values are copied. The ItemArray copy also brings
            ' over the source's Design ID, which is replaced on the next step.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Rows.Add()}
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" &
             Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
            ' Sets the copy's ID to the source ID followed by the suffix drawn above, e.g. P1 and
            ' 550 give P1550.
            dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomCopyNo
            ' Reloads the saved list so that the copy is shown.
            eDProjectCalculationRetrieve()
            Tag = "Data Modified"
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected calculation after confirmation. It shows a notice instead when the
    ''' number of selected rows is not exactly one.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Select("[Design ID]='" &
                                                   Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete removes a row that is still in the Added state at once. Other
                ' rows are only marked Deleted until changes are accepted.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly instead of reloading the list.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
    ''' <summary>
    ''' Loads a scratch-work .eDx file. The file is read into a new DataSet, and the first row of
    ''' its first table goes into the form only if that table's name is "Pump Motor Sizing".
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDXMLDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            Using XmlR As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' With no resolver, the reader does not fetch external resources that the file
                ' refers to.
                XmlR.XmlResolver = Nothing
                eDXMLDataSet.ReadXml(XmlR)
            End Using
            ' A file with no tables or no rows throws here or on the next line. The Catch below
            ' then shows the same "not a calculation file" message.
            If eDXMLDataSet.Tables(0).TableName = "Pump Motor Sizing" Then
                eDOpenProjectParameters(eDXMLDataSet.Tables(0).Rows(0))
                TextExtra = ""
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information,
                               "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Shows the inputs tab and enables results for the loaded calculation.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes the form's current calculation to a scratch-work .eDx XML file at the chosen path.
    ''' The file it writes is what eDOpenProject_Click reads back.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' Any existing file is deleted and recreated empty before WriteXml fills it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The new row goes into an empty clone of the project table, so WriteXml writes only this
        ' calculation and nothing is added to the project data.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' The table name "Pump Motor Sizing" is written into the file along with the row.
        ' eDOpenProject_Click checks that name when the file is read back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
