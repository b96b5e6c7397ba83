' Keeps harmonic K-factor calculations in the shared dataset table "Harmonics K Factor
' Calculations" and moves them between that table, the form's grids, an Excel report and XML
' scratch files. A design is stored as one table row per harmonic, and every row repeats the
' project, mode and result fields under the same Design ID. Save, copy and delete change that
' table, set Tag to "Data Modified", and most of them rebuild the saved-designs list through
' eDProjectCalculationRetrieve. Both open paths first clear the grids and turn off
' AllowUserToAddRows. They then call eDOpenProjectParameters once per stored row and turn row
' adding back on at the end. Every handler reuses the shared dradaRioRecordRow array for its
' current rows.
Imports System.Data.OleDb
Imports System.IO
Imports dradaRioTransformer.eDTransformer
Imports System.Runtime.InteropServices
Imports ComponentFactory.Krypton.Toolkit
Imports dradaRio.dradaRioGlobals
Imports System.Threading
Imports System.Xml
Imports ComponentFactory.Krypton.Navigator

Partial Public Class eDHarmonicsKFactorF
    Inherits KryptonForm

#Region "Open Project Parameters"
    ''' <summary>
    ''' Loads one stored harmonic row into the form. The header fields are overwritten on every call
    ''' and end up the same because each row of a design repeats them. One row is appended to each
    ''' grid, so calling it for N rows builds N grid rows. Callers must clear the grids beforehand,
    ''' or rows pile up.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")

        ' The boolean column chooses US K-rating mode or European Factor K mode. The same
        ' "Selected K Rated" column serves both: it is shown as the selected K rating text in US
        ' mode and as the derating percentage in Factor K mode. Output columns 6 and 7 and labels
        ' L2 and L3 are relabelled to match the chosen mode.
        If eDRow.Item("K-Factor (US-UL)") = True Then
            KFactorRB.Checked = True

            SelectedKRatingT.Text = eDRow.Item("Selected K Rated")
            DeratedToT.Visible = False
            SelectedKRatingT.Visible = True
            IThDDataGridOutput.Columns(6).HeaderText = "In/I"
            IThDDataGridOutput.Columns(7).HeaderText = "(In/I)^2*n^2"

            FactorKRB.Checked = False

            L1.Text = "RMS Current"
            L2.Text = "K Rated"
            L3.Text = "Selected K Rated"
        Else
            FactorKRB.Checked = True

            ' In Factor K mode the stored value feeds the numeric DeratedToT control, which must
            ' accept it as a number.
            DeratedToT.Value = eDRow.Item("Selected K Rated")
            DeratedToT.Visible = True
            SelectedKRatingT.Visible = False
            IThDDataGridOutput.Columns(6).HeaderText = "n^q"
            IThDDataGridOutput.Columns(7).HeaderText = "n^q*(In/I1)^2"

            KFactorRB.Checked = False

            L1.Text = "RMS Current"
            L2.Text = "Factor K"
            L3.Text = "Derated To (%)"
        End If

        EddyQ.Text = eDRow.Item("Eddy Current Loss Exponent (q)")
        EddyE.Value = eDRow.Item("Eddy Current Loss - Fundamental (e)")

        ' The input grid gets only the harmonic order and magnitude. The output grid gets the
        ' derived columns exactly as stored, and nothing is recalculated here.
        Dim eDInputRow As Integer = IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(eDInputRow).Cells("HOrderGD").Value = eDRow.Item("HOrderGDOutput")
        IThDDataGridInput.Rows(eDInputRow).Cells("HMagnitudeGD").Value = eDRow.Item("HMagnitudeGDOutput")

        Dim eDOutputRow As Integer = IThDDataGridOutput.Rows.Add()
        IThDDataGridOutput.Rows(eDOutputRow).Cells("HOrderGDOutput").Value = eDRow.Item("HOrderGDOutput")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("HMagnitudeGDOutput").Value = eDRow.Item("HMagnitudeGDOutput")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("InSquare").Value = eDRow.Item("InSquare")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("InByI1").Value = eDRow.Item("InByI1")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("InByI1Square").Value = eDRow.Item("InByI1Square")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("InByISquare").Value = eDRow.Item("InByISquare")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("C1").Value = eDRow.Item("C1")
        IThDDataGridOutput.Rows(eDOutputRow).Cells("C2").Value = eDRow.Item("C2")

        RMSCurrentT.Value = eDRow.Item("RMS Current")
        KT.Value = eDRow.Item("K Rated")

        ' A missing remark arrives as DBNull and would not convert to text, so it is shown as an
        ' empty box.
        If IsNothing(eDRow.Item("Remarks")) OrElse IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If
    End Sub
#End Region

#Region "Project Calculation Retrieve"
    ''' <summary>
    ''' Rebuilds the saved-designs list. ToTable(True, ...) keeps only distinct combinations of the
    ''' four columns, so design "T1" saved as 5 harmonic rows appears once. The default view hides
    ''' rows marked by Delete(), so removed designs drop out. Row headers are numbered from 1.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        eDProjectData = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For I = 0 To eDProjectData.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(I).HeaderCell.Value = Convert.ToString(I + 1)
            SavedDataGridT.Rows(I).Height = 20
            SavedDataGridT.Rows(I).Cells("ProjectName").Value = eDProjectData.Rows(I).Item("Project Name")
            SavedDataGridT.Rows(I).Cells("DesignID").Value = eDProjectData.Rows(I).Item("Design ID")
            SavedDataGridT.Rows(I).Cells("RevisionNo").Value = eDProjectData.Rows(I).Item("Revision No")
            SavedDataGridT.Rows(I).Cells("RevisionDate").Value = eDProjectData.Rows(I).Item("Revision Date")
        Next

    End Sub
#End Region

#Region "Save Current Calculation"
    ''' <summary>
    ''' Saves the current grid as the design named in DesignIDT. An existing design with that ID is
    ''' replaced only after the user confirms; otherwise nothing is written. The ID is uppercased
    ''' first, so "t1" and "T1" are stored as the same design.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        Dim I, J As Integer
        'Check If Input Values Are Entered For All Parameters
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then Exit Sub

        'Convert Design ID Entry To Upper Case
        DesignIDT.Text = DesignIDT.Text.ToUpper

        'Search For Existing Design ID Before Inserting New Entry
        If dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            'If Design ID Already Exits Then Ask Whether Overwrite is requuired, If Yes Delete Existing Record
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Apostrophes are doubled so an ID containing a quote does not break the filter
                ' expression. Delete() marks the old rows so later Select calls skip them and the
                ' new rows do not mix with the old ones.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                For J = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(J).Delete()
                Next
            Else
                Exit Sub
            End If

        End If

        'Save Design ID Details
        For I = 0 To IThDDataGridOutput.Rows.Count - 2
            ' The loop stops one short of Rows.Count, so the grid's final row, the blank new-row
            ' line when user adding is on, is not written. Each remaining grid row becomes its own
            ' table row, wrapped in a one-element array to fit dradaRioRecordRow, and is filled by
            ' eDSaveProjectParameters with that grid index.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), I)
        Next

        TextExtra = ""
        ' Flags that the shared dataset has changed since it was loaded.
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Refreshes the list so a new or overwritten design shows up.
        eDProjectCalculationRetrieve()

    End Sub
#End Region

#Region "Open Saved Calculation"
    ''' <summary>
    ''' Reloads the design whose ID is in the saved grid's current row. Its stored rows are replayed
    ''' in the order Select returns them.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        Dim I As Integer

        If SavedDataGridT.SelectedRows.Count <= 0 Then Exit Sub

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        IThDDataGridInput.Rows.Clear()

        ' Row adding stays off while rows are appended, so no blank editing row sits among the
        ' loaded rows. It is turned back on once loading ends.
        IThDDataGridInput.AllowUserToAddRows = False

        IThDDataGridOutput.Rows.Clear()

        For I = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(I))
        Next

        IThDDataGridInput.AllowUserToAddRows = True

        TextExtra = ""
        eDTabControl.SelectedIndex = 0

        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True

    End Sub
#End Region

#Region "Generate Calculation Report"
    ''' <summary>
    ''' Writes the selected design into a copy of the embedded Excel template. The save dialog
    ''' leaves the chosen path in eDMainF.eDOpenDlg.Tag.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then Exit Sub

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            ' An existing file is deleted, and after a 500 ms pause a fresh template copy is
            ' written to the same path. If the delete or the copy fails, no report is produced.
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub

            Thread.Sleep(500)

            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer K Factor.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer K Factor.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If

        ' This dialog carries the "Export Index Page" check box, and its state is read from
        ' dradaRioCommandCheckBox once the dialog closes.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)

        ' When the box is left unchecked, dradaRioExcelInterOp runs on the file with argument 1
        ' before any cell is written over OleDb.
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)

        ' Jet OLE DB opens the .xls as an Excel 8.0 source with HDR=NO, so the first row is not
        ' taken as column names. The connection is closed in Finally even if a write throws.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")

        dradaRioReportXLSConnection.Open()
        Try

        ' Header cells come from the first row only, since every row of the design repeats those
        ' fields.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        'Write Header To Calculation Report Excel File 
        dradaRioReportExcelCellWrite("K-Factor", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("K-Factor", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("K-Factor", "C2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("K-Factor", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))

        dradaRioReportExcelCellWrite("K-Factor", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("K-Factor", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("K-Factor", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("K-Factor", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("K-Factor", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' In US mode B9 receives the flag value itself; otherwise it receives the "Factor - K
        ' (Europe)" column.
        If dradaRioRecordRow(0).Item("K-Factor (US-UL)") = True Then
            dradaRioReportExcelCellWrite("K-Factor", "B9", dradaRioRecordRow(0).Item("K-Factor (US-UL)"))
        Else
            dradaRioReportExcelCellWrite("K-Factor", "B9", dradaRioRecordRow(0).Item("Factor - K (Europe)"))
        End If

        dradaRioReportExcelCellWrite("K-Factor", "B10", dradaRioRecordRow(0).Item("Eddy Current Loss Exponent (q)"))
        dradaRioReportExcelCellWrite("K-Factor", "B11", dradaRioRecordRow(0).Item("Eddy Current Loss - Fundamental (e)"))

        dradaRioReportExcelCellWrite("K-Factor", "B13", dradaRioRecordRow(0).Item("RMS Current"))
        dradaRioReportExcelCellWrite("K-Factor", "B14", dradaRioRecordRow(0).Item("K Rated"))
        dradaRioReportExcelCellWrite("K-Factor", "B15", dradaRioRecordRow(0).Item("Selected K Rated"))

        ' The harmonic table starts at sheet row 11, one row per stored row. For example, three
        ' stored harmonics fill D11:K13.
        Dim J As Integer = 11
        For I = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("K-Factor", "D" & J.ToString, dradaRioRecordRow(I).Item("HOrderGDOutput"))
            dradaRioReportExcelCellWrite("K-Factor", "E" & J.ToString, dradaRioRecordRow(I).Item("HMagnitudeGDOutput"))
            dradaRioReportExcelCellWrite("K-Factor", "F" & J.ToString, dradaRioRecordRow(I).Item("InSquare"))
            dradaRioReportExcelCellWrite("K-Factor", "G" & J.ToString, dradaRioRecordRow(I).Item("InByI1"))
            dradaRioReportExcelCellWrite("K-Factor", "H" & J.ToString, dradaRioRecordRow(I).Item("InByI1Square"))
            dradaRioReportExcelCellWrite("K-Factor", "I" & J.ToString, dradaRioRecordRow(I).Item("InByISquare"))
            dradaRioReportExcelCellWrite("K-Factor", "J" & J.ToString, dradaRioRecordRow(I).Item("C1"))
            dradaRioReportExcelCellWrite("K-Factor", "K" & J.ToString, dradaRioRecordRow(I).Item("C2"))
            J = J + 1
        Next

        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub
#End Region

#Region "Create Copy Of Project Calculation"
    ''' <summary>
    ''' Duplicates the selected design under a new ID made of the old ID plus a random three-digit
    ''' suffix. It does nothing unless exactly one row is selected and the user confirms.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        Dim eDExistingRecord As DataRow()
        Dim eDRandomNumber As Integer
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value,
                          MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        eDExistingRecord = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        Randomize()
        Do
            ' Rnd() is in [0,1), so Int(900*Rnd()+100) lies in 100..999; for example, Rnd()=0.4
            ' gives 460, turning "T1" into "T1460". The loop draws again while a design with that
            ' combined ID already exists.
            eDRandomNumber = Int((900 * Rnd()) + 100)
        Loop While dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandomNumber).Replace("'", "''") & "'").Length > 0
        For Each eDExistingRecord_Current As DataRow In eDExistingRecord
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Rows.Add()}
            ' All column values are copied, and then only the Design ID is replaced, so every
            ' other field matches the source rows.
            dradaRioRecordRow(0).ItemArray = eDExistingRecord_Current.ItemArray.ToArray
            dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomNumber
        Next
        ' The new design appears in the list at once, but the form keeps showing whatever was
        ' loaded before.
        eDProjectCalculationRetrieve()

        Tag = "Data Modified"
    End Sub
#End Region

#Region "Delete Calculation"
    ''' <summary>
    ''' Deletes every stored row of the single selected design. With any other selection count, a
    ''' prompt is shown and the method returns without deleting.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        Dim I As Integer

        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Calculation ?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?",
                          MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        ' The ID is read from the selected row, not from CurrentRow as in the other handlers.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
        For I = 0 To dradaRioRecordRow.Length - 1
            dradaRioRecordRow(I).Delete()
        Next
        ' The list row is removed directly instead of rebuilding the list, which gives the same
        ' result because all rows of that design were just deleted.
        SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
        Tag = "Data Modified"

    End Sub
#End Region

#Region "Open Saved Project Calculation ( From Scratch Work File )"

    ''' <summary>
    ''' Loads a design from an XML scratch file (.eDx) into the grids without touching the shared
    ''' dataset.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDRow As Integer
        Dim eDScratchData As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            'Create XmlTextReader instance
            Using eDXMLReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString())
            ' DTD processing is prohibited and no resolver is set, so the reader does not expand
            ' DTDs or fetch outside resources while reading the file.
            eDXMLReader.DtdProcessing = DtdProcessing.Prohibit
            eDXMLReader.XmlResolver = Nothing
            eDScratchData.ReadXml(eDXMLReader)
            End Using
            ' Only the first table's name is checked to recognise a calculation file. Its rows are
            ' then replayed through eDOpenProjectParameters like a saved design.
            If eDScratchData.Tables(0).TableName = "Harmonics K Factor Calculations" Then

                IThDDataGridInput.Rows.Clear()
                IThDDataGridInput.AllowUserToAddRows = False
                IThDDataGridOutput.Rows.Clear()
                For eDRow = 0 To eDScratchData.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(eDScratchData.Tables(0).Rows(eDRow))
                Next
                IThDDataGridInput.AllowUserToAddRows = True
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            ' A read or load error can strike after row adding was turned off, so it is turned
            ' back on before the error message. The grids may be left holding partly loaded rows.
            IThDDataGridInput.AllowUserToAddRows = True
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        TextExtra = ""
        ' After a successful load the view returns to the first tab and the results tab is
        ' enabled.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
#End Region


End Class
