' Exports one saved lightning-protection risk record to a new Excel workbook when the report
' button is clicked. The handler confirms that a saved row is selected and asks for a target path.
' It then puts a fresh copy of an embedded template workbook at that path. Next it finds the
' matching record in the project dataset by Design ID and writes the record's fields into fixed
' cells of the sheet LPIEC62305. The connection and the found rows are held in the shared fields
' dradaRioReportXLSConnection and dradaRioRecordRow. All cell writes happen after the connection
' is opened and before it is closed.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports System.Threading
Imports Microsoft.VisualBasic.PowerPacks
Imports DevComponents.DotNetBar
Imports System.IO
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Layouts
Imports Newtonsoft
Imports Newtonsoft.Json


Partial Public Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Any step that fails before the connection opens ends the handler silently through Exit Sub.
    ''' The one exception is the empty-selection check, which shows a message first. The success
    ''' dialog appears only after every cell has been written.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' With no selected row there is no Design ID to look up. The user is told to select or
        ' save a calculation, and nothing is created.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return from the save dialog is treated as a cancel. The path actually used
        ' afterwards is read from eDMainF.eDOpenDlg.Tag, not from this return value.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing file at the chosen path is deleted first. If the delete fails, the handler
        ' stops and never writes into the old file. After a successful delete it waits 500 ms
        ' before writing the template to the same path.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            ' Both branches end with the same template copy. So whenever execution continues past
            ' this point, the target file is a fresh copy of the embedded workbook, and a False
            ' result aborts the report.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Lightning Protection-IEC 62305 (PART-2).xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Lightning Protection-IEC 62305 (PART-2).xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub

        End If

        ' The Jet 4.0 provider with Excel 8.0 properties reads the .xls format used by both the
        ' template and the save filter. HDR=NO stops the first sheet row from being taken as
        ' column headers, so addresses such as A1 refer to real cells.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")

        ' Single quotes in the Design ID are doubled so the DataTable.Select filter stays valid;
        ' for example A'1 becomes [Design ID]='A''1'. The ID comes from the grid's CurrentRow, and
        ' Convert.ToString turns a null cell into an empty string. Every later read uses element 0
        ' of the result.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Open is outside the Try, so if Open throws, Finally is not run and no Close is
        ' attempted. An empty Select result makes the first dradaRioRecordRow(0) access throw
        ' inside the Try, which still closes the connection.
        dradaRioReportXLSConnection.Open()
        Try


        ' Fill in LICENSEE DETAILS..
        dradaRioReportExcelCellWrite("LPIEC62305", "A1", "Licensee : " & dradaRioLicenseeName)
        ' The licensee details come from shared fields, not from the record. They fill the header
        ' cells A1, A2 and E2 of the sheet LPIEC62305, which every write in this handler
        ' addresses.
        dradaRioReportExcelCellWrite("LPIEC62305", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("LPIEC62305", "E2", "email : " & dradaRioEmailID)


        ' Fill in Project Name..
        dradaRioReportExcelCellWrite("LPIEC62305", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        ' Header cells in columns A and E on rows 3, 5 and 7 get a text label joined to the record
        ' value. From row 10 down, values are written bare into cells whose labels come from the
        ' template.
        dradaRioReportExcelCellWrite("LPIEC62305", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("LPIEC62305", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        ' The building block fills column D on rows 10–12 and 14–18. Row 12 also fills F12,
        ' pairing PLACET in D with PLACEVALUE in F.
        dradaRioReportExcelCellWrite("LPIEC62305", "D10", dradaRioRecordRow(0)("BLDGNAME"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D11", dradaRioRecordRow(0)("BLDGNO"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D12", dradaRioRecordRow(0)("PLACET"))
        dradaRioReportExcelCellWrite("LPIEC62305", "F12", dradaRioRecordRow(0)("PLACEVALUE"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D14", dradaRioRecordRow(0)("STRUCTURETYPE"))
        ' The dimensions L, W, H and HMax go one per row into D15 to D18, unrounded.
        dradaRioReportExcelCellWrite("LPIEC62305", "D15", dradaRioRecordRow(0)("L"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D16", dradaRioRecordRow(0)("W"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D17", dradaRioRecordRow(0)("H"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D18", dradaRioRecordRow(0)("HMax"))

        ' Many rows from here on hold a pair: a T-suffixed field in column D and the matching
        ' plain field in E, as with RTOLT in D20 and RTOL in E20. Single-valued fields such as LT,
        ' NZ, NT and TZ use only column D.
        dradaRioReportExcelCellWrite("LPIEC62305", "D20", dradaRioRecordRow(0)("RTOLT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E20", dradaRioRecordRow(0)("RTOL"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D21", dradaRioRecordRow(0)("LT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D22", dradaRioRecordRow(0)("NZ"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D23", dradaRioRecordRow(0)("NT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D24", dradaRioRecordRow(0)("TZ"))

        ' Rows 26–31 follow the same pattern: D/E pairs for the C fields on rows 26–29, then TD
        ' and LL alone in D30 and D31.
        dradaRioReportExcelCellWrite("LPIEC62305", "D26", dradaRioRecordRow(0)("CDT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E26", dradaRioRecordRow(0)("CD"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D27", dradaRioRecordRow(0)("CIT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E27", dradaRioRecordRow(0)("CI"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D28", dradaRioRecordRow(0)("CTT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E28", dradaRioRecordRow(0)("CT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D29", dradaRioRecordRow(0)("CET"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E29", dradaRioRecordRow(0)("CE"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D30", dradaRioRecordRow(0)("TD"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D31", dradaRioRecordRow(0)("LL"))

        ' Rows 33–35 carry LADJ, WADJ and HADJ alone in column D. On rows 37 and 38 the pair order
        ' is reversed: KS1 and KS2 go to column D and their T-suffixed fields go to column E.
        dradaRioReportExcelCellWrite("LPIEC62305", "D33", dradaRioRecordRow(0)("LADJ"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D34", dradaRioRecordRow(0)("WADJ"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D35", dradaRioRecordRow(0)("HADJ"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D36", dradaRioRecordRow(0)("CDJT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E36", dradaRioRecordRow(0)("CDJ"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D37", dradaRioRecordRow(0)("KS1"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E37", dradaRioRecordRow(0)("KS1T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D38", dradaRioRecordRow(0)("KS2"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E38", dradaRioRecordRow(0)("KS2T"))

        ' Rows 40–50 are all D/E pairs. On each of them, the T-suffixed field sits in D and the
        ' plain field sits in E.
        dradaRioReportExcelCellWrite("LPIEC62305", "D40", dradaRioRecordRow(0)("PTAT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E40", dradaRioRecordRow(0)("PTA"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D41", dradaRioRecordRow(0)("PBT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E41", dradaRioRecordRow(0)("PB"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D42", dradaRioRecordRow(0)("PSPDT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E42", dradaRioRecordRow(0)("PSPD"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D43", dradaRioRecordRow(0)("CLDT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E43", dradaRioRecordRow(0)("CLD"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D44", dradaRioRecordRow(0)("CLIT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E44", dradaRioRecordRow(0)("CLI"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D45", dradaRioRecordRow(0)("KS3T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E45", dradaRioRecordRow(0)("KS3"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D46", dradaRioRecordRow(0)("KS4T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E46", dradaRioRecordRow(0)("KS4"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D47", dradaRioRecordRow(0)("PTUT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E47", dradaRioRecordRow(0)("PTU"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D48", dradaRioRecordRow(0)("PEBT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E48", dradaRioRecordRow(0)("PEB"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D49", dradaRioRecordRow(0)("PLDT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E49", dradaRioRecordRow(0)("PLD"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D50", dradaRioRecordRow(0)("PLIT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E50", dradaRioRecordRow(0)("PLI"))

        ' Rows 51–53 are not written and keep the template's content. Writing resumes with paired
        ' values on rows 54–60.
        dradaRioReportExcelCellWrite("LPIEC62305", "D54", dradaRioRecordRow(0)("LT1T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E54", dradaRioRecordRow(0)("LT1"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D55", dradaRioRecordRow(0)("LF1T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E55", dradaRioRecordRow(0)("LF1"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D56", dradaRioRecordRow(0)("LO1T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E56", dradaRioRecordRow(0)("LO1"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D57", dradaRioRecordRow(0)("RTT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E57", dradaRioRecordRow(0)("RT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D58", dradaRioRecordRow(0)("RPT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E58", dradaRioRecordRow(0)("RP"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D59", dradaRioRecordRow(0)("RFT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E59", dradaRioRecordRow(0)("RF"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D60", dradaRioRecordRow(0)("HZT"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E60", dradaRioRecordRow(0)("HZ"))

        ' The next three groups fill rows 62–63, 65 and 67–69 with pairs. Rows 64 and 66 stay as
        ' in the template.
        dradaRioReportExcelCellWrite("LPIEC62305", "D62", dradaRioRecordRow(0)("LF2T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E62", dradaRioRecordRow(0)("LF2"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D63", dradaRioRecordRow(0)("LO2T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E63", dradaRioRecordRow(0)("LO2"))

        dradaRioReportExcelCellWrite("LPIEC62305", "D65", dradaRioRecordRow(0)("LF3T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E65", dradaRioRecordRow(0)("LF3"))

        dradaRioReportExcelCellWrite("LPIEC62305", "D67", dradaRioRecordRow(0)("LT4T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E67", dradaRioRecordRow(0)("LT4"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D68", dradaRioRecordRow(0)("LF4T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E68", dradaRioRecordRow(0)("LF4"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D69", dradaRioRecordRow(0)("LO4T"))
        dradaRioReportExcelCellWrite("LPIEC62305", "E69", dradaRioRecordRow(0)("LO4"))

        ' These columns are returned as Object, and late binding converts them to Double for
        ' Math.Round. A DBNull there would throw and abort the report. Math.Round uses banker's
        ' rounding by default, so 0.125 rounded to 2 places gives 0.12. ADDASH, ND, ADJ and NDJ
        ' keep 4 places, and NL and NI keep 7.
        dradaRioReportExcelCellWrite("LPIEC62305", "D72", Math.Round(dradaRioRecordRow(0)("NG"), 2))
        dradaRioReportExcelCellWrite("LPIEC62305", "D73", Math.Round(dradaRioRecordRow(0)("AD"), 2))
        dradaRioReportExcelCellWrite("LPIEC62305", "D74", Math.Round(dradaRioRecordRow(0)("ADDASH"), 4))
        dradaRioReportExcelCellWrite("LPIEC62305", "D75", Math.Round(dradaRioRecordRow(0)("ND"), 4))
        dradaRioReportExcelCellWrite("LPIEC62305", "D76", Math.Round(dradaRioRecordRow(0)("ADJ"), 4))
        dradaRioReportExcelCellWrite("LPIEC62305", "D77", Math.Round(dradaRioRecordRow(0)("NDJ"), 4))
        dradaRioReportExcelCellWrite("LPIEC62305", "D78", Math.Round(dradaRioRecordRow(0)("AM"), 2))
        dradaRioReportExcelCellWrite("LPIEC62305", "D79", Math.Round(dradaRioRecordRow(0)("NM"), 2))
        dradaRioReportExcelCellWrite("LPIEC62305", "D80", Math.Round(dradaRioRecordRow(0)("AL"), 2))
        ' NL is kept to 7 decimal places, the most in this block, so very small values are not
        ' written as 0 as they would be at 2 places.
        dradaRioReportExcelCellWrite("LPIEC62305", "D81", Math.Round(dradaRioRecordRow(0)("NL"), 7))
        dradaRioReportExcelCellWrite("LPIEC62305", "D82", Math.Round(dradaRioRecordRow(0)("AI"), 2))
        dradaRioReportExcelCellWrite("LPIEC62305", "D83", Math.Round(dradaRioRecordRow(0)("NI"), 7))

        ' The PA to PZ values on rows 85–92 are written without rounding. They keep whatever
        ' precision the dataset holds.
        dradaRioReportExcelCellWrite("LPIEC62305", "D85", dradaRioRecordRow(0)("PA"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D86", dradaRioRecordRow(0)("PC"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D87", dradaRioRecordRow(0)("PMS"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D88", dradaRioRecordRow(0)("PM"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D89", dradaRioRecordRow(0)("PU"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D90", dradaRioRecordRow(0)("PV"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D91", dradaRioRecordRow(0)("PW"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D92", dradaRioRecordRow(0)("PZ"))

        ' The Life block fills D95 to D108 with one value per row. It ends with CONCLUSIONLife in
        ' D108.
        dradaRioReportExcelCellWrite("LPIEC62305", "D95", dradaRioRecordRow(0)("D1Life"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D96", dradaRioRecordRow(0)("D2Life"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D97", dradaRioRecordRow(0)("D3Life"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D98", dradaRioRecordRow(0)("RALife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D99", dradaRioRecordRow(0)("RBLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D100", dradaRioRecordRow(0)("RCLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D101", dradaRioRecordRow(0)("RMLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D102", dradaRioRecordRow(0)("RULife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D103", dradaRioRecordRow(0)("RVLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D104", dradaRioRecordRow(0)("RWLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D105", dradaRioRecordRow(0)("RZLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D106", dradaRioRecordRow(0)("R1Life"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D107", dradaRioRecordRow(0)("RTLife"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D108", dradaRioRecordRow(0)("CONCLUSIONLife"))

        ' The Service block, on rows 110–120, has fewer fields than the Life block and ends with
        ' CONCLUSIONService in D120.
        dradaRioReportExcelCellWrite("LPIEC62305", "D110", dradaRioRecordRow(0)("D2Service"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D111", dradaRioRecordRow(0)("D3Service"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D112", dradaRioRecordRow(0)("RBService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D113", dradaRioRecordRow(0)("RCService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D114", dradaRioRecordRow(0)("RMService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D115", dradaRioRecordRow(0)("RVService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D116", dradaRioRecordRow(0)("RWService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D117", dradaRioRecordRow(0)("RZService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D118", dradaRioRecordRow(0)("R1Service"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D119", dradaRioRecordRow(0)("RTService"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D120", dradaRioRecordRow(0)("CONCLUSIONService"))

        ' The Heritage block is the shortest, on rows 122–127. Its last cell, D127, is the final
        ' cell the handler writes.
        dradaRioReportExcelCellWrite("LPIEC62305", "D122", dradaRioRecordRow(0)("D2Heritage"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D123", dradaRioRecordRow(0)("RBHeritage"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D124", dradaRioRecordRow(0)("RVHeritage"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D125", dradaRioRecordRow(0)("R1Heritage"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D126", dradaRioRecordRow(0)("RTHeritage"))
        dradaRioReportExcelCellWrite("LPIEC62305", "D127", dradaRioRecordRow(0)("CONCLUSIONHeritage"))

        ' If any lookup or write throws after the open, the connection is still closed here, but
        ' execution never reaches the success message.
        Finally
        ' The field keeps the closed connection object after this. The next click assigns a new
        ' OleDbConnection to it before opening.
        dradaRioReportXLSConnection.Close()
        End Try

        ' This line is reached only if the Try block finished without an exception. It uses header
        ' index 6, whereas the empty-selection message uses index 3.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
