' Exports a saved capacitor sizing calculation to an Excel workbook when the report button is
' clicked. The handler finds every row of the Capacitor Sizing table that shares the selected grid
' row's Design ID. It copies an embedded workbook template to the chosen path and passes that file
' to dradaRioExcelInterOp, with arguments set by the record's Scheme and by the user's index page
' choice. It then opens a Jet OLE DB connection on the file and writes header, input, result and
' bank values cell by cell, using the sheet and row layout for that Scheme. Fields declared
' outside the method carry data between the steps: the target path in eDMainF.eDOpenDlg.Tag, the
' matching rows in dradaRioRecordRow, the open connection in dradaRioReportXLSConnection and the
' bank row counter eDCellNo.
Imports System.Data.OleDb
Imports Crainiate.Diagramming.Forms
Imports dradaRio.dradaRioGlobals
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDCapacitorSizingF
    Inherits KryptonForm

#Region "Capacitor Sizing"

#Region "Reporting"

    ''' <summary>
    ''' Runs the whole export in a fixed order: guard on selection, choose the path, fetch the
    ''' records, recreate the file from the template, run the interop calls, open the connection,
    ''' write the cells, then report. Each early Exit Sub happens before the connection is opened,
    ''' so a cancelled dialog or a failed file step leaves no connection to close.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click

        ' With no selected row the Else branch only shows a prompt, and no dialog, file or
        ' connection is touched.
        If SavedDataGridT.SelectedRows.Count > 0 Then
            ' An empty string from the save dialog is treated as a cancel and ends the export. The
            ' steps that follow read the target path from eDMainF.eDOpenDlg.Tag rather than from
            ' this return value.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            ' The Design ID is embedded in a DataTable.Select filter, so each single quote is
            ' doubled to keep the literal intact; an ID such as D'01 becomes [Design ID]='D''01'.
            ' Every matching row is returned. Header and result cells read element 0, and only the
            ' bank loop walks the full array, so the code below relies on at least one match.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Capacitor Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' An existing report at the path is deleted before the template is copied, so the new
            ' file always starts from the embedded template rather than from an earlier export.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                ' If the delete helper reports failure, the export stops here and the existing
                ' file is left in place.
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                ' A half-second pause separates the deletion from the re-creation of the same
                ' path.
                Threading.Thread.Sleep(500)
                ' The workbook is copied out of the assembly's embedded resource; a False return
                ' aborts the export before any interop or OLE DB work.
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Capacitor sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            Else
                ' With no file at the path, the template is copied directly, with the same abort
                ' on failure.
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Capacitor sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            End If

            ' The Scheme of the first matching row selects a pair of dradaRioExcelInterOp calls on
            ' the new file. Their integer arguments are interpreted inside that helper. A Scheme
            ' outside the three cases makes no calls here and also matches nothing in the write
            ' block below.
            Select Case dradaRioRecordRow(0)("Scheme")
                Case "Demand Load"
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 3)
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 3)
                Case "Tariff Billing"
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 2)
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 3)
                Case "Transformer NoLoad Loss Compensation"
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 2)
                    dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 2)
            End Select

            ' Asks whether the index page should be exported. The answer is not taken from a
            ' return value; the next line reads the state of dradaRioCommandCheckBox once the
            ' dialog has closed.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
            ' When the box is left unchecked, one more interop call runs with argument 1. All
            ' interop calls on the file finish before the OLE DB connection below opens it.
            If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
            ' Jet 4.0 with Extended Properties Excel 8.0 reads and writes the legacy .xls format
            ' of the template. HDR=NO stops the first sheet row from being taken as column names,
            ' which lets header cells such as A1 and A2 be addressed like any other cell. The
            ' connection is held in the field dradaRioReportXLSConnection, and the cell-write
            ' calls below are given no connection of their own.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            ' The connection stays open for every cell write below and is closed once the
            ' scheme's block completes or a write fails.
            dradaRioReportXLSConnection.Open()
            Try

            ' Scheme picks the main sheet and its row layout. All three cases share the header
            ' rows A1 to B7 and the Capacitor-Bank sheet block, and they differ only in the input
            ' and result rows of the main sheet. An unmatched Scheme writes nothing, and the
            ' success message still follows.
            Select Case dradaRioRecordRow(0)("Scheme")
                Case "Demand Load"
                    ' Rows 1 and 2 carry the licensee name, phone and email held outside this
                    ' form. Rows 3 to 7 carry the record's project, design, equipment and revision
                    ' fields, each prefixed with a text label in the same cell.
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A1", "Licensee : " & dradaRioLicenseeName)
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A2", "Phone : " & dradaRioContactNo)
                    dradaRioReportExcelCellWrite("Capacitor-Load", "C2", "email : " & dradaRioEmailID)
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
                    ' The Demand Load inputs begin at B10 with the scheme name, followed by three
                    ' load inputs (average demand, operating PF, desired PF) in B11 to B13. The
                    ' shared inputs therefore start at Operating Voltage in B14 and end at B23.
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B10", dradaRioRecordRow(0)("Scheme"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B11", dradaRioRecordRow(0)("For Load Average Demand"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B12", dradaRioRecordRow(0)("For Load Operating PF"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B13", dradaRioRecordRow(0)("For Load Desired PF"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B14", dradaRioRecordRow(0)("Operating Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B15", dradaRioRecordRow(0)("Capacitor Rating Rounded To"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B16", dradaRioRecordRow(0)("Short Circuit Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B17", dradaRioRecordRow(0)("Operating Frequency"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B18", dradaRioRecordRow(0)("Protective Device"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B19", dradaRioRecordRow(0)("Capacitor Input Charging Current"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B20", dradaRioRecordRow(0)("Operating Voltage Tolerance"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B21", dradaRioRecordRow(0)("Detuning Factor"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B22", dradaRioRecordRow(0)("Capacitor Voltage Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B23", dradaRioRecordRow(0)("% 3rd Harmonic Current"))
                    ' Results start at B25, and B24 is not written. Math.Round with 2 digits uses
                    ' the default to-even midpoint rule, so a stored 0.125 is written as 0.12 and
                    ' 0.135 rounds to 0.14. Fields passed without Math.Round are written exactly
                    ' as stored in the row.
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B25", Math.Round(dradaRioRecordRow(0)("Load Operating PF"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B26", Math.Round(dradaRioRecordRow(0)("TanPhi1"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B27", Math.Round(dradaRioRecordRow(0)("TanPhi2"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B28", dradaRioRecordRow(0)("Capacitor Bank Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B29", dradaRioRecordRow(0)("Max Op Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B30", Math.Round(dradaRioRecordRow(0)("Capacitor Voltage Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B31", Math.Round(dradaRioRecordRow(0)("Capacitor Rating At Rated Voltage"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B32", Math.Round(dradaRioRecordRow(0)("Resonance Frequency"), 2))

                    ' Harmonics Order, like Capacitor Bank Rating Required and Switchgear Rating
                    ' Required, is written without rounding.
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B33", dradaRioRecordRow(0)("Harmonics Order"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B34", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Rating Required Result"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B35", Math.Round(dradaRioRecordRow(0)("Capacitor Back Rating Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B36", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Input Current"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B37", dradaRioRecordRow(0)("Switchgear Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Load", "B38", Math.Round(dradaRioRecordRow(0)("Inrush Current"), 2))

                    ' The Capacitor-Bank totals in B8 to B10 come from the first row only. The
                    ' column name with two spaces in Overall  Bank Reduction (%) must match the
                    ' DataTable column exactly for the lookup to succeed.
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B8", dradaRioRecordRow(0)("Total Bank Rating At Rated Voltage (kVAR)"))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B9", Math.Round(dradaRioRecordRow(0)("Total Bank Rating At Operating Voltage (kVAR)"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B10", Math.Round(dradaRioRecordRow(0)("Overall  Bank Reduction (%)"), 2))
                    ' eDCellNo is set back to 12 before each scheme's bank loop, because the field
                    ' keeps its last value between exports.
                    eDCellNo = 12
                    ' Writes one sheet row per matching record, in columns A to E. For example,
                    ' three rows with the same Design ID fill sheet rows 12, 13 and 14 and leave
                    ' eDCellNo at 15. The two operating-voltage figures in columns D and E are
                    ' rounded to two places, while the rated kVAR, voltage and quantity are
                    ' written as stored.
                    For i As Integer = 0 To dradaRioRecordRow.Count - 1
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "A" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rating At Rated Voltage (kVAR)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "B" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rated Voltage (Volts)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "C" & eDCellNo.ToString, dradaRioRecordRow(i)("Quantity"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "D" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Bank Rating At Operating Voltage (kVAR)"), 2))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "E" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Reduction (%)"), 2))
                        eDCellNo += 1
                    Next

                ' The Tariff Billing layout on Capacitor-Metering has four meter inputs (average
                ' demand, kWh, kVARh, desired PF) in B11 to B14. Every later input and result row
                ' therefore sits one row lower than in the Demand Load layout: Operating Voltage
                ' lands in B15, and the results begin at B26 with B25 left blank.
                Case "Tariff Billing"
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A1", "Licensee : " & dradaRioLicenseeName)
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A2", "Phone : " & dradaRioContactNo)
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "C2", "email : " & dradaRioEmailID)
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B10", dradaRioRecordRow(0)("Scheme"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B11", dradaRioRecordRow(0)("For Meter Average Demand"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B12", dradaRioRecordRow(0)("For Meter Reading kWh"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B13", dradaRioRecordRow(0)("For Meter Reading kVARh"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B14", dradaRioRecordRow(0)("For Meter Desired PF"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B15", dradaRioRecordRow(0)("Operating Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B16", dradaRioRecordRow(0)("Capacitor Rating Rounded To"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B17", dradaRioRecordRow(0)("Short Circuit Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B18", dradaRioRecordRow(0)("Operating Frequency"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B19", dradaRioRecordRow(0)("Protective Device"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B20", dradaRioRecordRow(0)("Capacitor Input Charging Current"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B21", dradaRioRecordRow(0)("Operating Voltage Tolerance"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B22", dradaRioRecordRow(0)("Detuning Factor"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B23", dradaRioRecordRow(0)("Capacitor Voltage Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B24", dradaRioRecordRow(0)("% 3rd Harmonic Current"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B26", Math.Round(dradaRioRecordRow(0)("Load Operating PF"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B27", dradaRioRecordRow(0)("TanPhi1"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B28", Math.Round(dradaRioRecordRow(0)("TanPhi2"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B29", dradaRioRecordRow(0)("Capacitor Bank Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B30", dradaRioRecordRow(0)("Max Op Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B31", Math.Round(dradaRioRecordRow(0)("Capacitor Voltage Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B32", Math.Round(dradaRioRecordRow(0)("Capacitor Rating At Rated Voltage"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B33", Math.Round(dradaRioRecordRow(0)("Resonance Frequency"), 2))

                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B34", dradaRioRecordRow(0)("Harmonics Order"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B35", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Rating Required Result"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B36", Math.Round(dradaRioRecordRow(0)("Capacitor Back Rating Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B37", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Input Current"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B38", dradaRioRecordRow(0)("Switchgear Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Metering", "B39", Math.Round(dradaRioRecordRow(0)("Inrush Current"), 2))

                    ' Same Capacitor-Bank totals as the other schemes, read from the first row.
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B8", dradaRioRecordRow(0)("Total Bank Rating At Rated Voltage (kVAR)"))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B9", Math.Round(dradaRioRecordRow(0)("Total Bank Rating At Operating Voltage (kVAR)"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B10", Math.Round(dradaRioRecordRow(0)("Overall  Bank Reduction (%)"), 2))
                    ' Reset before the loop so the bank rows start at sheet row 12 again.
                    eDCellNo = 12
                    For i As Integer = 0 To dradaRioRecordRow.Count - 1
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "A" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rating At Rated Voltage (kVAR)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "B" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rated Voltage (Volts)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "C" & eDCellNo.ToString, dradaRioRecordRow(i)("Quantity"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "D" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Bank Rating At Operating Voltage (kVAR)"), 2))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "E" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Reduction (%)"), 2))
                        eDCellNo += 1
                    Next
                ' The Transformer NoLoad Loss Compensation layout writes to the
                ' Capacitor-Transformer sheet.
                Case "Transformer NoLoad Loss Compensation"

                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A1", "Licensee : " & dradaRioLicenseeName)
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A2", "Phone : " & dradaRioContactNo)
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "C2", "email : " & dradaRioEmailID)
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B10", dradaRioRecordRow(0)("Scheme"))
                    ' Only two transformer inputs are written here (rating and % impedance), so
                    ' Operating Voltage moves up to B13 and the shared inputs end at B22.
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B11", dradaRioRecordRow(0)("For Transformer Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B12", dradaRioRecordRow(0)("For Transformer % Impedance"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B13", dradaRioRecordRow(0)("Operating Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B14", dradaRioRecordRow(0)("Capacitor Rating Rounded To"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B15", dradaRioRecordRow(0)("Short Circuit Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B16", dradaRioRecordRow(0)("Operating Frequency"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B17", dradaRioRecordRow(0)("Protective Device"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B18", dradaRioRecordRow(0)("Capacitor Input Charging Current"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B19", dradaRioRecordRow(0)("Operating Voltage Tolerance"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B20", dradaRioRecordRow(0)("Detuning Factor"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B21", dradaRioRecordRow(0)("Capacitor Voltage Rating"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B22", dradaRioRecordRow(0)("% 3rd Harmonic Current"))
                    ' This scheme writes no Load Operating PF or TanPhi rows. Its results begin
                    ' directly at B24 with Capacitor Bank Rating Required, after B23 is left
                    ' blank.
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B24", dradaRioRecordRow(0)("Capacitor Bank Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B25", dradaRioRecordRow(0)("Max Op Voltage"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B26", Math.Round(dradaRioRecordRow(0)("Capacitor Voltage Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B27", Math.Round(dradaRioRecordRow(0)("Capacitor Rating At Rated Voltage"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B28", Math.Round(dradaRioRecordRow(0)("Resonance Frequency"), 2))

                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B29", dradaRioRecordRow(0)("Harmonics Order"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B30", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Rating Required Result"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B31", Math.Round(dradaRioRecordRow(0)("Capacitor Back Rating Required"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B32", Math.Round(dradaRioRecordRow(0)("Capacitor Bank Input Current"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B33", dradaRioRecordRow(0)("Switchgear Rating Required"))
                    dradaRioReportExcelCellWrite("Capacitor-Transformer", "B34", Math.Round(dradaRioRecordRow(0)("Inrush Current"), 2))

                    ' The same three Capacitor-Bank totals as the other schemes, again taken from
                    ' the first matching row.
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B8", dradaRioRecordRow(0)("Total Bank Rating At Rated Voltage (kVAR)"))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B9", Math.Round(dradaRioRecordRow(0)("Total Bank Rating At Operating Voltage (kVAR)"), 2))
                    dradaRioReportExcelCellWrite("Capacitor-Bank", "B10", Math.Round(dradaRioRecordRow(0)("Overall  Bank Reduction (%)"), 2))

                    ' Reset before the loop so the bank rows start at sheet row 12 again.
                    eDCellNo = 12
                    ' Writes the per-bank rows from sheet row 12 downward, one row for each record
                    ' that shares the Design ID, as in the other schemes.
                    For i As Integer = 0 To dradaRioRecordRow.Count - 1
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "A" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rating At Rated Voltage (kVAR)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "B" & eDCellNo.ToString, dradaRioRecordRow(i)("Bank Rated Voltage (Volts)"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "C" & eDCellNo.ToString, dradaRioRecordRow(i)("Quantity"))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "D" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Bank Rating At Operating Voltage (kVAR)"), 2))
                        dradaRioReportExcelCellWrite("Capacitor-Bank", "E" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i)("Reduction (%)"), 2))
                        eDCellNo += 1

                    Next
            End Select

            ' The close always runs; the success message is reached only after every write for
            ' the scheme has returned.
            Finally
                ' If a cell write throws, the close still runs and the exception continues out of
                ' the handler, so the success dialog below is skipped.
                dradaRioReportXLSConnection.Close()
            End Try
            ' The success header text comes from entry 6 of dradaRioErrorMsgHeader; the message is
            ' shown only after the connection has been closed.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        Else
            ' Reached only when the grid has no selected row; the prompt asks the user to select
            ' or save a calculation first.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        End If

    End Sub
#End Region
#End Region
End Class
