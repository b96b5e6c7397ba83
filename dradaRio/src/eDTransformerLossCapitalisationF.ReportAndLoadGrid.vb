' Event handlers for a Krypton form that works on transformer loss capitalisation designs stored
' in the "Transformer Losses Capitalization" table of dradaRioProjectToolsDataSet, and on the
' offer rows shown in LoadDataGT. Saved designs can be written to an Excel template over an OleDb
' Jet connection, copied under a new Design ID, or deleted. Offer rows are entered through the
' modal eDPopUpForm. Which of AddLoadB, InsertLoadB or ChangeLoadB is visible decides whether its
' confirm appends, inserts or overwrites a row, and TRDataGrid clicks prefill the loss inputs from
' the library. File paths are read from eDMainF.eDOpenDlg.Tag after the open/save dialog returns,
' and dradaRioRecordRow is a shared row array reused by the report, copy and delete handlers.
Imports System.Data.OleDb
Partial Public Class eDTransformerLossCapitalisationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Writes one saved design to a fresh copy of the template. Header cells come from the first
    ''' matching record. Each record sharing that Design ID then fills one row of columns D to I.
    ''' </summary>
    Private Sub ReportB_Click(sender As System.Object, e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count > 0 Then
            Dim strExcelFileName As String
            ' The returned name is only tested for empty. An empty result ends the handler before
            ' any file is touched, and the target path used below is eDMainF.eDOpenDlg.Tag.
            strExcelFileName = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
            If strExcelFileName = "" Then
                Exit Sub
            End If
            ' An existing file at the target path is deleted and the template is recreated from
            ' the embedded resource, so every report starts from an unfilled template. A False
            ' from either helper aborts before the connection is opened. The half-second pause
            ' separates the delete from the recreation at the same path.
            If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                System.Threading.Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Loss Capitalisation.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Loss Capitalisation.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            End If
            ' Jet 4.0 with Excel 8.0 opens .xls workbooks. HDR=NO stops the first sheet row being
            ' treated as column names. The connection is opened before the Try, and the Finally
            ' below closes it even when a cell write throws.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            Try
            ' The lookup uses CurrentRow, while the guard above tests SelectedRows. Apostrophes
            ' are doubled for the quoted Select filter, so an ID A'1 becomes 'A''1'. If nothing
            ' matches, the (0) index on the next lines throws, and only the Finally runs.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            dradaRioReportExcelCellWrite("TR", "A1", "Licensee : " + dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("TR", "A2", "Phone : " + dradaRioContactNo)
            dradaRioReportExcelCellWrite("TR", "C2", "email : " + dradaRioEmailID)
            dradaRioReportExcelCellWrite("TR", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
            dradaRioReportExcelCellWrite("TR", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
            dradaRioReportExcelCellWrite("TR", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))

            dradaRioReportExcelCellWrite("TR", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
            dradaRioReportExcelCellWrite("TR", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
            dradaRioReportExcelCellWrite("TR", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

            dradaRioReportExcelCellWrite("TR", "B9", dradaRioRecordRow(0)("Transformer Rating"))
            dradaRioReportExcelCellWrite("TR", "B10", dradaRioRecordRow(0)("Operating Hours/Year"))
            dradaRioReportExcelCellWrite("TR", "B11", dradaRioRecordRow(0)("Expected Life of Transformer"))
            dradaRioReportExcelCellWrite("TR", "B12", dradaRioRecordRow(0)("Electricity Charges"))
            dradaRioReportExcelCellWrite("TR", "B13", dradaRioRecordRow(0)("Rate of Interest"))
            dradaRioReportExcelCellWrite("TR", "B14", dradaRioRecordRow(0)("Load Factor"))
            dradaRioReportExcelCellWrite("TR", "B16", dradaRioRecordRow(0)("Capitalized Cost  of Iron Loss"))
            dradaRioReportExcelCellWrite("TR", "B17", dradaRioRecordRow(0)("Capitalized Cost  of CU Loss"))
            dradaRioReportExcelCellWrite("TR", "B18", dradaRioRecordRow(0)("Capitalized Cost  of AUX Loss"))
            dradaRioReportExcelCellWrite("TR", "B19", dradaRioRecordRow(0)("Factor1"))
            dradaRioReportExcelCellWrite("TR", "B20", dradaRioRecordRow(0)("Factor2"))
            dradaRioReportExcelCellWrite("TR", "B21", dradaRioRecordRow(0)("Factor3"))
            ' eDCellNo is a shared counter, and per-record output starts at sheet row 9. With
            ' three matching records, the rows written are D9:I9, D10:I10 and D11:I11.
            eDCellNo = 9
            For i = 0 To dradaRioRecordRow.Count - 1
                dradaRioReportExcelCellWrite("TR", "D" + eDCellNo.ToString, dradaRioRecordRow(i)("Transformer ID"))
                dradaRioReportExcelCellWrite("TR", "E" + eDCellNo.ToString, dradaRioRecordRow(i)("Iron Loss (kW)"))
                dradaRioReportExcelCellWrite("TR", "F" + eDCellNo.ToString, dradaRioRecordRow(i)("Cu Loss (kW)"))
                dradaRioReportExcelCellWrite("TR", "G" + eDCellNo.ToString, dradaRioRecordRow(i)("Aux Loss (kW)"))
                dradaRioReportExcelCellWrite("TR", "H" + eDCellNo.ToString, dradaRioRecordRow(i)("Quoted Price (Rs)"))
                dradaRioReportExcelCellWrite("TR", "I" + eDCellNo.ToString, dradaRioRecordRow(i)("Capitalised Cost (Rs)"))
                eDCellNo += 1
            Next
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            ' Reached only when the Try block finished without an exception.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If

    End Sub

    ''' <summary>
    ''' Copies every table row of the current design under a new Design ID made from the old ID plus
    ''' a suffix. Int(900 * Rnd() + 100) gives 100 to 999 because Rnd returns values in [0, 1). For
    ''' example, Rnd 0.5 gives 550, so D1 becomes D1550.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As System.Object, e As System.EventArgs) Handles CreateCopyB.Click
        Dim CopyIndex As Integer
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' The source rows are captured before any are added, so the copies created in the
                ' loop below are not themselves copied.
                Dim dtCopyDesignRows As DataRow() = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                Randomize()
                CopyIndex = CInt(Int(900 * Rnd() + 100))
                ' A new suffix is drawn while any existing row already carries the candidate ID,
                ' so a copy never merges into an existing design.
                Do While dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & CopyIndex).Replace("'", "''") & "'").Length > 0
                    CopyIndex = CInt(Int(900 * Rnd() + 100))
                Loop
                For Each dtCopyDesignRow As DataRow In dtCopyDesignRows
                    ' dradaRioRecordRow(0) is reused as a scratch slot for each new row. Its
                    ' earlier content is overwritten.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Rows.Add()}
                    ' ItemArray carries over every column value, including the old Design ID. The
                    ' next line then replaces that value with the suffixed one.
                    dradaRioRecordRow(0).ItemArray = dtCopyDesignRow.ItemArray.ToArray
                    dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & CopyIndex
                Next
                ' Runs only after all copies are in the table. Me.Tag = "Data Modified" follows
                ' both here and in DeleteB_Click.
                Call eDProjectCalculationRetrieve()
                Me.Tag = "Data Modified"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes every table row of the selected design and its row in SavedDataGridT. It uses
    ''' SelectedRows(0), where the report and copy handlers use CurrentRow.
    ''' </summary>
    Private Sub DeleteB_Click(sender As System.Object, e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                ' The loop walks the array returned by Select rather than the table's Rows, so
                ' deleting rows does not shift what is being iterated. DataRow.Delete marks
                ' existing rows Deleted and removes newly added ones.
                For i = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(i).Delete()
                Next
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
    End Sub

    Private Sub AddLoadB_Click(sender As System.Object, e As System.EventArgs) Handles AddLoadB.Click
        If LoadDataGT.Rows.Count >= 0 Then
            ' On a False result the handler exits before Hide, so the popup stays open for
            ' correction.
            If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Windows.Forms.Control() {TransformerIDT, QuotedPriceT, IronLossT, CuLossT, AUXLossT}) = False Then Exit Sub
            LoadDataGT.Rows.Add()
            ' Rows.Count - 1 addresses the row just appended by Rows.Add.
            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("TrIDGT").Value = TransformerIDT.Text
            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("IronLossGT").Value = IronLossT.Value
            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("CULossGT").Value = CuLossT.Value
            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("AUXLossGT").Value = AUXLossT.Value
            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("QuotedPriceGT").Value = QuotedPriceT.Value
            eDPopUpForm.Hide()
        End If
    End Sub

    Private Sub InsertLoadB_Click(sender As System.Object, e As System.EventArgs) Handles InsertLoadB.Click
        If LoadDataGT.SelectedRows.Count > 0 Then
            If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Windows.Forms.Control() {TransformerIDT, QuotedPriceT, IronLossT, CuLossT, AUXLossT}) = False Then Exit Sub
            ' Insert places one new row at the selected index and pushes the selected row down one
            ' place. SelectedRows(0).Index - 1 therefore names the new row. For example, with
            ' index 2 selected, the new row sits at 2 and the selection moves to 3.
            LoadDataGT.Rows.Insert(LoadDataGT.SelectedRows(0).Index, 1)
            ' RecordNoGT receives the grid's new total row count. For example, inserting into four
            ' rows stores 5.
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("RecordNoGT").Value = LoadDataGT.Rows.Count
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("TrIDGT").Value = TransformerIDT.Text
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("IronLossGT").Value = IronLossT.Value
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("CULossGT").Value = CuLossT.Value
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("AUXLossGT").Value = AUXLossT.Value
            LoadDataGT.Rows(LoadDataGT.SelectedRows(0).Index - 1).Cells("QuotedPriceGT").Value = QuotedPriceT.Value
            eDPopUpForm.Hide()
        End If
    End Sub
    Private Sub ChangeLoadB_Click(sender As System.Object, e As System.EventArgs) Handles ChangeLoadB.Click
        If LoadDataGT.SelectedRows.Count > 0 Then
            If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Windows.Forms.Control() {TransformerIDT, QuotedPriceT, IronLossT, CuLossT, AUXLossT}) = False Then Exit Sub
            ' Overwrites the selected row's cells in place, so its position and RecordNoGT are
            ' unchanged.
            LoadDataGT.SelectedRows(0).Cells("TrIDGT").Value = TransformerIDT.Text
            LoadDataGT.SelectedRows(0).Cells("IronLossGT").Value = IronLossT.Value
            LoadDataGT.SelectedRows(0).Cells("CULossGT").Value = CuLossT.Value
            LoadDataGT.SelectedRows(0).Cells("AUXLossGT").Value = AUXLossT.Value
            LoadDataGT.SelectedRows(0).Cells("QuotedPriceGT").Value = QuotedPriceT.Value
            eDPopUpForm.Hide()
        End If
    End Sub


    ''' <summary>
    ''' Shared by the form button and the toolbar button. Only the first selected row is removed,
    ''' and only after a Yes.
    ''' </summary>
    Private Sub DeleteBS_Click(sender As System.Object, e As System.EventArgs) Handles DeleteBS.Click, DeleteLoadTSB.Click
        If LoadDataGT.SelectedRows.Count > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Are You Sure You Want To Delete Load???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                LoadDataGT.Rows.RemoveAt(LoadDataGT.SelectedRows(0).Index)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "You Have To Select Row First The Delete", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Shows only AddLoadB in the popup, so confirming appends a row. Both the grid filter and the
    ''' library view's RowFilter are cleared so every library transformer is listed. ShowDialog
    ''' blocks until a confirm handler hides the popup.
    ''' </summary>
    Private Sub AddDataBS_Click(sender As System.Object, e As System.EventArgs) Handles AddDataBS.Click, AddLoadTSB.Click
        AddLoadB.Visible = True
        InsertLoadB.Visible = False
        ChangeLoadB.Visible = False
        TRDataGrid.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Transformer Data Distribution").DefaultView.RowFilter = String.Empty
        eDPopUpForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Requires at least one existing row, because InsertLoadB_Click inserts relative to a selected
    ''' row.
    ''' </summary>
    Private Sub InsertDataBS_Click(sender As System.Object, e As System.EventArgs) Handles InsertDataBS.Click, InserLoadTSB.Click
        If LoadDataGT.Rows.Count > 0 Then
            AddLoadB.Visible = False
            InsertLoadB.Visible = True
            ChangeLoadB.Visible = False
            TRDataGrid.ClearFilter(True, Nothing)
            dradaRioLibraryDataSet.Tables("Transformer Data Distribution").DefaultView.RowFilter = String.Empty
            eDPopUpForm.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Requires exactly one selected row and copies its cell values into the popup inputs before
    ''' showing it. Unlike Add and Insert, it leaves the library filters as they are.
    ''' </summary>
    Private Sub ChangeBS_Click(sender As System.Object, e As System.EventArgs) Handles ChangeBS.Click, ChangeLoadTSB.Click
        If LoadDataGT.SelectedRows.Count = 1 Then
            AddLoadB.Visible = False
            InsertLoadB.Visible = False
            ChangeLoadB.Visible = True
            TransformerIDT.Text = LoadDataGT.SelectedRows(0).Cells("TrIDGT").Value
            IronLossT.Value = LoadDataGT.SelectedRows(0).Cells("IronLossGT").Value
            CuLossT.Value = LoadDataGT.SelectedRows(0).Cells("CULossGT").Value
            AUXLossT.Value = LoadDataGT.SelectedRows(0).Cells("AUXLossGT").Value
            QuotedPriceT.Value = LoadDataGT.SelectedRows(0).Cells("QuotedPriceGT").Value
            eDPopUpForm.ShowDialog(Me)
        End If

    End Sub

    Private Sub TRDataGrid_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TRDataGrid.CellClick
        If TRDataGrid.SelectedRows.Count > 0 Then
            ' A DBNull library value becomes 0, so the DoubleInput always receives a number. The
            ' library gives watts; the offer losses are in kW.
            IronLossT.Value = IIf(IsDBNull(TRDataGrid.SelectedRows(0).Cells("No Load Loss (Watt)").Value) = True, 0, TRDataGrid.SelectedRows(0).Cells("No Load Loss (Watt)").Value) / 1000
            ' For example, a Full Load Loss of 1500 W sets CuLossT to 1.5. AUX loss and quoted
            ' price are not filled from the library.
            CuLossT.Value = IIf(IsDBNull(TRDataGrid.SelectedRows(0).Cells("Full Load Loss (Watt)").Value) = True, 0, TRDataGrid.SelectedRows(0).Cells("Full Load Loss (Watt)").Value) / 1000
        End If

    End Sub

    ''' <summary>
    ''' Loads a saved scratch-work file into a new DataSet and rebuilds LoadDataGT by passing each
    ''' row of the first table to eDOpenProjectParameters. Any exception during the read or the
    ''' rebuild ends in the same "not a calculation file" message.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As System.Object, e As System.EventArgs) Handles eDOpenProject.Click
        Dim dradaRioProjectOpenDataSet As New DataSet
        Dim strProjectCalculationFileName As String
        strProjectCalculationFileName = dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation")
        If strProjectCalculationFileName = "" Then Exit Sub
        Try
            Using nReader As New System.Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' Prohibit makes the reader throw on any DTD. A Nothing resolver stops external
                ' resources from being fetched, and a throw from either setting lands in the Catch
                ' below.
                nReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
                nReader.XmlResolver = Nothing
                Call dradaRioProjectOpenDataSet.ReadXml(nReader)
            End Using
            ' A file yielding no tables makes Tables(0) throw, which is handled by the Catch.
            ' LoadDataGT is cleared only after the table name matches, so a wrong file leaves the
            ' grid unchanged.
            If dradaRioProjectOpenDataSet.Tables(0).TableName = "Transformer Losses Capitalization" Then
                LoadDataGT.Rows.Clear()
                For i = 0 To dradaRioProjectOpenDataSet.Tables(0).Rows.Count - 1
                    Call eDOpenProjectParameters(dradaRioProjectOpenDataSet.Tables(0).Rows(i))
                Next
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Clearing TextExtra and returning to the first tab happen only on the success path.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub
End Class
