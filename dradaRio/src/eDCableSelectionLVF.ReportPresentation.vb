' Exports one saved cable selection calculation, chosen in SavedDataGridT, to an Excel report
' built from a template embedded in the assembly. The click handler checks that a row is selected
' and gets a target path from the save dialog. It puts a fresh copy of the template at that path
' and asks whether an index page should go with the calculation. It then opens an OLE DB
' connection kept in dradaRioGlobals.dradaRioReportXLSConnection and looks up the design row in
' the shared project DataSet. It writes header, input and result values cell by cell to the
' CableSizing sheet, then closes the connection and reports success.
Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Print Devices Selected "

#Region " eDevice Print Calculation Report Presentation "

    ''' <summary>
    ''' Every early Exit Sub happens before the connection is opened, so a cancelled or failed file
    ''' step leaves nothing to close. Once the connection is open, the Finally block below takes
    ''' care of it.
    ''' </summary>
    Private Sub eDKReportPresentation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKReportPresentation.Click

        ' The check only counts SelectedRows, but the record exported later is looked up from
        ' CurrentRow. Both must point at the same grid row for the report to match the highlighted
        ' calculation.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The return value is only tested for an empty string, which ends the handler. The path
        ' used everywhere below is read from eDMainF.eDOpenDlg.Tag instead.
        If dradaRioGlobals.dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        Else
            ' An existing file is removed first so the report starts from the template copy rather
            ' than from the values of an earlier export.
            If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then

                ' A False result from the delete helper ends the handler with the old file left in
                ' place and no template copied.
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub

                ' Only the overwrite branch waits half a second between deleting and copying; a
                ' path with no file gets the template straight away.
                System.Threading.Thread.Sleep(500)

                ' The template is copied from the manifest resource
                ' dradaRio.eD-CableSelection-LV.xls. A False result stops the export before any
                ' connection is made.
                If dradaRioGlobals.dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSelection-LV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If

            Else
                ' Same copy as in the overwrite branch, so both branches end with the template at
                ' the chosen path.
                If dradaRioGlobals.dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSelection-LV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            End If
        End If

        ' The answer is not taken from this call's return value. It is read afterwards from
        ' dradaRioGlobals.dradaRioCommandCheckBox.
        dradaRioGlobals.dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", _
                                      MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                       "NoRadioButton", "0", "Export Index Page", True, _
                                       "Select -> Export Report With/Without Index Page", _
                                       "", MessageBoxIcon.Information)


        ' dradaRioExcelInterOp is called with the report path and 1 only when the Export Index
        ' Page box is left unchecked; when it is checked, the file stays as copied. This call runs
        ' before the OLE DB connection is opened, so no connection holds the file while it runs.
        If Not dradaRioGlobals.dradaRioCommandCheckBox.Checked Then
            dradaRioGlobals.dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If

        ' Jet 4.0 with Excel 8.0 reads and writes the older .xls format the template uses, and the
        ' Jet provider needs a 32-bit process. HDR=NO makes the first row ordinary data, so A1 can
        ' be written like any other cell. The cell writes below are passed only a sheet, a cell
        ' address and a value, with no connection argument.
        dradaRioGlobals.dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")

        ' The connection stays open for all the cell writes below and is closed after the last
        ' one, or as soon as any step fails.
        dradaRioGlobals.dradaRioReportXLSConnection.Open()
        ' Try starts only after Open has returned, so the Finally runs only for a connection that
        ' actually opened.
        Try

        ' The current row's Design ID is quoted for a DataTable.Select filter, with each
        ' apostrophe doubled so it stays inside the literal. For example, an ID of AB'12 becomes
        ' [Design ID]='AB''12'. Matches go into the shared dradaRioRecordRow array, and only index
        ' 0 is used below.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]=" & Chr(39) & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & Chr(39))

        ' With no match, no cell is written. The connection is still closed and the success
        ' message still appears.
        If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then

            ' The header rows join a fixed label with either licensee details from dradaRioGlobals
            ' or the design's own fields. Columns A and C hold the two halves of rows 2, 5, 6 and
            ' 7.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A1", "Licensee : " & dradaRioGlobals.dradaRioLicenseeName)
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A2", "Phone : " & dradaRioGlobals.dradaRioContactNo)
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "C2", "email : " & dradaRioGlobals.dradaRioEmailID)
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A3", "Project : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Project Name"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A5", "Design ID : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Design ID"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "C5", "Designed By : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Design By"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A6", "From Location : " & dradaRioGlobals.dradaRioRecordRow(0).Item("From Location"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "C6", "To Location : " & dradaRioGlobals.dradaRioRecordRow(0).Item("To Location"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "A7", "Revision No : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Revision No"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "C7", "Revision Date : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Revision Date"))
            ' From here on the inputs go to column B, one per row, with the load unit beside its
            ' value in E18. Rows such as B14, B17 and B22 are not written and keep whatever the
            ' template holds.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B11", dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B12", dradaRioGlobals.dradaRioRecordRow(0).Item("Cores"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B13", dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B15", dradaRioGlobals.dradaRioRecordRow(0).Item("Armour"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B16", dradaRioGlobals.dradaRioRecordRow(0).Item("Armour Type"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B18", dradaRioGlobals.dradaRioRecordRow(0).Item("Operating  Load"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "E18", dradaRioGlobals.dradaRioRecordRow(0).Item("Operating  Load Unit"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B19", dradaRioGlobals.dradaRioRecordRow(0).Item("Operating Voltage"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B20", dradaRioGlobals.dradaRioRecordRow(0).Item("Operating PF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B21", dradaRioGlobals.dradaRioRecordRow(0).Item("Phase"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B23", dradaRioGlobals.dradaRioRecordRow(0).Item("Nominal Voltage Drop Limit"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B24", dradaRioGlobals.dradaRioRecordRow(0).Item("Cable Length"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B26", dradaRioGlobals.dradaRioRecordRow(0).Item("Short Circuit Current"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B27", dradaRioGlobals.dradaRioRecordRow(0).Item("Trip Time for Switchgear"))

            ' Item returns Object, so the comparison with True relies on late binding. When the
            ' flag is False, B29 and B30 get Not Applicable and 0, so both rows are filled
            ' whichever way the flag is set.
            If dradaRioGlobals.dradaRioRecordRow(0).Item("Switchgear") = True Then
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B29", dradaRioGlobals.dradaRioRecordRow(0).Item("Switchgear Type"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B30", dradaRioGlobals.dradaRioRecordRow(0).Item("Switchgear Deration"))
            Else
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B29", "Not Applicable")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B30", "0")
            End If

            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B32", dradaRioGlobals.dradaRioRecordRow(0).Item("Installation Method"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B33", dradaRioGlobals.dradaRioRecordRow(0).Item("Ambient Temp"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B34", dradaRioGlobals.dradaRioRecordRow(0).Item("Ambient Temp DF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B35", dradaRioGlobals.dradaRioRecordRow(0).Item("Ground Temp"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B36", dradaRioGlobals.dradaRioRecordRow(0).Item("Ground Temp DF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B37", dradaRioGlobals.dradaRioRecordRow(0).Item("Group Factor"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B38", dradaRioGlobals.dradaRioRecordRow(0).Item("Laying Depth"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B39", dradaRioGlobals.dradaRioRecordRow(0).Item("Laying Depth DF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B40", dradaRioGlobals.dradaRioRecordRow(0).Item("Soil Thermal Resistivity"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B41", dradaRioGlobals.dradaRioRecordRow(0).Item("Soil Thermal Resistivity DF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B42", dradaRioGlobals.dradaRioRecordRow(0).Item("Over All DF"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B43", dradaRioGlobals.dradaRioRecordRow(0).Item("Selected DF"))

            ' The harmonic current is written only when the % 3rd Harmonic flag is set; otherwise
            ' B45 gets 0.
            If dradaRioGlobals.dradaRioRecordRow(0).Item("% 3rd Harmonic") = True Then
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B45", dradaRioGlobals.dradaRioRecordRow(0).Item("% 3rd Harmonic Current"))
            Else
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B45", "0")
            End If

            ' A design that is not motorised still fills all seven motor rows B47 to B53. Numeric
            ' rows get 0 and the starter row gets Not Applicable.
            If dradaRioGlobals.dradaRioRecordRow(0).Item("Motorised") = True Then
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B47", dradaRioGlobals.dradaRioRecordRow(0).Item("Motor Efficiency"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B48", dradaRioGlobals.dradaRioRecordRow(0).Item("Starter"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B49", dradaRioGlobals.dradaRioRecordRow(0).Item("Starting PF"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B50", dradaRioGlobals.dradaRioRecordRow(0).Item("Starting Voltage Drop"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B51", dradaRioGlobals.dradaRioRecordRow(0).Item("Inrush Current"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B52", dradaRioGlobals.dradaRioRecordRow(0).Item("Load Factor"))
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B53", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Motor Starting Current"))
            Else
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B47", "0")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B48", "Not Applicable")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B49", "0")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B50", "0")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B51", "0")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B52", "0")
                dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B53", "0")
            End If

            ' Math.Round converts the Object value to Double, so this column and the next must not
            ' be DBNull. Rounding is to two places with .NET's default round-half-to-even: 0.125
            ' shows as 0.12 and 0.375 as 0.38.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B55", Math.Round(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Full Load Current"), 2))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B56", Math.Round(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Over All Derated Current"), 2))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B57", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Neutral Current (Harmonics)"))
            ' Unlike IIf, the If operator evaluates only the branch it picks. A DBNull
            ' short-circuit current therefore writes 0, and Math.Round is never handed DBNull.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B58", If(IsDBNull(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Actual Short Circuit Current")), 0, Math.Round(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Actual Short Circuit Current"), 2)))
            ' The remarks are split into parts 0, 1 and 2, which go to B59, B60 and B61. A part
            ' that comes back as Nothing is written as 0. IIf evaluates both branches, so
            ' dradaRioShowParticularString runs twice for each cell.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B59", IIf(dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 0, 1) = Nothing, 0, dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 0, 1)))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B60", IIf(dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 1, 1) = Nothing, 0, dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 1, 1)))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B61", IIf(dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 2, 1) = Nothing, 0, dradaRioGlobals.dradaRioShowParticularString(dradaRioGlobals.dradaRioRecordRow(0).Item("Remarks"), 2, 1)))
            ' Same DBNull guard as B58, but rounded to three places, so 2.4567 is written as
            ' 2.457.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B63", If(IsDBNull(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Nominal Voltage Drop")), 0, Math.Round(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Nominal Voltage Drop"), 3)))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B64", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Starting Voltage Drop"))
            ' Each of B65 to B69 builds one description from a cable count, the core count, a size
            ' and the material, insulation and armour fields. With count 2, cores 4, size 95 and
            ' texts Cu, XLPE and Armoured, the cell reads 2No. 4X 95mm² Cu XLPE ArmouredCable. No
            ' space is put before Cable.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B65", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting No of Cables (Based on Loading Condition)") & "No. " & dradaRioGlobals.dradaRioRecordRow(0).Item("Cores") & "X " & dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cable Size (Based on Loading Condition)") & "mm² " & dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Armour") & "Cable")
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B66", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting No of Cables (Based on S C Condition)") & "No. " & dradaRioGlobals.dradaRioRecordRow(0).Item("Cores") & "X " & dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cable Size (Based on S C Condition)") & "mm² " & dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Armour") & "Cable")
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B67", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting No of Cables (Based on Nominal Voltage Drop)") & "No. " & dradaRioGlobals.dradaRioRecordRow(0).Item("Cores") & "X " & dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cable Size (Based on Nominal Voltage Drop)") & "mm² " & dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Armour") & "Cable")
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B68", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting No of Cables (Based on Starting Voltage Drop)") & "No. " & dradaRioGlobals.dradaRioRecordRow(0).Item("Cores") & "X " & dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cable Size (Based on Starting Voltage Drop)") & "mm² " & dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Armour") & "Cable")
            ' B69 takes its count and size from the Selection columns rather than from one of the
            ' four criteria above, and uses the same layout.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B69", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting No of Cables (Selection)") & "No. " & dradaRioGlobals.dradaRioRecordRow(0).Item("Cores") & "X " & dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cable Size (Selection)") & "mm² " & dradaRioGlobals.dradaRioRecordRow(0).Item("Phase Conductor Material") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Insulation Type") & " " & dradaRioGlobals.dradaRioRecordRow(0).Item("Armour") & "Cable")
            ' B71 to B94 copy the resulting cable data across unchanged, except B91, which is
            ' rounded to three places. Like B55, B91 must not be DBNull.
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B71", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor Size"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B72", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Neutral Conductor Size"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B73", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor Material"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B74", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Cores"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B75", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Voltage Rating"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B76", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Current Rating in Ground"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B77", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Current Rating in Duct"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B78", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Current Rating in Air"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B79", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Insulation Type"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B80", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting System"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B81", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Armour"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B82", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Armour Type"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B83", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting S C Withstand Capacity"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B84", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Overall Diameter"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B85", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Overall Weight"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B86", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor DC Resistance"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B87", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Neutral Conductor DC Resistance"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B88", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor AC Resistance"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B89", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor AC Reactance"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B90", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Phase Conductor AC Capacitance"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B91", Math.Round(dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Conductor AC Impedance"), 3))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B92", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Nominal Thickness of Outer Sheath"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B93", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Protective Device Rating"))
            dradaRioGlobals.dradaRioReportExcelCellWrite("CableSizing", "B94", dradaRioGlobals.dradaRioRecordRow(0).Item("Resulting Supplier"))

        End If

        Finally
            ' The close runs whether all writes finish, no row matches, or a write throws. An
            ' exception still propagates after the close, so the success message below is then
            ' skipped.
            dradaRioGlobals.dradaRioReportXLSConnection.Close()
        End Try

        ' Reached only when every step above returned without an exception, including the case
        ' where no design row was found.
        dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information)

    End Sub

#End Region

#End Region

End Class
