' Builds an Excel report for the aluminium busbar calculation picked in SavedDataGridT. The click
' handler gets a target .xls path, replaces any file there with a fresh copy of an embedded
' template, and may pass the workbook to dradaRioExcelInterOp. It then opens the workbook through
' the Jet OleDb connection kept in dradaRioReportXLSConnection. The saved record is found by
' Design ID and its fields are written cell by cell into the BusbarAL sheet, with a few figures
' computed here from the stored dimensions. The connection is closed in a Finally block before the
' success message.
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class eDPanelBusbarCalculationALF
    Inherits KryptonForm
#Region "Print Report"
    ''' <summary>
    ''' The steps run in a fixed order: check the selection, pick the file, copy the template, ask
    ''' about the index page, open the connection, write the cells, close.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' CurrentRow is read later to find the Design ID, so the handler stops here unless a saved
        ' row is selected.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process")
            Exit Sub
        End If
        ' An empty result means the dialog was cancelled; after this the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' Both branches end with a new template copy at the target path; an existing file is
        ' deleted first, and the handler stops if the delete fails.
        If System.IO.File.Exists(CType(eDMainF.eDOpenDlg.Tag, String)) Then
            If Not dradaRioReportFileDelete(CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
            ' Pauses half a second between deleting the old file and writing the new template
            ' copy.
            System.Threading.Thread.Sleep(500)
            ' The handler stops if the template cannot be written, so the connection below is
            ' never opened on a missing file.
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-Aluminium.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-Aluminium.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
        End If
        ' The return value of this dialog is discarded, so the report goes on whichever button
        ' closes it; only the checkbox state left in dradaRioCommandCheckBox is used next.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Asterisk)
        ' The workbook goes to dradaRioExcelInterOp only when "Export Index Page" is left
        ' unchecked, and this happens before the OleDb connection opens it.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(CType(eDMainF.eDOpenDlg.Tag, String), 1)
        End If
        ' With Jet 4.0 and Excel 8.0 the workbook is read as a 97-2003 .xls file; HDR=NO keeps row
        ' 1 as ordinary data, so cells such as A1 can be written.
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' The connection is opened outside the Try block, so if Open throws there is nothing for
        ' the Finally block to close.
        dradaRioReportXLSConnection.Open()
        Try
        ' Single quotes in the Design ID are doubled so the filter expression stays valid; for
        ' example A'1 becomes [Design ID]='A''1'. Only the first matching row is used below.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - AL").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' If no row matches, no cells are written, but the success message at the end is still
        ' shown.
        If dradaRioRecordRow.Count > 0 Then
            'BUSBAR SIZING REPORT ATTRIBUTES
            ''''''''''''''''''''''''''Input Parameter''''''''''''''''''''''''
            dradaRioReportExcelCellWrite("BusbarAL", "A1", "Licensee : " & dradaRioLicenseeName)
            ' Header cells join a label with a value and are written as text; from E15 on, raw
            ' field values are written without labels.
            dradaRioReportExcelCellWrite("BusbarAL", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("BusbarAL", "F2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("BusbarAL", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
            dradaRioReportExcelCellWrite("BusbarAL", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
            dradaRioReportExcelCellWrite("BusbarAL", "E5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
            dradaRioReportExcelCellWrite("BusbarAL", "E6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
            dradaRioReportExcelCellWrite("BusbarAL", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
            dradaRioReportExcelCellWrite("BusbarAL", "E7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
            ' Cells E15 to E49 take the stored input fields one to one, each in the row the
            ' template expects.
            dradaRioReportExcelCellWrite("BusbarAL", "E15", dradaRioRecordRow(0)("Load"))
            dradaRioReportExcelCellWrite("BusbarAL", "E16", dradaRioRecordRow(0)("Voltage"))
            dradaRioReportExcelCellWrite("BusbarAL", "E17", dradaRioRecordRow(0)("Min Op  Volt"))
            dradaRioReportExcelCellWrite("BusbarAL", "E18", dradaRioRecordRow(0)("Frequency"))
            dradaRioReportExcelCellWrite("BusbarAL", "E19", dradaRioRecordRow(0)("Altitude"))
            dradaRioReportExcelCellWrite("BusbarAL", "E20", dradaRioRecordRow(0)("Actual Current"))
            dradaRioReportExcelCellWrite("BusbarAL", "E21", dradaRioRecordRow(0)("Fault Level"))
            dradaRioReportExcelCellWrite("BusbarAL", "E22", dradaRioRecordRow(0)("Fault Duration"))
            dradaRioReportExcelCellWrite("BusbarAL", "E23", dradaRioRecordRow(0)("Ambient Temp"))
            dradaRioReportExcelCellWrite("BusbarAL", "E24", dradaRioRecordRow(0)("Final Temp"))
            ' The temperature difference is worked out here; for example a final temperature of 85
            ' and an ambient of 40 give 45. A DBNull in either field would throw.
            dradaRioReportExcelCellWrite("BusbarAL", "E25", dradaRioRecordRow(0)("Final Temp") - dradaRioRecordRow(0)("Ambient Temp"))
            dradaRioReportExcelCellWrite("BusbarAL", "E26", dradaRioRecordRow(0)("Permissible Final Temp At End Of Fualt"))
            dradaRioReportExcelCellWrite("BusbarAL", "E27", dradaRioRecordRow(0)("Temp Rise At Fault"))
            dradaRioReportExcelCellWrite("BusbarAL", "E28", dradaRioRecordRow(0)("Installation"))
            dradaRioReportExcelCellWrite("BusbarAL", "E29", dradaRioRecordRow(0)("Height"))
            dradaRioReportExcelCellWrite("BusbarAL", "E30", dradaRioRecordRow(0)("Depth"))
            dradaRioReportExcelCellWrite("BusbarAL", "E31", dradaRioRecordRow(0)("Grade"))
            dradaRioReportExcelCellWrite("BusbarAL", "E32", dradaRioRecordRow(0)("Temp Coeff of Resi At 20 D Cen"))
            dradaRioReportExcelCellWrite("BusbarAL", "E34", dradaRioRecordRow(0)("Busbar Quantity"))
            dradaRioReportExcelCellWrite("BusbarAL", "F34", dradaRioRecordRow(0)("Neutral Bus"))
            dradaRioReportExcelCellWrite("BusbarAL", "E35", dradaRioRecordRow(0)("Busbar Size MM"))
            dradaRioReportExcelCellWrite("BusbarAL", "F35", dradaRioRecordRow(0)("Neutral Busbar Size MM"))
            dradaRioReportExcelCellWrite("BusbarAL", "E36", dradaRioRecordRow(0)("Rated Ampacity"))
            dradaRioReportExcelCellWrite("BusbarAL", "E37", dradaRioRecordRow(0)("Phase X Section"))
            dradaRioReportExcelCellWrite("BusbarAL", "E38", dradaRioRecordRow(0)("Neutral X Section"))
            ' Total cross-section is three phase sections plus one neutral section; for example a
            ' phase of 600 and a neutral of 300 give 1800 + 300 = 2100.
            dradaRioReportExcelCellWrite("BusbarAL", "E39", (dradaRioRecordRow(0)("Phase X Section") * 3) + (dradaRioRecordRow(0)("Neutral X Section")))
            dradaRioReportExcelCellWrite("BusbarAL", "E40", dradaRioRecordRow(0)("Busbar Interleaving"))
            dradaRioReportExcelCellWrite("BusbarAL", "E41", dradaRioRecordRow(0)("Insulating Material"))
            dradaRioReportExcelCellWrite("BusbarAL", "E42", dradaRioRecordRow(0)("Material Constant K"))
            dradaRioReportExcelCellWrite("BusbarAL", "E43", dradaRioRecordRow(0)("Spacing"))
            dradaRioReportExcelCellWrite("BusbarAL", "E44", dradaRioRecordRow(0)("Distance"))
            dradaRioReportExcelCellWrite("BusbarAL", "E45", dradaRioRecordRow(0)("Width/Phase"))
            dradaRioReportExcelCellWrite("BusbarAL", "E46", dradaRioRecordRow(0)("Height/Phase"))
            dradaRioReportExcelCellWrite("BusbarAL", "E47", dradaRioRecordRow(0)("Support Interval"))
            dradaRioReportExcelCellWrite("BusbarAL", "E48", dradaRioRecordRow(0)("Length"))
            dradaRioReportExcelCellWrite("BusbarAL", "E49", dradaRioRecordRow(0)("Shearing Stength"))

            '''''''''''''''''''''BUSBAR ANALYSIS''''''''''''''''
            dradaRioReportExcelCellWrite("BusbarAL", "E74", dradaRioRecordRow(0)("Min BusBar for S C"))
            ' D1 to D8 go to consecutive rows E77 to E84; E85 is left as the template has it.
            dradaRioReportExcelCellWrite("BusbarAL", "E77", dradaRioRecordRow(0)("D1"))
            dradaRioReportExcelCellWrite("BusbarAL", "E78", dradaRioRecordRow(0)("D2"))
            dradaRioReportExcelCellWrite("BusbarAL", "E79", dradaRioRecordRow(0)("D3"))
            dradaRioReportExcelCellWrite("BusbarAL", "E80", dradaRioRecordRow(0)("D4"))
            dradaRioReportExcelCellWrite("BusbarAL", "E81", dradaRioRecordRow(0)("D5"))
            dradaRioReportExcelCellWrite("BusbarAL", "E82", dradaRioRecordRow(0)("D6"))
            dradaRioReportExcelCellWrite("BusbarAL", "E83", dradaRioRecordRow(0)("D7"))
            dradaRioReportExcelCellWrite("BusbarAL", "E84", dradaRioRecordRow(0)("D8"))
            dradaRioReportExcelCellWrite("BusbarAL", "E86", dradaRioRecordRow(0)("Overall DF"))
            dradaRioReportExcelCellWrite("BusbarAL", "E87", dradaRioRecordRow(0)("Actual Amp Capacity"))
            dradaRioReportExcelCellWrite("BusbarAL", "E88", dradaRioRecordRow(0)("Ampacity Margin"))
            dradaRioReportExcelCellWrite("BusbarAL", "E90", dradaRioRecordRow(0)("Ampere Density"))
            dradaRioReportExcelCellWrite("BusbarAL", "E93", dradaRioRecordRow(0)("Resistance"))
            dradaRioReportExcelCellWrite("BusbarAL", "E95", dradaRioRecordRow(0)("DC Resistance"))
            ' temp is a cubic in the phase cross-section divided by 100; for a section of 1000, x
            ' = 10 gives 0.01 + 0.7 - 0.076 + 0.5842 = 1.2182.
            Dim temp = ((0.00001 * (dradaRioRecordRow(0)("Phase X Section") / 100) ^ 3 + 0.007 * (dradaRioRecordRow(0)("Phase X Section") / 100) ^ 2) - (0.0076 * (dradaRioRecordRow(0)("Phase X Section") / 100))) + 0.5842
            ' The height-to-width ratio picks which quadratic in temp gives comp. With a width of
            ' zero the division gives Infinity and falls in the last band; with a height and width
            ' of zero the result is NaN, no band matches, and comp stays 0.
            Dim ratio As Double = dradaRioRecordRow(0)("Height/Phase") / dradaRioRecordRow(0)("Width/Phase")
            Dim comp As Double
            ' Example: a height of 100 and a width of 10 give a ratio of 10, so the 8 to 16 band
            ' applies; with temp = 1.2182 that gives comp ≈ 0.0000594 + 0.0024364 + 0.963 =
            ' 0.9655.
            If ratio < 4 Then
                comp = 0.994
            ElseIf ratio >= 4 And ratio < 8 Then
                comp = (0.00009 * temp * temp - 0 * temp + 0.994)
            ElseIf ratio >= 8 And ratio < 16 Then
                comp = (0.00004 * temp * temp + 0.002 * temp + 0.963)
            ElseIf ratio >= 16 And ratio <= 240 Then
                comp = (0.00003 * temp * temp + 0.002 * temp + 0.961)
            ElseIf ratio > 240 Then
                comp = (0.00001 * temp * temp + 0.003 * temp + 0.951)
            End If
            ' comp is written only to the report and is not stored back in the record.
            dradaRioReportExcelCellWrite("BusbarAL", "E97", comp)
            ' AC resistance, inductance, impedance and the Y-phase drop are rounded to five
            ' decimals for display only.
            dradaRioReportExcelCellWrite("BusbarAL", "E98", Math.Round(dradaRioRecordRow(0)("AC Resistance"), 5))
            dradaRioReportExcelCellWrite("BusbarAL", "E100", Math.Round(dradaRioRecordRow(0)("Inductance"), 5))
            dradaRioReportExcelCellWrite("BusbarAL", "E101", Math.Round(dradaRioRecordRow(0)("Impedance"), 5))
            dradaRioReportExcelCellWrite("BusbarAL", "E102", dradaRioRecordRow(0)("Voltage Drop"))
            dradaRioReportExcelCellWrite("BusbarAL", "E103", dradaRioRecordRow(0)("Voltage DropD P"))
            dradaRioReportExcelCellWrite("BusbarAL", "E104", Math.Round(dradaRioRecordRow(0)("Y Ph Volt Drop"), 5))
            dradaRioReportExcelCellWrite("BusbarAL", "E105", dradaRioRecordRow(0)("RB Ph Receiving End Voltage"))
            dradaRioReportExcelCellWrite("BusbarAL", "E106", dradaRioRecordRow(0)("Y Ph Receiving End Voltage"))
            dradaRioReportExcelCellWrite("BusbarAL", "E107", dradaRioRecordRow(0)("Volt Imbalance"))
            dradaRioReportExcelCellWrite("BusbarAL", "E108", dradaRioRecordRow(0)("Voltage Drop DP"))
            '''''''''''''''''''FORCE ANALYSIS'''''''''''''''''''''''
            Dim c = (dradaRioRecordRow(0)("Spacing") - dradaRioRecordRow(0)("Width/Phase")) / (dradaRioRecordRow(0)("Width/Phase") + dradaRioRecordRow(0)("Height/Phase"))
            Dim ratio1 As Double = dradaRioRecordRow(0)("Width/Phase") / dradaRioRecordRow(0)("Height/Phase")
            ' Format turns the ratio into a string rounded to six decimals, which is then
            ' converted back to Double, so the band tests use the rounded value; for example
            ' 0.0999999 becomes .1 and falls in the 0.1 to 0.125 band.
            ratio1 = Format(ratio1, "#.######")
            Dim Fh As Double
            ' The bands are tested in increasing order of width/height, eleven in all, and each
            ' gives a sixth-degree polynomial in c. A width of 10 and a height of 100 give 0.1,
            ' which selects the second band.
            If ratio1 < 0.1 Then
                Fh = (-0.067 * c ^ 6 + 0.538 * c ^ 5 - 1.83 * c ^ 4 + 3.447 * c ^ 3 - 3.905 * c ^ 2 + 2.696 * c - 0.004)
            ElseIf ratio1 >= 0.1 And ratio1 < 0.125 Then
                Fh = (-0.144 * c ^ 6 + 1.011 * c ^ 5 - 2.872 * c ^ 4 + 4.359 * c ^ 3 - 3.99 * c ^ 2 + 2.362 * c + 0.199)
            ElseIf ratio1 >= 0.125 And ratio1 < 0.1875 Then
                Fh = (0.007 * c ^ 6 + 0.002 * c ^ 5 - 0.27 * c ^ 4 + 1.074 * c ^ 3 - 1.866 * c ^ 2 + 1.662 * c + 0.317)
            ElseIf ratio1 >= 0.1875 And ratio1 < 0.25 Then
                Fh = (-0.125 * c ^ 6 + 0.839 * c ^ 5 - 2.275 * c ^ 4 + 3.328 * c ^ 3 - 3.01 * c ^ 2 + 1.79 * c + 0.396)
            ElseIf ratio1 >= 0.25 And ratio1 < 0.4 Then
                Fh = (-0.17 * c ^ 6 + 1.166 * c ^ 5 - 3.184 * c ^ 4 + 4.482 * c ^ 3 - 3.589 * c ^ 2 + 1.748 * c + 0.502)
            ElseIf ratio1 >= 0.4 And ratio1 < 0.5 Then
                Fh = (0.01 * c ^ 6 - 0.072 * c ^ 5 + 0.13 * c ^ 4 + 0.083 * c ^ 3 - 0.538 * c ^ 2 + 0.651 * c + 0.7)
            ElseIf ratio1 >= 0.5 And ratio1 < 1 Then
                Fh = (0.002 * c ^ 6 - 0.009 * c ^ 5 + 0.041 * c ^ 4 + 0.303 * c ^ 3 - 0.636 * c ^ 2 + 0.596 * c + 0.761)
            ElseIf ratio1 >= 1 And ratio1 < 2 Then
                Fh = (-0.009 * c ^ 6 + 0.077 * c ^ 5 - 0.251 * c ^ 4 + 0.409 * c ^ 3 - 0.348 * c ^ 2 + 0.142 * c + 0.978)
            ElseIf ratio1 >= 2 And ratio1 < 5 Then
                Fh = (-0.016 * c ^ 6 + 0.106 * c ^ 5 - 0.243 * c ^ 4 + 0.161 * c ^ 3 + 0.188 * c ^ 2 - 0.326 * c + 1.15)
            ElseIf ratio1 >= 5 And ratio1 < 100 Then
                Fh = (0.107 * c ^ 6 - 0.732 * c ^ 5 + 1.972 * c ^ 4 - 2.727 * c ^ 3 + 2.126 * c ^ 2 - 0.981 * c + 1.275)
            ElseIf ratio1 >= 100 Then
                Fh = (0.257 * c ^ 6 - 1.74 * c ^ 5 + 4.653 * c ^ 4 - 6.261 * c ^ 3 + 4.541 * c ^ 2 - 1.786 * c + 1.395)
            End If
            ' Fh is computed here and not read from the record; the force results that follow are
            ' stored fields copied as they are.
            dradaRioReportExcelCellWrite("BusbarAL", "E118", Fh)
            dradaRioReportExcelCellWrite("BusbarAL", "E119", dradaRioRecordRow(0)("Electrodynamic Force"))
            dradaRioReportExcelCellWrite("BusbarAL", "E120", dradaRioRecordRow(0)("BB Section Force"))
            dradaRioReportExcelCellWrite("BusbarAL", "E131", dradaRioRecordRow(0)("Bending Stress"))
            dradaRioReportExcelCellWrite("BusbarAL", "E137", dradaRioRecordRow(0)("Insulator Type"))
            dradaRioReportExcelCellWrite("BusbarAL", "E138", dradaRioRecordRow(0)("Groove Depth"))
            dradaRioReportExcelCellWrite("BusbarAL", "E139", dradaRioRecordRow(0)("Thikness"))
            dradaRioReportExcelCellWrite("BusbarAL", "E140", dradaRioRecordRow(0)("No of Supports"))
            dradaRioReportExcelCellWrite("BusbarAL", "E141", dradaRioRecordRow(0)("Shearing Stength of Insulator"))
            dradaRioReportExcelCellWrite("BusbarAL", "E144", dradaRioRecordRow(0)("Tolerable Force On Insulator"))
            dradaRioReportExcelCellWrite("BusbarAL", "E145", dradaRioRecordRow(0)("Factor of Safty for Insulator"))
            ''''''''''''Thermal Analysis''''''''''''''''
            dradaRioReportExcelCellWrite("BusbarAL", "E153", Math.Round(dradaRioRecordRow(0)("Final Temp Rise"), 2))
        End If
        Finally
            ' Closing in Finally releases the workbook even when a cell write or a missing field
            ' throws; in that case the success message below is skipped.
            dradaRioReportXLSConnection.Close()
        End Try
        ' This is reached after any run that does not throw, including the case where no record
        ' matched and no data cells were written.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!")
    End Sub
#End Region

End Class
