' Serves the saved-design panel of the IEEE 80 grid earthing form. It exports the selected stored
' design to an Excel report, clones it under a new Design ID, and deletes it. It also closes the
' form's flyout panels and fills the riser conductor size list from library data. Each
' saved-design action finds its data row by matching the grid's current DesignID cell against the
' [Design ID] column of the "Grid Earthing Design IEEE:80" table, and uses only the first match.
' The handlers share the dradaRioRecordRow field, so each one reassigns it before use, and copy
' and delete mark the form's Tag as "Data Modified".
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft
Imports System
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Math
Imports System.Threading
Imports System.Windows.Forms
Imports System.Security
Imports System.Security.Permissions
Partial Public Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Builds the report in this order: check a row is selected, pick a target file, copy the
    ''' embedded template there, optionally run the index-page step, then write the design's values
    ''' into fixed cells over an OleDb connection.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' With nothing selected, the handler stops here, before any dialog or file work.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False)
            Exit Sub
        End If
        ' An empty return means the user cancelled; the chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag, not from this return value.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If
        ' An existing file at the target path is deleted first so the template is written fresh.
        ' If the delete fails, the handler stops and the old file stays.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            ' The workbook is created by copying the embedded template resource; if the copy
            ' fails, the handler stops before any connection is opened.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-GridEarthing-IEEE80.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-GridEarthing-IEEE80.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If

        ' The answer is taken afterwards from dradaRioCommandCheckBox, the "Export Index Page"
        ' check box, not from this call's return value.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)

        ' When the box is left unchecked, dradaRioExcelInterOp runs on the new workbook before the
        ' OleDb connection is opened on that file.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If
        ' Excel 8.0 targets the .xls format of the template. HDR=NO stops the first sheet row from
        ' being treated as column names, so cells from row 1 down can be addressed.
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the connection even if a cell write or row lookup throws. The
        ' exception still propagates, so the success message is skipped.
        Try
        ' If no saved row has this Design ID, the first dradaRioRecordRow(0) access below throws.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        'General Information of Design
        dradaRioReportExcelCellWrite("GE-IEEE80", "A1", "Licensee : " & dradaRioLicenseeName)
        ' The header lines come from licensee globals rather than the design row, so they are
        ' written even before the row is read.
        dradaRioReportExcelCellWrite("GE-IEEE80", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("GE-IEEE80", "E2", "email : " & dradaRioEmailID)

        ' Each value goes to a fixed cell of sheet "GE-IEEE80" in the template; moving a field in
        ' the template means changing its address here too.
        dradaRioReportExcelCellWrite("GE-IEEE80", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        'Design Input Data
        dradaRioReportExcelCellWrite("GE-IEEE80", "E20", dradaRioRecordRow(0)("Symmetrical S C Current"))
        ' Input values are passed on as the stored objects, without rounding or unit text.
        dradaRioReportExcelCellWrite("GE-IEEE80", "E21", dradaRioRecordRow(0)("S C Current Diversion Factor"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E22", dradaRioRecordRow(0)("Current Decrement Factor"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E23", dradaRioRecordRow(0)("S C Current Clearing Time"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E24", dradaRioRecordRow(0)("System voltage"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E25", dradaRioRecordRow(0)("System Grounding"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E26", dradaRioRecordRow(0)("Duration of Shock"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E27", dradaRioRecordRow(0)("M F For Future"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E28", dradaRioRecordRow(0)("Grid Resistance Required"))

        'Soil Data
        dradaRioReportExcelCellWrite("GE-IEEE80", "E30", dradaRioRecordRow(0)("Soil Resistivity"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E31", dradaRioRecordRow(0)("Surface Resistivity"))
        ' Column names must match the table's columns character for character; an unknown name
        ' throws an ArgumentException at this lookup.
        dradaRioReportExcelCellWrite("GE-IEEE80", "E32", dradaRioRecordRow(0)("Sarface Layer Thikness"))

        dradaRioReportExcelCellWrite("GE-IEEE80", "E37", dradaRioRecordRow(0)("Length Of Grid"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E38", dradaRioRecordRow(0)("Width of Grid"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E39", dradaRioRecordRow(0)("Grid Conductor Depth Of Burial"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E42", dradaRioRecordRow(0)("Shape of Grid Conductor"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E43", dradaRioRecordRow(0)("Grid Conductor Spacing"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E47", dradaRioRecordRow(0)("Depth of Earthing Stations"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E48", dradaRioRecordRow(0)("Number Of Earthing Stations"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E49", dradaRioRecordRow(0)("Earthing Electrode Diameter"))
        ' The same depth as E47 is written again, scaled by 1000; a stored 3 becomes 3000.
        dradaRioReportExcelCellWrite("GE-IEEE80", "E51", dradaRioRecordRow(0)("Depth of Earthing Stations") * 1000)
        dradaRioReportExcelCellWrite("GE-IEEE80", "E54", dradaRioRecordRow(0)("Ambient Temperature"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E55", dradaRioRecordRow(0)("Weight of operating person"))

        'Grid Material Specifications
        dradaRioReportExcelCellWrite("GE-IEEE80", "E57", dradaRioRecordRow(0)("Grid Earthing Material Type"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E58", dradaRioRecordRow(0)("Reference Temperature"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E59", dradaRioRecordRow(0)("Resistivity At 20"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E60", dradaRioRecordRow(0)("Maximum  Material Temp"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E61", dradaRioRecordRow(0)("Type Of Joint"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E62", dradaRioRecordRow(0)("Corrosion Allowance"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E63", dradaRioRecordRow(0)("Temp Coeff of Resistivity at Ref Temp"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E64", dradaRioRecordRow(0)("Reciprocal of Temperature Co-efficient"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E65", dradaRioRecordRow(0)("Specific Weight"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E66", dradaRioRecordRow(0)("Thermal Co-eff of Resistance At 0"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E67", dradaRioRecordRow(0)("Thermal Capacity (TCAP)"))

        'Design Output  Data
        dradaRioReportExcelCellWrite("GE-IEEE80", "E71", dradaRioRecordRow(0)("Grid Area"))


        dradaRioReportExcelCellWrite("GE-IEEE80", "E76", dradaRioRecordRow(0)("Actual Short Circuit Current"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E80", dradaRioRecordRow(0)("Strip condcutor area required"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E82", dradaRioRecordRow(0)("Actual area after corrosion allowance"))

        'Grid Conductor
        dradaRioReportExcelCellWrite("GE-IEEE80", "E84", dradaRioRecordRow(0)("Grid Conductor Size"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E85", dradaRioRecordRow(0)("Grid Conductor Area"))
        ' Rounded to two decimals inside a text label; a weight of 1.2345 is written as "Weight:
        ' 1.23 kg/Mtr".
        dradaRioReportExcelCellWrite("GE-IEEE80", "G84", "Weight: " & Math.Round(dradaRioRecordRow(0)("Grid Conductor Weight"), 2) & " kg/Mtr")

        'Grid Conductor Section length & Grid Rod
        dradaRioReportExcelCellWrite("GE-IEEE80", "E90", dradaRioRecordRow(0)("Conductor Length Wise"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E91", dradaRioRecordRow(0)("Conductor Width Wise"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E94", dradaRioRecordRow(0)("Conductor Length"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E95", dradaRioRecordRow(0)("Total Length of Ground Rod"))
        ' "LS" is read as a column name exactly as it stands.
        dradaRioReportExcelCellWrite("GE-IEEE80", "E97", dradaRioRecordRow(0)("LS"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E98", dradaRioRecordRow(0)("Additional Grid Conductor"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E100", dradaRioRecordRow(0)("Grid Conductor Total Length"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E107", dradaRioRecordRow(0)("Grid Resistance"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E109", dradaRioRecordRow(0)("Ground Potential Rise"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E114", dradaRioRecordRow(0)("Surface Layer Derating Factor"))


        dradaRioReportExcelCellWrite("GE-IEEE80", "E117", dradaRioRecordRow(0)("Step Voltage"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E121", dradaRioRecordRow(0)("StepTolerable Voltage"))

        dradaRioReportExcelCellWrite("GE-IEEE80", "E138", dradaRioRecordRow(0)("Irregularity Factor (Ki)"))

        dradaRioReportExcelCellWrite("GE-IEEE80", "E147", dradaRioRecordRow(0)("Mesh Co-efficient (Km)"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E153", dradaRioRecordRow(0)("Touch Voltage"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E156", dradaRioRecordRow(0)("Touch Tolerable Voltage"))


        dradaRioReportExcelCellWrite("GE-IEEE80", "E166", dradaRioRecordRow(0)("No of Pedestal"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E167", dradaRioRecordRow(0)("Avg Riser Length"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E168", dradaRioRecordRow(0)("Riser Shape of Grid Conductor"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E169", dradaRioRecordRow(0)("Riser Size"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E170", dradaRioRecordRow(0)("Riser Material"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E171", dradaRioRecordRow(0)("Riser Qty"))
        dradaRioReportExcelCellWrite("GE-IEEE80", "E172", dradaRioRecordRow(0)("Riser Weight"))


        ' B10 sits outside the E-column block; each write is independent, so the order of these
        ' calls does not matter.
        dradaRioReportExcelCellWrite("GE-IEEE80", "B10", dradaRioRecordRow(0)("Ground Rod Selection"))

        ' Math.Round without digits gives a whole number using the default round-half-to-even
        ' rule, so 12.5 becomes 12 and 13.5 becomes 14.
        dradaRioReportExcelCellWrite("GE-IEEE80", "G163", Math.Round(dradaRioRecordRow(0)("Grid Conductor Weight")))


        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' Reached only when every write succeeded, since an exception inside the Try skips this
        ' line.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False)
    End Sub
    ''' <summary>
    ''' Clones the selected design into a new row whose Design ID is the original ID with a
    ''' three-digit random suffix.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            Exit Sub
        End If
        ' Randomize seeds Rnd from the system timer, so suffixes differ between runs.
        Randomize()
        ' Rnd is in [0,1), so 900*Rnd()+100 truncated by Int gives 100 to 999.
        Dim iRand As Integer = Int(((900) * Rnd()) + 100) '(upperbound - lowerbound + 1) * Rnd() + lowerbound
        ' Draws again until no row has the ID plus the suffix. Only the ID part needs quote
        ' escaping, since the suffix is digits.
        Do While dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & iRand & "'").Length > 0
            iRand = Int(((900) * Rnd()) + 100)
        Loop
        ' Confirmation comes after a free suffix is found; answering No leaves the table
        ' unchanged.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False) <> DialogResult.Yes Then
            Exit Sub
        End If
        ' Rows.Add() with no values appends a row holding default values at once; it is wrapped in
        ' an array because the shared field is a DataRow array.
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Rows.Add()}
        ' Copies every column of the source row, Design ID included, into the new row through a
        ' separate array; the next line replaces the ID.
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
        ' The ID and suffix are joined as text, e.g. "GE1" & 457 gives "GE1457".
        dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & iRand
        ' Called while dradaRioRecordRow points at the new copy.
        eDProjectCalculationRetrieve()
        ' Tag records that the dataset changed.
        Tag = "Data Modified"
    End Sub
    ''' <summary>
    ''' Removes the selected design from both the dataset and the grid after confirmation.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Requires exactly one selected row; zero or several both show the same message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False)
            Exit Sub
        End If
        ' Any answer other than Yes cancels the deletion.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) <> DialogResult.Yes Then 'Delete Object Data
            Exit Sub
        End If
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Grid Earthing Design IEEE:80").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' DataRow.Delete marks a loaded row as Deleted until changes are accepted, but removes at
        ' once a row added since the last AcceptChanges, such as a copy made this session.
        dradaRioRecordRow(0).Delete()
        ' The grid row is removed separately from the data row, so the grid and the table both
        ' lose the design.
        SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
        Tag = "Data Modified"
    End Sub
    ''' <summary>
    ''' Closes the material flyout from its close button.
    ''' </summary>
    Private Sub eDFlyClose_Click(sender As Object, e As EventArgs) Handles eDMaterialFlyClose.Click
        eDMaterialFlyout.Close()
    End Sub
    Private Sub eDOptionsFlyClose_Click(sender As Object, e As EventArgs) Handles eDOptionsFlyClose.Click
        eDOptionsFlyout.Close()
    End Sub
    ''' <summary>
    ''' The options flyout also closes when its header group loses focus.
    ''' </summary>
    Private Sub eDOptionsHG_Leave(sender As Object, e As EventArgs) Handles eDOptionsHG.Leave
        eDOptionsFlyout.Close()
    End Sub
    ''' <summary>
    ''' The material flyout also closes when its header group loses focus.
    ''' </summary>
    Private Sub eDMaterialHG_Leave(sender As Object, e As EventArgs) Handles eDMaterialHG.Leave
        eDMaterialFlyout.Close()
    End Sub
    Private Sub eDRiserCalculationFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDRiserCalculationFlyCloseB.Click
        eDRiserCalculationFlyOut.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the riser size list from the library rows matching the chosen conductor shape.
    ''' </summary>
    Private Sub RiserConductorT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles RiserConductorShapeT.SelectionChangeCommitted
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & RiserConductorShapeT.SelectedItem.ToString & "'")
        ' CopyToDataTable throws on an empty row set, so the size list is only rebuilt when at
        ' least one row matches; otherwise the previous sizes stay.
        If dradaRioRecordRow.Count > 0 Then
            RiserConductorSizeT.Items.Clear()
            ' The helper fills the combo from the "Conductor Size" values of the matched rows,
            ' treating duplicates as one entry.
            dradaRioGetDistinctTableColumnData(RiserConductorSizeT, dradaRioRecordRow.CopyToDataTable, "Conductor Size")
            ' Selects the first listed size after the rebuild.
            RiserConductorSizeT.SelectedIndex = 0
        End If
    End Sub

End Class
