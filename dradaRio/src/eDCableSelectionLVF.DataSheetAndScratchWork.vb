' The form's event handlers export the chosen LV cable construction to an Excel datasheet and save
' or reopen a single calculation as an XML file. Each handler starts with dradaRioOpenSaveDLG, and
' the code relies on it to leave the chosen path in eDMainF.eDOpenDlg.Tag; an empty result from it
' ends the handler. Export copies an embedded workbook template to that path, then writes header
' and construction cells one at a time through an OleDb Jet connection that is closed in Finally.
' Save writes one row filled by eDSaveProjectParameters together with its schema, and open reads
' that file back, passing its first row to eDOpenProjectParameters only when the table name
' matches.
Imports DevComponents.DotNetBar.Controls
Imports System.Data.OleDb
Imports System.Xml

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "eDEvent Handelers"
    ''' <summary>
    ''' The template is copied afresh on every export, so any cell not written below keeps the
    ''' template's content. An existing file is removed only after the user answers Yes, and a No, a
    ''' failed delete or a failed copy ends the export before any connection is opened.
    ''' </summary>
    Private Sub ExportToDataSheetB_Click(sender As Object, e As EventArgs) Handles ExportToExcelB.Click
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Already Exists. Overwrite?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = System.Windows.Forms.DialogResult.Yes Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Threading.Thread.Sleep(500)
                If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableDatasheet-LV.xls", eDMainF.eDOpenDlg.Tag) Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableDatasheet-LV.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If

        ' by sheet name:
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' HDR=NO makes Jet treat no row as a header, so the single column of each one-cell range
        ' is named F1, which is why every UPDATE sets F1. The connection opens outside the Try, so
        ' if opening fails the exception skips the Finally.
        dradaRioReportXLSConnection.Open()
        Try

        ' Each UPDATE targets a one-cell range such as A1:A1 on the LVDataSheet sheet, so only
        ' that cell is replaced. OleDb parameters bind by position to "?", so "@F1" is only a
        ' label.
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$A1:A1] SET F1=?", dradaRioReportXLSConnection)
        ' Header cells A1, A2 and C2 carry the licensee details from shared fields with a label in
        ' front, for example "Phone : " followed by the contact number.
        dradaRioReportData.Parameters.AddWithValue("@F1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$A2:A2] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Phone : " & dradaRioContactNo)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$C2:C2] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "email : " & dradaRioEmailID)
        dradaRioReportData.ExecuteNonQuery()

        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$A3:A3] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Project : " & ProjectNameT.Text)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$A5:A5] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Designed By : " & DesignByT.Text)
        dradaRioReportData.ExecuteNonQuery()

        ' Rows 7 to 16 of column B hold the construction, one control per row in this order:
        ' material, shape, insulation, strands, core, fillers, inner sheath, armour type, armour
        ' material and outer sheath.
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B7:B7] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorMaterialTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B8:B8] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorShapeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B9:B9] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", InsulationTypeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B10:B10] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorStrandsTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B11:B11] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", CoreTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        ' When an optional layer's checkbox is cleared, the literal text 'NA' is written instead,
        ' so those cells are always overwritten. Armour fills both B14 and B15 in either branch.
        If FillersCheckTTT.Checked Then
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B12:B12] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", FillersTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
        Else
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B12:B12] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
        End If
        dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B13:B13] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", InnerSheathTTT.Text)
        dradaRioReportData.ExecuteNonQuery()
        If ArmourCheckTTT.Checked Then
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B14:B14] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", ArmourTypeTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B15:B15] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", ArmourMaterialTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
        Else
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B14:B14] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B15:B15] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
        End If
        If OuterSheathCheckTTT.Checked Then
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B16:B16] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", OuterSheathTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
        Else
            dradaRioReportData = New OleDbCommand("UPDATE [LVDataSheet$B16:B16] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
        End If

        Finally
            ' Closing in Finally releases the workbook even when an UPDATE throws. The exception
            ' then propagates, and the success message below is not shown.
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Each of these close buttons shuts one flyout; the calculated-parameters button closes
    ''' eDCableDataFlyout.
    ''' </summary>
    Private Sub eDProtectedDeviceFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDProtectedDeviceFlyOutCloseB.Click
        eDProtectionDeviceFlyOut.Close()
    End Sub
    Private Sub eDHarmonicFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDHarmonicFlyoutCloseB.Click
        eDHarmonicFlyout.Close()
    End Sub
    Private Sub eDCalculationOptionsFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDCalculationOptionsFlyoutCloseB.Click
        eDCalculationOptionsFlyout.Close()
    End Sub
    Private Sub eDCalculatedParametersFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDCalculatedParametersFlyoutCloseB.Click
        eDCableDataFlyout.Close()
    End Sub
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDScratchDataSet As New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            ' The path was set by dradaRioOpenSaveDLG; an empty result already returned above.
            Dim eDXMLReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external DTDs or entities that the file
            ' refers to, so only the file's own content is parsed.
            eDXMLReader.XmlResolver = Nothing
            Try
                ' The schema written by save lets ReadXml rebuild the table under its original
                ' name. Closing in Finally frees the file even when parsing fails.
                eDScratchDataSet.ReadXml(eDXMLReader)
            Finally
                eDXMLReader.Close()
            End Try
            ' The table name is the only check that the file holds an LV cable selection
            ' calculation. A file with no tables or no rows throws here instead and lands in the
            ' Catch, which shows the same message.
            If eDScratchDataSet.Tables(0).TableName = "Cable Selection - LV System" Then
                eDOpenProjectParameters(eDScratchDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any exception ends up here, including one thrown while eDOpenProjectParameters is
            ' filling the controls, so the form can be left holding part of the loaded values.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' These steps run only after a successful load: the extra title text is cleared, the first
        ' tab is selected and the results tab is enabled.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' An existing file is deleted and recreated empty without asking, unlike export; WriteXml
        ' below then writes over it.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The new row is filled by eDSaveProjectParameters in an empty copy of the table, so the
        ' file holds only this calculation and the project's table is left as it is.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Clone()
        ' The shared field dradaRioRecordRow is replaced by a one-element array holding the new
        ' row. Rows.Add() with no arguments adds a row of default values and returns it.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteSchema stores the table name and column types along with the data, and the open
        ' handler relies on that name for its check.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

#End Region
End Class
