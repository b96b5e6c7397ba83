' Builds an Excel report for the busbar calculation row picked in SavedDataGridT. It first checks
' that a row is selected, asks for a target path, and copies a workbook template out of the
' embedded resources to that path. Next it asks whether to keep the index page, then opens the
' workbook through Jet OleDb and fills fixed cells of the BusbarCU sheet. Most values are copied
' from the matching row of the "Panel Busbar Sizing Calculations - CU" table. A few are derived on
' the spot: the temperature rise, the total cross-section, a correction constant and an overall
' factor computed from fitted polynomials. Every step after the dialog takes the file path from
' eDMainF.eDOpenDlg.Tag.
Imports System.Data.OleDb
Partial Public Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click

        ' Without a selected row there is nothing to report, so the method stops before any file
        ' dialog appears or any file is touched.
        If SavedDataGridT.SelectedRows.Count = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty string from the save dialog is treated as a cancel. In that case no file is
        ' created or deleted.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' Both variables are Double. Width_to_Thickness is later given a formatted string and
        ' converted back to a number.
        Dim Overall_DF, Width_to_Thickness As Double
        ' Both branches write the same template to the chosen path. An existing file is deleted
        ' first, and the method quits if that deletion reports failure.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            ' There is a half-second pause between deleting the old file and writing the template
            ' to the same path.
            Threading.Thread.Sleep(500)
            ' A False result from the resource copy ends the method before any dialog or
            ' connection is opened.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-Copper.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-Copper.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' The answer is read from dradaRioCommandCheckBox below, not from a return value.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' Only when the Export Index Page box is left unchecked is the workbook passed to
        ' dradaRioExcelInterOp with 1. That happens before the OleDb connection is opened, so the
        ' call works on the file before any cell is written.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If
        ' The Jet 4.0 provider with "Excel 8.0" reads and writes the legacy .xls format. HDR=NO
        ' stops the first row from being treated as column names, which lets cells such as A1 be
        ' addressed like any other data cell.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' Open sits outside the Try, so the Finally below only ever closes a connection that
        ' actually opened.
        dradaRioReportXLSConnection.Open()
        Try
        ' The row is looked up by the grid's current row, not by SelectedRows. Quotes are doubled
        ' for the DataTable filter syntax, so an ID of A'1 becomes [Design ID]='A''1'. Every later
        ' read uses element 0, so an ID with no match throws on the first access; the Finally
        ' still closes the connection and the exception leaves the method.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CU").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Header cells combine a fixed label with the licensee details and project fields. Input
        ' and result values go into column E, with a second value in F where a row pairs phase and
        ' neutral.
        dradaRioReportExcelCellWrite("BusbarCU", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("BusbarCU", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("BusbarCU", "F2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("BusbarCU", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("BusbarCU", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("BusbarCU", "E5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("BusbarCU", "E6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("BusbarCU", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("BusbarCU", "E7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        dradaRioReportExcelCellWrite("BusbarCU", "E15", dradaRioRecordRow(0)("Load"))
        dradaRioReportExcelCellWrite("BusbarCU", "E16", dradaRioRecordRow(0)("Voltage"))
        dradaRioReportExcelCellWrite("BusbarCU", "E17", dradaRioRecordRow(0)("Min Op  Volt"))
        dradaRioReportExcelCellWrite("BusbarCU", "E18", dradaRioRecordRow(0)("Frequency"))
        dradaRioReportExcelCellWrite("BusbarCU", "E19", dradaRioRecordRow(0)("Altitude"))
        dradaRioReportExcelCellWrite("BusbarCU", "E20", dradaRioRecordRow(0)("Actual Current"))
        dradaRioReportExcelCellWrite("BusbarCU", "E21", dradaRioRecordRow(0)("Fault Level"))
        dradaRioReportExcelCellWrite("BusbarCU", "E22", dradaRioRecordRow(0)("Fault Duration"))
        dradaRioReportExcelCellWrite("BusbarCU", "E23", dradaRioRecordRow(0)("Ambient Temp"))
        dradaRioReportExcelCellWrite("BusbarCU", "E24", dradaRioRecordRow(0)("Final Temp"))
        ' The temperature rise is computed here rather than read from the table. For example,
        ' Final Temp 85 and Ambient Temp 50 give 35.
        dradaRioReportExcelCellWrite("BusbarCU", "E25", dradaRioRecordRow(0)("Final Temp") - dradaRioRecordRow(0)("Ambient Temp"))
        dradaRioReportExcelCellWrite("BusbarCU", "E26", dradaRioRecordRow(0)("Permissible Final Temp At End Of Fualt"))
        dradaRioReportExcelCellWrite("BusbarCU", "E27", dradaRioRecordRow(0)("Temp Rise At Fault"))
        dradaRioReportExcelCellWrite("BusbarCU", "E28", dradaRioRecordRow(0)("Installation"))
        dradaRioReportExcelCellWrite("BusbarCU", "E29", dradaRioRecordRow(0)("Height"))
        dradaRioReportExcelCellWrite("BusbarCU", "E30", dradaRioRecordRow(0)("Depth"))
        dradaRioReportExcelCellWrite("BusbarCU", "E31", dradaRioRecordRow(0)("Grade"))
        dradaRioReportExcelCellWrite("BusbarCU", "E32", dradaRioRecordRow(0)("Temp Coeff of Resi At 20 D Cen"))
        dradaRioReportExcelCellWrite("BusbarCU", "E34", dradaRioRecordRow(0)("Busbar Quantity"))
        dradaRioReportExcelCellWrite("BusbarCU", "F34", dradaRioRecordRow(0)("Neutral Bus"))
        dradaRioReportExcelCellWrite("BusbarCU", "E35", dradaRioRecordRow(0)("Busbar Size MM"))
        dradaRioReportExcelCellWrite("BusbarCU", "F35", dradaRioRecordRow(0)("Neutral Busbar Size MM"))
        dradaRioReportExcelCellWrite("BusbarCU", "E36", dradaRioRecordRow(0)("Rated Ampacity"))
        dradaRioReportExcelCellWrite("BusbarCU", "E37", dradaRioRecordRow(0)("Phase X Section"))
        dradaRioReportExcelCellWrite("BusbarCU", "E38", dradaRioRecordRow(0)("Neutral X Section"))
        ' This is the total conductor section: three phases plus the neutral. For example, a phase
        ' section of 1000 and a neutral section of 500 give 3500.
        dradaRioReportExcelCellWrite("BusbarCU", "E39", dradaRioRecordRow(0)("Phase X Section") * 3 + dradaRioRecordRow(0)("Neutral X Section"))
        dradaRioReportExcelCellWrite("BusbarCU", "E40", dradaRioRecordRow(0)("Busbar Interleaving"))
        dradaRioReportExcelCellWrite("BusbarCU", "E41", dradaRioRecordRow(0)("Insulating Material"))
        dradaRioReportExcelCellWrite("BusbarCU", "E42", dradaRioRecordRow(0)("Material Constant K"))
        dradaRioReportExcelCellWrite("BusbarCU", "E43", dradaRioRecordRow(0)("Spacing"))
        dradaRioReportExcelCellWrite("BusbarCU", "E44", dradaRioRecordRow(0)("Distance"))
        dradaRioReportExcelCellWrite("BusbarCU", "E45", dradaRioRecordRow(0)("Width/Phase"))
        dradaRioReportExcelCellWrite("BusbarCU", "E46", dradaRioRecordRow(0)("Height/Phase"))
        dradaRioReportExcelCellWrite("BusbarCU", "E47", dradaRioRecordRow(0)("Support Interval"))
        dradaRioReportExcelCellWrite("BusbarCU", "E48", dradaRioRecordRow(0)("Length"))
        dradaRioReportExcelCellWrite("BusbarCU", "E49", dradaRioRecordRow(0)("Shearing Stength"))
        dradaRioReportExcelCellWrite("BusbarCU", "E74", dradaRioRecordRow(0)("Min BusBar for S C"))
        dradaRioReportExcelCellWrite("BusbarCU", "E77", dradaRioRecordRow(0)("D1"))
        dradaRioReportExcelCellWrite("BusbarCU", "E78", dradaRioRecordRow(0)("D2"))
        dradaRioReportExcelCellWrite("BusbarCU", "E79", dradaRioRecordRow(0)("D3"))
        dradaRioReportExcelCellWrite("BusbarCU", "E80", dradaRioRecordRow(0)("D4"))
        dradaRioReportExcelCellWrite("BusbarCU", "E81", dradaRioRecordRow(0)("D5"))
        dradaRioReportExcelCellWrite("BusbarCU", "E83", dradaRioRecordRow(0)("Overall DF"))
        ' The capacity and margin are rounded to two decimals before writing; the other copied
        ' values keep full precision.
        dradaRioReportExcelCellWrite("BusbarCU", "E84", Math.Round(dradaRioRecordRow(0)("Actual Amp Capacity"), 2))
        dradaRioReportExcelCellWrite("BusbarCU", "E85", Math.Round(dradaRioRecordRow(0)("Ampacity Margin"), 2))
        dradaRioReportExcelCellWrite("BusbarCU", "E87", dradaRioRecordRow(0)("Ampere Density"))
        dradaRioReportExcelCellWrite("BusbarCU", "E90", dradaRioRecordRow(0)("Resistance"))
        dradaRioReportExcelCellWrite("BusbarCU", "E92", dradaRioRecordRow(0)("DC Resistance"))
        ' d is a cubic in the phase cross-section divided by 100. For example, a section of 1000
        ' gives x = 10, so d = 0.00001*1000 + 0.007*100 - 0.0076*10 + 0.5842 = 1.2182. d only
        ' feeds Constant below.
        Dim d As Object = (0.00001 * (dradaRioRecordRow(0)("Phase X Section") / 100) ^ 3 + 0.007 * (dradaRioRecordRow(0)("Phase X Section") / 100) ^ 2 - 0.0076 * (dradaRioRecordRow(0)("Phase X Section") / 100) + 0.5842)
        ' This ratio is Height/Phase over Width/Phase, the inverse of Width_to_Thickness used
        ' further down. Width 10 and height 100 give 10 here but 0.1 there.
        Dim Width_to_thickness_ratio As Double = dradaRioRecordRow(0)("Height/Phase") / dradaRioRecordRow(0)("Width/Phase")
        Dim Constant As Double
        ' The five Ifs are independent but their ranges do not overlap, so at most one assigns
        ' Constant. A ratio under 4 gives a flat 0.994. The 4–8 band's zero linear term adds
        ' nothing. Exactly 240 falls in the 16–240 band because that band's upper bound is
        ' inclusive. A ratio of 10 selects 0.00004*d*d + 0.002*d + 0.963. A ratio that matches no
        ' band, such as NaN, leaves Constant at 0.
        If Width_to_thickness_ratio < 4 Then Constant = 0.994
        If Width_to_thickness_ratio >= 4 And Width_to_thickness_ratio < 8 Then Constant = 0.00009 * d * d - 0 * d + 0.994
        If Width_to_thickness_ratio >= 8 And Width_to_thickness_ratio < 16 Then Constant = 0.00004 * d * d + 0.002 * d + 0.963
        If Width_to_thickness_ratio >= 16 And Width_to_thickness_ratio <= 240 Then Constant = 3.0000000000000004E-05 * d * d + 0.002 * d + 0.961
        If Width_to_thickness_ratio > 240 Then Constant = 0.00001 * d * d + 0.003 * d + 0.951
        ' Constant is written only to E94. Nothing else in the method uses it.
        dradaRioReportExcelCellWrite("BusbarCU", "E94", Constant)

        ' AC resistance, inductance and impedance are rounded to five decimals. The voltage
        ' figures that follow are copied unrounded.
        dradaRioReportExcelCellWrite("BusbarCU", "E95", Math.Round(dradaRioRecordRow(0)("AC Resistance"), 5))
        dradaRioReportExcelCellWrite("BusbarCU", "E97", Math.Round(dradaRioRecordRow(0)("Inductance"), 5))
        dradaRioReportExcelCellWrite("BusbarCU", "E98", Math.Round(dradaRioRecordRow(0)("Impedance"), 5))
        dradaRioReportExcelCellWrite("BusbarCU", "E99", dradaRioRecordRow(0)("Voltage Drop"))
        dradaRioReportExcelCellWrite("BusbarCU", "E100", dradaRioRecordRow(0)("Voltage DropD P"))
        dradaRioReportExcelCellWrite("BusbarCU", "E101", dradaRioRecordRow(0)("Y Ph Volt Drop"))
        dradaRioReportExcelCellWrite("BusbarCU", "E102", dradaRioRecordRow(0)("RB Ph Receiving End Voltage"))
        dradaRioReportExcelCellWrite("BusbarCU", "E103", dradaRioRecordRow(0)("Y Ph Receiving End Voltage"))
        dradaRioReportExcelCellWrite("BusbarCU", "E104", dradaRioRecordRow(0)("Volt Imbalance"))
        dradaRioReportExcelCellWrite("BusbarCU", "E105", dradaRioRecordRow(0)("Voltage Drop DP"))
        ' The numerator is the spacing minus one width, and the denominator is width plus height.
        ' For example, spacing 20, width 10 and height 100 give (20-10)/(10+100) ≈ 0.0909. This
        ' value is the x in every Overall_DF polynomial.
        Dim Spacing_to_width_ratio As Object = (dradaRioRecordRow(0)("Spacing") - dradaRioRecordRow(0)("Width/Phase")) / (dradaRioRecordRow(0)("Width/Phase") + dradaRioRecordRow(0)("Height/Phase"))
        Width_to_Thickness = dradaRioRecordRow(0)("Width/Phase") / dradaRioRecordRow(0)("Height/Phase")
        ' Formatting with "#.######" and converting back rounds the ratio to six decimals before
        ' the band is chosen. For example, 0.1249999 becomes 0.125 and so lands in the
        ' 0.125–0.1875 band rather than the 0.1–0.125 band.
        Width_to_Thickness = Width_to_Thickness.ToString("#.######")
        ' The ElseIf chain checks the bands in ascending order, and each band's lower bound equals
        ' the previous band's upper bound. A value therefore picks exactly one sixth-degree
        ' polynomial, and anything below 0.1 (negatives included) uses the first one. With the 0.1
        ' from the example above, the second polynomial applies.
        If Width_to_Thickness < 0.1 Then
            Overall_DF = (-0.067 * (Spacing_to_width_ratio) ^ 6 + 0.538 * (Spacing_to_width_ratio) ^ 5 - 1.83 * (Spacing_to_width_ratio) ^ 4 + 3.447 * (Spacing_to_width_ratio) ^ 3 - 3.905 * (Spacing_to_width_ratio) ^ 2 + 2.696 * (Spacing_to_width_ratio) - 0.004)
        ElseIf Width_to_Thickness >= 0.1 And Width_to_Thickness < 0.125 Then
            Overall_DF = (-0.144 * (Spacing_to_width_ratio) ^ 6 + 1.011 * (Spacing_to_width_ratio) ^ 5 - 2.872 * (Spacing_to_width_ratio) ^ 4 + 4.359 * (Spacing_to_width_ratio) ^ 3 - 3.99 * (Spacing_to_width_ratio) ^ 2 + 2.362 * (Spacing_to_width_ratio) + 0.199)
        ElseIf Width_to_Thickness >= 0.125 And Width_to_Thickness < 0.1875 Then
            Overall_DF = (0.007 * (Spacing_to_width_ratio) ^ 6 + 0.002 * (Spacing_to_width_ratio) ^ 5 - 0.27 * (Spacing_to_width_ratio) ^ 4 + 1.074 * (Spacing_to_width_ratio) ^ 3 - 1.866 * (Spacing_to_width_ratio) ^ 2 + 1.662 * (Spacing_to_width_ratio) + 0.317)
        ElseIf Width_to_Thickness >= 0.1875 And Width_to_Thickness < 0.25 Then
            Overall_DF = (-0.125 * (Spacing_to_width_ratio) ^ 6 + 0.839 * (Spacing_to_width_ratio) ^ 5 - 2.275 * (Spacing_to_width_ratio) ^ 4 + 3.328 * (Spacing_to_width_ratio) ^ 3 - 3.01 * (Spacing_to_width_ratio) ^ 2 + 1.79 * (Spacing_to_width_ratio) + 0.396)
        ElseIf Width_to_Thickness >= 0.25 And Width_to_Thickness < 0.4 Then
            Overall_DF = (-0.17 * (Spacing_to_width_ratio) ^ 6 + 1.166 * (Spacing_to_width_ratio) ^ 5 - 3.184 * (Spacing_to_width_ratio) ^ 4 + 4.482 * (Spacing_to_width_ratio) ^ 3 - 3.589 * (Spacing_to_width_ratio) ^ 2 + 1.748 * (Spacing_to_width_ratio) + 0.502)
        ElseIf Width_to_Thickness >= 0.4 And Width_to_Thickness < 0.5 Then
            Overall_DF = (0.01 * (Spacing_to_width_ratio) ^ 6 - 0.072 * (Spacing_to_width_ratio) ^ 5 + 0.13 * (Spacing_to_width_ratio) ^ 4 + 0.083 * (Spacing_to_width_ratio) ^ 3 - 0.538 * (Spacing_to_width_ratio) ^ 2 + 0.651 * (Spacing_to_width_ratio) + 0.7)
        ElseIf Width_to_Thickness >= 0.5 And Width_to_Thickness < 1 Then
            Overall_DF = (0.002 * (Spacing_to_width_ratio) ^ 6 - 0.009 * (Spacing_to_width_ratio) ^ 5 + 0.041 * (Spacing_to_width_ratio) ^ 4 + 0.303 * (Spacing_to_width_ratio) ^ 3 - 0.636 * (Spacing_to_width_ratio) ^ 2 + 0.596 * (Spacing_to_width_ratio) + 0.761)
        ElseIf Width_to_Thickness >= 1 And Width_to_Thickness < 2 Then
            Overall_DF = (-0.009 * (Spacing_to_width_ratio) ^ 6 + 0.077 * (Spacing_to_width_ratio) ^ 5 - 0.251 * (Spacing_to_width_ratio) ^ 4 + 0.409 * (Spacing_to_width_ratio) ^ 3 - 0.348 * (Spacing_to_width_ratio) ^ 2 + 0.142 * (Spacing_to_width_ratio) + 0.978)
        ElseIf Width_to_Thickness >= 2 And Width_to_Thickness < 5 Then
            Overall_DF = (-0.016 * (Spacing_to_width_ratio) ^ 6 + 0.106 * (Spacing_to_width_ratio) ^ 5 - 0.243 * (Spacing_to_width_ratio) ^ 4 + 0.161 * (Spacing_to_width_ratio) ^ 3 + 0.188 * (Spacing_to_width_ratio) ^ 2 - 0.326 * (Spacing_to_width_ratio) + 1.15)
        ElseIf Width_to_Thickness >= 5 And Width_to_Thickness < 100 Then
            Overall_DF = (0.107 * (Spacing_to_width_ratio) ^ 6 - 0.732 * (Spacing_to_width_ratio) ^ 5 + 1.972 * (Spacing_to_width_ratio) ^ 4 - 2.727 * (Spacing_to_width_ratio) ^ 3 + 2.126 * (Spacing_to_width_ratio) ^ 2 - 0.981 * (Spacing_to_width_ratio) + 1.275)
        ElseIf Width_to_Thickness >= 100 Then
            Overall_DF = (0.257 * (Spacing_to_width_ratio) ^ 6 - 1.74 * (Spacing_to_width_ratio) ^ 5 + 4.653 * (Spacing_to_width_ratio) ^ 4 - 6.261 * (Spacing_to_width_ratio) ^ 3 + 4.541 * (Spacing_to_width_ratio) ^ 2 - 1.786 * (Spacing_to_width_ratio) + 1.395)
        End If
        ' E115 receives the value computed here, while E83 above holds the table's own "Overall
        ' DF" column; the two are separate sources.
        dradaRioReportExcelCellWrite("BusbarCU", "E115", Overall_DF)
        dradaRioReportExcelCellWrite("BusbarCU", "E116", dradaRioRecordRow(0)("Electrodynamic Force"))
        dradaRioReportExcelCellWrite("BusbarCU", "E117", dradaRioRecordRow(0)("BB Section Force"))
        dradaRioReportExcelCellWrite("BusbarCU", "E128", dradaRioRecordRow(0)("Bending Stress"))
        dradaRioReportExcelCellWrite("BusbarCU", "E134", dradaRioRecordRow(0)("Insulator Type"))
        dradaRioReportExcelCellWrite("BusbarCU", "E135", dradaRioRecordRow(0)("Groove Depth"))
        dradaRioReportExcelCellWrite("BusbarCU", "E136", dradaRioRecordRow(0)("Thikness"))
        dradaRioReportExcelCellWrite("BusbarCU", "E137", dradaRioRecordRow(0)("No of Supports"))
        dradaRioReportExcelCellWrite("BusbarCU", "E138", dradaRioRecordRow(0)("Shearing Stength of Insulator"))
        dradaRioReportExcelCellWrite("BusbarCU", "E141", dradaRioRecordRow(0)("Tolerable Force On Insulator"))
        dradaRioReportExcelCellWrite("BusbarCU", "E142", dradaRioRecordRow(0)("Factor of Safty for Insulator"))
        ' The final temperature rise is rounded to two decimals and is the last cell written
        ' inside the Try.
        dradaRioReportExcelCellWrite("BusbarCU", "E150", Math.Round(dradaRioRecordRow(0)("Final Temp Rise"), 2))
        ' Closing the connection releases the workbook before the user is told the report is
        ' ready; a failed write closes it too.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' The success message is reached only when every write completed, because an exception in
        ' the Try leaves the method after the Finally runs.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

End Class
