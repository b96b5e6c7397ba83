' Builds an Excel report for one saved MV cable-selection record. The user picks a row in
' SavedDataGridT and then chooses a target .xls path, and the code recreates that file from a
' template embedded in the assembly. It opens the file through the shared OLE DB connection
' dradaRioReportXLSConnection and fills cells on the sheet CableSizingMV, writing each one through
' dradaRioReportExcelCellWrite. The values come from the matching row of
' dradaRioProjectToolsDataSet. The steps are shared through the path in eDMainF.eDOpenDlg.Tag, the
' checkbox dradaRioCommandCheckBox and the field dradaRioRecordRow, and the file must exist before
' the connection opens.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Threading
Imports System.Diagnostics
Imports System.Drawing
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar

#End Region

Partial Public Class eDCableSelectionMVF
    Inherits KryptonForm

#Region "Report Preparation"

    ''' <summary>
    ''' Click handler that runs the whole report in a fixed order: guard the selection, pick the
    ''' path, recreate the template file, ask about the index page, open the connection, write the
    ''' cells, close, then confirm. Each early Exit Sub leaves any file created so far in place and
    ''' opens no connection.
    ''' </summary>
    Private Sub eDKReportPresentation_Click(sender As Object, e As EventArgs) Handles eDKReportPresentation.Click
        ' A report needs at least one selected row in SavedDataGridT, so an unsaved or unselected
        ' calculation stops here.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            ' Only this informational dialog appears on this branch; no file is touched and no
            ' connection is opened.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' An empty return from the save dialog ends the handler. The chosen path is then read
            ' from eDMainF.eDOpenDlg.Tag by every later step, including the connection string.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            ' An existing file at the path is deleted first, so the report always starts from a
            ' fresh copy of the template rather than from the cells of an older report.
            If File.Exists(eDMainF.eDOpenDlg.Tag) Then
                ' If the delete reports failure, the handler stops before the template copy and
                ' leaves the existing file as it was.
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                ' Pauses half a second between deleting the old file and writing the template to
                ' the same path.
                System.Threading.Thread.Sleep(500)
                ' The template is written from the embedded resource to the target path, and a
                ' failed write ends the handler before any connection is made.
                If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSelection-MV.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Else
                ' For a new path, the same template copy is the only preparation needed.
                If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSelection-MV.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
            End If
            ' Unlike the other two dialog calls, this one passes a checkbox caption ("Export Index
            ' Page") and True instead of "NoCheckBox" and False. The state of that checkbox is
            ' what the next line tests.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
            ' The index-page choice is read from dradaRioCommandCheckBox after the dialog
            ' closes. This step runs before the OLE DB connection below opens the same file.
            If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
            ' Uses the Jet 4.0 OLE DB provider with the Excel 8.0 (.xls) format, which only loads
            ' in a 32-bit process. HDR=NO stops the first sheet row from being taken as column
            ' names, so cells such as A1 stay plain addressable cells.
            dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            ' Open runs before the Try, so the Finally below only ever closes a connection that
            ' actually opened. If Open throws, the exception leaves the handler and the template
            ' file stays on disk.
            dradaRioReportXLSConnection.Open()
            ' Everything written to the workbook happens inside this Try, so the Finally closes
            ' the connection even when a column lookup or a write throws.
            Try
            ' The Design ID comes from CurrentRow, not from SelectedRows. Appending "" turns a
            ' Nothing value into an empty string, and each single quote is doubled so it cannot
            ' end the filter literal. For example, the ID O'Neil-01 becomes the filter [Design
            ' ID]='O''Neil-01'.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables(("Cable Selection - MV System")).Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' Only the first match, index 0, is read. With no match, no cells are written, yet the
            ' connection is still closed and the success dialog at the end still appears.
            If dradaRioRecordRow.Count > 0 Then
                ' The header block A1 to C7 combines a label prefix with the value in the same
                ' cell. From B11 downward, column B holds the bare values beside labels that the
                ' template already contains.
                dradaRioReportExcelCellWrite("CableSizingMV", "A1", "Licensee : " & dradaRioLicenseeName)
                dradaRioReportExcelCellWrite("CableSizingMV", "A2", "Phone : " & dradaRioContactNo)
                dradaRioReportExcelCellWrite("CableSizingMV", "C2", "email : " & dradaRioEmailID)
                dradaRioReportExcelCellWrite("CableSizingMV", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
                dradaRioReportExcelCellWrite("CableSizingMV", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                dradaRioReportExcelCellWrite("CableSizingMV", "C5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                dradaRioReportExcelCellWrite("CableSizingMV", "A6", "From Location : " & dradaRioRecordRow(0)("From Location"))
                dradaRioReportExcelCellWrite("CableSizingMV", "C6", "To Location : " & dradaRioRecordRow(0)("To Location"))
                dradaRioReportExcelCellWrite("CableSizingMV", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
                dradaRioReportExcelCellWrite("CableSizingMV", "C7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
                ' Column names are used exactly as spelled, such as "Screneed" here and "Operating
                ' Load" with two spaces below. A DataRow indexer throws on a name the table lacks,
                ' which would end the writes at that cell.
                dradaRioReportExcelCellWrite("CableSizingMV", "B11", dradaRioRecordRow(0)("Insulation Type"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B12", dradaRioRecordRow(0)("Cores"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B13", dradaRioRecordRow(0)("Screneed"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B14", dradaRioRecordRow(0)("Phase Conductor Material"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B15", dradaRioRecordRow(0)("System"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B16", dradaRioRecordRow(0)("Armour"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B17", dradaRioRecordRow(0)("Armour Type"))
                ' E19 holds the unit that goes with the load value written to B19.
                dradaRioReportExcelCellWrite("CableSizingMV", "B19", dradaRioRecordRow(0)("Operating  Load"))
                dradaRioReportExcelCellWrite("CableSizingMV", "E19", dradaRioRecordRow(0)("Operating  Load Unit"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B20", dradaRioRecordRow(0)("Operating Voltage"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B21", dradaRioRecordRow(0)("Operating PF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B22", dradaRioRecordRow(0)("Phase"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B24", dradaRioRecordRow(0)("Nominal Voltage Drop Limit"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B25", dradaRioRecordRow(0)("Cable Length"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B27", dradaRioRecordRow(0)("Short Circuit Current"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B28", dradaRioRecordRow(0)("Trip Time for Switchgear"))
                ' The Switchgear flag chooses between the stored switchgear data and fixed filler
                ' values. Either way B30 and B31 are always written, so the template never keeps
                ' stale cells.
                If dradaRioRecordRow(0)("Switchgear") = True Then
                    dradaRioReportExcelCellWrite("CableSizingMV", "B30", dradaRioRecordRow(0)("Switchgear Type"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B31", dradaRioRecordRow(0)("Switchgear Deration"))
                Else
                    ' With no switchgear, the type reads "Not Applicable" and the deration reads
                    ' "0".
                    dradaRioReportExcelCellWrite("CableSizingMV", "B30", "Not Applicable")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B31", "0")
                End If
                dradaRioReportExcelCellWrite("CableSizingMV", "B33", dradaRioRecordRow(0)("Installation Method"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B34", dradaRioRecordRow(0)("Ambient Temp"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B35", dradaRioRecordRow(0)("Ambient Temp DF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B36", dradaRioRecordRow(0)("Ground Temp"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B37", dradaRioRecordRow(0)("Ground Temp DF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B38", dradaRioRecordRow(0)("Group Factor"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B39", dradaRioRecordRow(0)("Laying Depth"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B40", dradaRioRecordRow(0)("Laying Depth DF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B41", dradaRioRecordRow(0)("Soil Thermal Resistivity"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B42", dradaRioRecordRow(0)("Soil Thermal Resistivity DF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B43", dradaRioRecordRow(0)("Over All DF"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B44", dradaRioRecordRow(0)("Selected DF"))
                ' When the "% 3rd Harmonic" flag is false, B46 gets "0" instead of the stored
                ' percentage.
                If dradaRioRecordRow(0)("% 3rd Harmonic") = True Then
                    dradaRioReportExcelCellWrite("CableSizingMV", "B46", dradaRioRecordRow(0)("% 3rd Harmonic Current"))
                Else
                    dradaRioReportExcelCellWrite("CableSizingMV", "B46", "0")
                End If
                ' Motor data fills B48 to B54 only for motorised loads. Otherwise the cells get
                ' filler: B49 reads "Not Applicable" and the other six read "0".
                If dradaRioRecordRow(0)("Motorised") = True Then
                    dradaRioReportExcelCellWrite("CableSizingMV", "B48", dradaRioRecordRow(0)("Motor Efficiency"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B49", dradaRioRecordRow(0)("Starter"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B50", dradaRioRecordRow(0)("Starting PF"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B51", dradaRioRecordRow(0)("Starting Voltage Drop"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B52", dradaRioRecordRow(0)("Inrush Current"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B53", dradaRioRecordRow(0)("Load Factor"))
                    dradaRioReportExcelCellWrite("CableSizingMV", "B54", dradaRioRecordRow(0)("Resulting Motor Starting Current"))
                Else
                    ' These filler cells match the seven written in the motorised branch one for
                    ' one, so both branches cover the same range.
                    dradaRioReportExcelCellWrite("CableSizingMV", "B48", "0")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B49", "Not Applicable")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B50", "0")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B51", "0")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B52", "0")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B53", "0")
                    dradaRioReportExcelCellWrite("CableSizingMV", "B54", "0")
                End If
                ' Math.Round with two digits uses the default midpoint-to-even rule, so 0.125
                ' becomes 0.12, not 0.13. The Overall Derated Current on the next line is rounded
                ' the same way.
                dradaRioReportExcelCellWrite("CableSizingMV", "B56", Math.Round(dradaRioRecordRow(0)("Resulting Full Load Current"), 2))
                dradaRioReportExcelCellWrite("CableSizingMV", "B57", Math.Round(dradaRioRecordRow(0)("Resulting Over All Derated Current"), 2))
                dradaRioReportExcelCellWrite("CableSizingMV", "B58", dradaRioRecordRow(0)("Resulting Harmonics Current"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B59", dradaRioRecordRow(0)("Resulting Actual Short Circuit Current"))
                ' IIf evaluates both branches, so dradaRioShowParticularString runs twice for
                ' each Remarks cell. Parts 0, 1 and 2 of Remarks go to B60, B61 and B62, and a
                ' part that comes back as Nothing is written as 0.
                dradaRioReportExcelCellWrite("CableSizingMV", "B60", IIf(dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 0, 1) = Nothing, 0, dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 0, 1)))
                dradaRioReportExcelCellWrite("CableSizingMV", "B61", IIf(dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 1, 1) = Nothing, 0, dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 1, 1)))
                dradaRioReportExcelCellWrite("CableSizingMV", "B62", IIf(dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 2, 1) = Nothing, 0, dradaRioShowParticularString(dradaRioRecordRow(0)("Remarks"), 2, 1)))
                ' The two voltage drop results, in B64 and B65, are rounded to three decimals.
                dradaRioReportExcelCellWrite("CableSizingMV", "B64", Math.Round(dradaRioRecordRow(0)("Resulting Nominal Voltage Drop"), 3))
                dradaRioReportExcelCellWrite("CableSizingMV", "B65", Math.Round(dradaRioRecordRow(0)("Resulting Starting Voltage Drop"), 3))
                ' Builds a cable description by plain concatenation. For example, 2 cables, 3
                ' cores, size 240, Cu, XLPE and "Armoured" give "2No. 3X 240mm² Cu XLPE
                ' ArmouredCable". B67 to B70 repeat the pattern for the short-circuit, nominal
                ' voltage drop, starting voltage drop and final selection results.
                dradaRioReportExcelCellWrite("CableSizingMV", "B66", dradaRioRecordRow(0)("Resulting No of Cables (Based on Loading Condition)") & "No. " & dradaRioRecordRow(0)("Cores") & "X " & dradaRioRecordRow(0)("Resulting Cable Size (Based on Loading Condition)") & "mm² " & dradaRioRecordRow(0)("Phase Conductor Material") & " " & dradaRioRecordRow(0)("Insulation Type") & " " & dradaRioRecordRow(0)("Armour") & "Cable")
                dradaRioReportExcelCellWrite("CableSizingMV", "B67", dradaRioRecordRow(0)("Resulting No of Cables (Based on S C Condition)") & "No. " & dradaRioRecordRow(0)("Cores") & "X " & dradaRioRecordRow(0)("Resulting Cable Size (Based on S C Condition)") & "mm² " & dradaRioRecordRow(0)("Phase Conductor Material") & " " & dradaRioRecordRow(0)("Insulation Type") & " " & dradaRioRecordRow(0)("Armour") & "Cable")
                dradaRioReportExcelCellWrite("CableSizingMV", "B68", dradaRioRecordRow(0)("Resulting No of Cables (Based on Nominal Voltage Drop)") & "No. " & dradaRioRecordRow(0)("Cores") & "X " & dradaRioRecordRow(0)("Resulting Cable Size (Based on Nominal Voltage Drop)") & "mm² " & dradaRioRecordRow(0)("Phase Conductor Material") & " " & dradaRioRecordRow(0)("Insulation Type") & " " & dradaRioRecordRow(0)("Armour") & "Cable")
                dradaRioReportExcelCellWrite("CableSizingMV", "B69", dradaRioRecordRow(0)("Resulting No of Cables (Based on Starting Voltage Drop)") & "No. " & dradaRioRecordRow(0)("Cores") & "X " & dradaRioRecordRow(0)("Resulting Cable Size (Based on Starting Voltage Drop)") & "mm² " & dradaRioRecordRow(0)("Phase Conductor Material") & " " & dradaRioRecordRow(0)("Insulation Type") & " " & dradaRioRecordRow(0)("Armour") & "Cable")
                dradaRioReportExcelCellWrite("CableSizingMV", "B70", dradaRioRecordRow(0)("Resulting No of Cables (Selection)") & "No. " & dradaRioRecordRow(0)("Cores") & "X " & dradaRioRecordRow(0)("Resulting Cable Size (Selection)") & "mm² " & dradaRioRecordRow(0)("Phase Conductor Material") & " " & dradaRioRecordRow(0)("Insulation Type") & " " & dradaRioRecordRow(0)("Armour") & "Cable")
                ' B72 to B94 copy the properties of the chosen cable, mostly unchanged.
                dradaRioReportExcelCellWrite("CableSizingMV", "B72", dradaRioRecordRow(0)("Resulting Phase Conductor Size"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B73", dradaRioRecordRow(0)("Resulting Phase Conductor Material"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B74", dradaRioRecordRow(0)("Resulting Cores"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B75", dradaRioRecordRow(0)("Resulting Voltage Rating Earth"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B76", dradaRioRecordRow(0)("Resulting Voltage Rating UnEarth"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B77", dradaRioRecordRow(0)("Resulting Current Rating in Ground"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B78", dradaRioRecordRow(0)("Resulting Current Rating in Duct"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B79", dradaRioRecordRow(0)("Resulting Current Rating in Air"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B80", dradaRioRecordRow(0)("Resulting Insulation Type"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B81", dradaRioRecordRow(0)("Resulting System"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B82", dradaRioRecordRow(0)("Resulting Armour"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B83", dradaRioRecordRow(0)("Resulting Armour Type"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B84", dradaRioRecordRow(0)("Resulting S C Withstand Capacity"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B85", dradaRioRecordRow(0)("Resulting Overall Diameter"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B86", dradaRioRecordRow(0)("Resulting Overall Weight"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B87", dradaRioRecordRow(0)("Resulting Phase Conductor DC Resistance"))
                ' The four AC values in B88 to B91 are each rounded to three decimals, again with
                ' midpoint-to-even rounding.
                dradaRioReportExcelCellWrite("CableSizingMV", "B88", Math.Round(dradaRioRecordRow(0)("Resulting Phase Conductor AC Resistance"), 3))
                dradaRioReportExcelCellWrite("CableSizingMV", "B89", Math.Round(dradaRioRecordRow(0)("Resulting Phase Conductor AC Reactance"), 3))
                dradaRioReportExcelCellWrite("CableSizingMV", "B90", Math.Round(dradaRioRecordRow(0)("Resulting Phase Conductor AC Capacitance"), 3))
                dradaRioReportExcelCellWrite("CableSizingMV", "B91", Math.Round(dradaRioRecordRow(0)("Resulting Conductor AC Impedance"), 3))
                dradaRioReportExcelCellWrite("CableSizingMV", "B92", dradaRioRecordRow(0)("Resulting Nominal Thickness of Outer Sheath"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B93", dradaRioRecordRow(0)("Resulting Protective Device Rating"))
                dradaRioReportExcelCellWrite("CableSizingMV", "B94", dradaRioRecordRow(0)("Resulting Supplier"))
            End If
            ' Closing the connection releases the workbook before the user is told the report
            ' is ready, and also when a write fails.
            Finally
                ' The connection object stays assigned to the shared field after Close, and the
                ' next report run replaces it with a new connection.
                dradaRioReportXLSConnection.Close()
            End Try
            ' This dialog is reached only when nothing in the Try threw. An exception skips it
            ' after the Finally has closed the connection.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), ("Report Generated Sucessfully !!!"), MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

#End Region

End Class
