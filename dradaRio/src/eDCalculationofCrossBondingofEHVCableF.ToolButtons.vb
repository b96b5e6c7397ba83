' Handles the toolbar buttons of the cross-bonding form: exporting the calculation to an Excel
' report built from an embedded template, showing the cable-selection grid and an enlarged
' spreadsheet in the shared pop-up form, and saving and opening projects as XML. Each file handler
' first calls dradaRioOpenSaveDLG, stops when it returns an empty string, and otherwise reads the
' chosen path from eDMainF.eDOpenDlg.Tag. The pop-up handlers move a control from this form into
' eDPopUpForm, show it modally, and add it back to its own container once ShowDialog returns. Save
' and open agree on the table name "Cross Bonding of EHV Cable IEC:60287" and pass one row through
' eDSaveProjectParameters and eDOpenProjectParameters.
Imports dradaRio.dradaRioGlobals

Partial Public Class eDCalculationofCrossBondingofEHVCableF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Global Variables of eDCalculationofCrossBondingofEHVCableF "

#End Region

#Region " eDCalculationofCrossBondingofEHVCableF Options Tools Button Clicks "

    ''' <summary>
    ''' Builds the report in order: copy the template to the chosen path, adjust worksheets through
    ''' interop, then write cell values over OLE DB and close the connection.
    ''' </summary>
    Private Sub ExportExcelB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportExcelB.Click

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Return
        Else
            ' An existing file is deleted before the template is copied over it, and the export
            ' stops if that delete fails.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Threading.Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-EHV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Return
                End If
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-EHV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Return
                End If
            End If
        End If

        ' The user's choice is read from dradaRioCommandCheckBox, so this dialog must run before
        ' the worksheet steps below.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & Chr(13) & Chr(10) & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)

        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1) 'Add Worksheets
        End If

        ' This runs whether or not worksheets were added. Both interop steps finish before the OLE
        ' DB connection opens the file. The unused CrossBonding sheet is third while the index page
        ' stays, second once it is gone.
        dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, If(dradaRioCommandCheckBox.Checked, 3, 2)) 'Delete Extra Worksheets


        ' Jet 4.0 with "Excel 8.0" reads the .xls format, and HDR=NO keeps the first row as data,
        ' so addresses such as B11 mean the same cell as in Excel.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The connection is opened before Try, so a failed Open has nothing to close, while a
        ' failed write still closes it and the exception then skips the success message.
        Try

        ' Each value goes from eDWorkSheet to the same address on the CableSizingEHV sheet; rows
        ' 19, 28, 31 and 44 are not copied.
        dradaRioReportExcelCellWrite("CableSizingEHV", "B11", eDWorkSheet.Cells("B11").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B12", eDWorkSheet.Cells("B12").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B13", eDWorkSheet.Cells("B13").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B14", eDWorkSheet.Cells("B14").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B15", eDWorkSheet.Cells("B15").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B16", eDWorkSheet.Cells("B16").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B17", eDWorkSheet.Cells("B17").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B18", eDWorkSheet.Cells("B18").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B20", eDWorkSheet.Cells("B20").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B21", eDWorkSheet.Cells("B21").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B22", eDWorkSheet.Cells("B22").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B23", eDWorkSheet.Cells("B23").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B24", eDWorkSheet.Cells("B24").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B25", eDWorkSheet.Cells("B25").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B26", eDWorkSheet.Cells("B26").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B27", eDWorkSheet.Cells("B27").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B29", eDWorkSheet.Cells("B29").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B30", eDWorkSheet.Cells("B30").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B32", eDWorkSheet.Cells("B32").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B33", eDWorkSheet.Cells("B33").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B34", eDWorkSheet.Cells("B34").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B35", eDWorkSheet.Cells("B35").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B36", eDWorkSheet.Cells("B36").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B37", eDWorkSheet.Cells("B37").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B38", eDWorkSheet.Cells("B38").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B39", eDWorkSheet.Cells("B39").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B40", eDWorkSheet.Cells("B40").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B41", eDWorkSheet.Cells("B41").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B42", eDWorkSheet.Cells("B42").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B43", eDWorkSheet.Cells("B43").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B45", eDWorkSheet.Cells("B45").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B46", eDWorkSheet.Cells("B46").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B47", eDWorkSheet.Cells("B47").Data)
        dradaRioReportExcelCellWrite("CableSizingEHV", "B48", eDWorkSheet.Cells("B48").Data)

        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' This is reached only after every cell write has returned without an exception.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Calculation Exported To Excel Sucessfully !!!", MessageBoxIcon.Information, "Ok")

    End Sub

    ''' <summary>
    ''' A control has a single parent, so adding eDSelectEHVDGT to the pop-up takes it out of this
    ''' form, and the Add after ShowDialog puts it back into eD1.
    ''' </summary>
    Private Sub eDSelectEHVConfigurationB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSelectEHVConfigurationB.Click

        ' The same pop-up also hosts the spreadsheet, so whatever the previous use left in it is
        ' cleared first.
        eDPopUpForm.Controls.Clear()
        eDPopUpForm.Controls.Add(eDSelectEHVDGT)
        eDSelectEHVDGT.Dock = DockStyle.Fill
        eDPopUpForm.Text = "Select EHV Cable"
        eDPopUpForm.Height = 500
        eDPopUpForm.Width = 700
        eDPopUpForm.FormBorderStyle = FormBorderStyle.Sizable
        ' These visibility flags set the pop-up's mode: filter, columns and select buttons for the
        ' grid, with no export button.
        eDPopUpForm.eDMaxB.Visible = False
        eDPopUpForm.eDFilterB.Visible = True
        eDPopUpForm.eDColumnsB.Visible = True
        eDPopUpForm.eDSelectB.Visible = True
        eDPopUpForm.eDExportB.Visible = False
        eDPopUpForm.ShowDialog(Me)
        eD1.Controls.Add(eDSelectEHVDGT)

    End Sub

    ''' <summary>
    ''' Both the grid's filter and the RowFilter on eDDataTable's default view are reset, so the
    ''' grid can show every row again.
    ''' </summary>
    Private Sub eDClearFilterB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        eDSelectEHVDGT.ClearFilter()
        eDDataTable.DefaultView.RowFilter = String.Empty

    End Sub

    Private Sub eDSelectB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The description is reset first, so it still reads "[Not Selected]" when no row is
        ' selected.
        InputsG.ValuesPrimary.Description = "[Not Selected]"
        If eDSelectEHVDGT.SelectedRows.Count > 0 Then
            ' Only the first selected row is used, and a DBNull cell becomes 0, or "0" in the text
            ' boxes.
            SystemVoltageT.Value = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value)
            CableSizeT.Value = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Phase Conductor Size (sqmm)").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Phase Conductor Size (sqmm)").Value)
            InsulationT.Text = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Insulation").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Insulation").Value)
            CableCoreT.Text = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Cores").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Cores").Value)
            CableOverallDiaT.Value = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Overall Diameter (mm)").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Overall Diameter (mm)").Value)
            CableSheathThicknessT.Value = IIf(IsDBNull(eDSelectEHVDGT.SelectedRows(0).Cells("Nominal Thickness of Outer Sheath (mm)").Value), 0, eDSelectEHVDGT.SelectedRows(0).Cells("Nominal Thickness of Outer Sheath (mm)").Value)
            ' For example, 630 sqmm, 220 kV and cores "1" give "630 sqmm, 220 kV, 1".
            InputsG.ValuesPrimary.Description = CableSizeT.Value & " sqmm, " & SystemVoltageT.Value & " kV, " & CableCoreT.Text
            ' Hiding the modal pop-up ends its ShowDialog call, so control returns to
            ' eDSelectEHVConfigurationB_Click, which puts the grid back into eD1.
            eDPopUpForm.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same borrowing pattern for eDSpreadSheet, which returns to
    ''' eDSpreadSheetContainer.Panel after the dialog closes.
    ''' </summary>
    Private Sub OpenEnlargeViewB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEnlargeViewB.Click

        eDPopUpForm.Controls.Clear()
        eDPopUpForm.Controls.Add(eDSpreadSheet)
        eDPopUpForm.Text = "EHV Cable Sizing Calculation"
        eDPopUpForm.Height = 860
        eDPopUpForm.Width = 600
        eDPopUpForm.FormBorderStyle = FormBorderStyle.FixedDialog
        eDPopUpForm.eDMaxB.Visible = False
        eDPopUpForm.eDFilterB.Visible = False
        eDPopUpForm.eDColumnsB.Visible = False
        eDPopUpForm.eDSelectB.Visible = False
        eDPopUpForm.eDExportB.Visible = True
        ' The pop-up's export button shows the same image as this form's ExportExcelB.
        eDPopUpForm.eDExportB.Image = ExportExcelB.Image
        eDPopUpForm.ShowDialog(Me)
        eDSpreadSheetContainer.Panel.Controls.Add(eDSpreadSheet)

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        ' Only the first table and its first row are used, whatever else the file contains.
        Dim eDOpenDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then
            Return
        End If
        Try
            Using MyReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With no resolver, the reader does not fetch external resources the XML refers to.
            MyReader.XmlResolver = Nothing
            eDOpenDataSet.ReadXml(MyReader) ' Load File XML data into DataSet.
            ' The table name saved by eDSaveProject_Click is what identifies a project of this
            ' form, so a file saved by another form is turned away here.
            If eDOpenDataSet.Tables(0).TableName = "Cross Bonding of EHV Cable IEC:60287" Then
                eDOpenProjectParameters(eDOpenDataSet.Tables(0).Rows(0))
            Else : dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
                Return
            End If
            End Using
        Catch ex As Exception
            ' Any failure while reading gives the same message, including unreadable XML, a file
            ' with no tables, a table with no rows, or an exception thrown by
            ' eDOpenProjectParameters.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok")
            Return
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok")
        ' After a successful open the extra title text is cleared, the first tab is shown and the
        ' results tab is enabled.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then
            Return
        Else
            ' Any existing file is replaced by a new empty one, so WriteXml below always writes to
            ' a freshly created file.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
                IO.File.Delete(eDMainF.eDOpenDlg.Tag)
                IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
            Else : IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
            End If
        End If

        ' The row is added to an empty copy of the table, so the file holds only this calculation
        ' and the project table gets no extra row. Opening a project reads only Rows(0).
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Clone()
        ' dradaRioRecordRow holds the new row so eDSaveProjectParameters can fill it before the
        ' table is written.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml stores the rows under the table name that eDOpenProject_Click later checks in
        ' Tables(0).TableName.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag) ' Save DataSet as XML data
        Me.TextExtra = ""
        ' After a save the extra title text is cleared and the form's Tag is set to "Data
        ' Modified".
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok")

    End Sub

#End Region

End Class
