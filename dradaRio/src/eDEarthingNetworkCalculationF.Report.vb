' Builds an Excel report for the calculation chosen in the saved-calculations grid. The click
' handler asks for a target file, replaces any existing file there with a copy of the embedded
' workbook template, and opens it through an OLE DB connection held in a shared field. It then
' writes the chosen design's values cell by cell. Every record sharing the chosen Design ID is
' read: the first supplies the header, the inputs and the plate, pipe, rod and mesh sections on
' the ES sheet, while all of them are scanned to list buried and non-buried conductors on their
' own sheets. The connection is closed in a Finally block, and the success message appears only
' when every write completes.
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports System.Security.Permissions
Imports System.Data.OleDb
Imports System.IO
Partial Public Class eDEarthingNetworkCalculationF
    Inherits KryptonForm

    ''' <summary>
    ''' Two flags record whether a typed buried conductor has already filled the strip block
    ''' (C74-C82) or the other buried block (C65-C72) of the ES sheet. A later record whose Ground
    ''' Type is "Null" then leaves that block alone instead of resetting it to its N and zero
    ''' defaults.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReportB.Click
        Dim eDStripGroudFirst As Boolean = False
        Dim eDEarthFirst As Boolean = False
        ' No report is started without a selected grid row; the handler warns and leaves before
        ' any dialog or file work.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok")
            Exit Sub
        End If
        ' An empty return from the save dialog helper ends the handler with nothing written.
        ' Otherwise the chosen path is read from eDMainF.eDOpenDlg.Tag, and every later file step
        ' uses that path.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file at that path is deleted first, and if the delete helper reports failure
        ' the handler stops and leaves the file as it was. Both branches then copy the same
        ' embedded template to the path and return if that copy fails, so cells are only written
        ' into a fresh template.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Earthing Network Calculations-IS-3043.xls", eDMainF.eDOpenDlg.Tag) = False Then Return
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Earthing Network Calculations-IS-3043.xls", eDMainF.eDOpenDlg.Tag) = False Then Return
        End If
        ' HDR=NO makes the Jet provider treat the first sheet row as data rather than column
        ' names, so addresses such as A1 match the sheet's own rows. The connection is opened
        ' before the Try, so an exception from Open leaves the handler without reaching the
        ' Finally.
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try
        ' Single quotes in the Design ID are doubled so the DataTable.Select filter stays a valid
        ' string literal; for example A'1 becomes 'A''1'. The ID is taken from the grid's current
        ' row. Select returns every record with that ID, and the writes below index record 0. If
        ' no record matches, that index throws, the Finally closes the workbook, and no success
        ' message is shown.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' The header block on ES combines licensee contact values held elsewhere in the program
        ' with project, designer and revision fields from record 0.
        dradaRioReportExcelCellWrite("ES", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("ES", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("ES", "G2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("ES", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("ES", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("ES", "G5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("ES", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("ES", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("ES", "G7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        ' Design inputs C10-C15 are passed to the cell writer exactly as the record holds them,
        ' with no conversion here.
        dradaRioReportExcelCellWrite("ES", "C10", dradaRioRecordRow(0)("Earth Resistivity"))
        dradaRioReportExcelCellWrite("ES", "C11", dradaRioRecordRow(0)("Fault Current"))
        dradaRioReportExcelCellWrite("ES", "C12", dradaRioRecordRow(0)("Fault Clearing Time"))
        dradaRioReportExcelCellWrite("ES", "C13", dradaRioRecordRow(0)("Required Earthing Network Resistance"))
        dradaRioReportExcelCellWrite("ES", "C14", dradaRioRecordRow(0)("Current Density"))
        dradaRioReportExcelCellWrite("ES", "C15", dradaRioRecordRow(0)("Reqd Heat Dissipation Area"))
        ' Each electrode section follows one pattern: plate C17-C28, pipe C30-C41, rod C43-C53 and
        ' mesh C55-C63. When its checkbox column is True, the flag cell gets Y and the stored
        ' values. Otherwise it gets N, an empty material and zero for every number, so each
        ' section's cells are written in both cases.
        If dradaRioRecordRow(0)("PlateTypeCheckBox") = True Then
            dradaRioReportExcelCellWrite("ES", "C17", "Y")
            dradaRioReportExcelCellWrite("ES", "C18", dradaRioRecordRow(0)("Plate No Of Pits"))
            dradaRioReportExcelCellWrite("ES", "C19", dradaRioRecordRow(0)("Plate Length"))
            dradaRioReportExcelCellWrite("ES", "C20", dradaRioRecordRow(0)("Plate Width"))
            dradaRioReportExcelCellWrite("ES", "C21", dradaRioRecordRow(0)("Plate Thikness"))
            dradaRioReportExcelCellWrite("ES", "C22", dradaRioRecordRow(0)("Plate Material"))
            dradaRioReportExcelCellWrite("ES", "C23", dradaRioRecordRow(0)("Plate One Pit HDA"))
            dradaRioReportExcelCellWrite("ES", "C24", dradaRioRecordRow(0)("Plate One Pit Resistance"))
            dradaRioReportExcelCellWrite("ES", "C25", dradaRioRecordRow(0)("Plate Qty HDA"))
            dradaRioReportExcelCellWrite("ES", "C26", dradaRioRecordRow(0)("Plate Qty Resistance"))
            dradaRioReportExcelCellWrite("ES", "C27", dradaRioRecordRow(0)("Plate Heat Diss Area"))
            dradaRioReportExcelCellWrite("ES", "C28", dradaRioRecordRow(0)("Plate Resistance"))
        Else
            dradaRioReportExcelCellWrite("ES", "C17", "N")
            dradaRioReportExcelCellWrite("ES", "C18", 0)
            dradaRioReportExcelCellWrite("ES", "C19", 0)
            dradaRioReportExcelCellWrite("ES", "C20", 0)
            dradaRioReportExcelCellWrite("ES", "C21", 0)
            dradaRioReportExcelCellWrite("ES", "C22", "")
            dradaRioReportExcelCellWrite("ES", "C23", 0)
            dradaRioReportExcelCellWrite("ES", "C24", 0)
            dradaRioReportExcelCellWrite("ES", "C25", 0)
            dradaRioReportExcelCellWrite("ES", "C26", 0)
            dradaRioReportExcelCellWrite("ES", "C27", 0)
            dradaRioReportExcelCellWrite("ES", "C28", 0)
        End If
        If dradaRioRecordRow(0)("PipeTypeCheckBox") = True Then
            dradaRioReportExcelCellWrite("ES", "C30", "Y")
            dradaRioReportExcelCellWrite("ES", "C31", dradaRioRecordRow(0)("Pipe No Of Pits"))
            dradaRioReportExcelCellWrite("ES", "C32", dradaRioRecordRow(0)("Pipe Length"))
            dradaRioReportExcelCellWrite("ES", "C33", dradaRioRecordRow(0)("Pipe Diameter"))
            dradaRioReportExcelCellWrite("ES", "C34", dradaRioRecordRow(0)("Pipe Perforation"))
            dradaRioReportExcelCellWrite("ES", "C35", dradaRioRecordRow(0)("Pipe Material"))
            dradaRioReportExcelCellWrite("ES", "C36", dradaRioRecordRow(0)("Pipe One Pit HDA"))
            dradaRioReportExcelCellWrite("ES", "C37", dradaRioRecordRow(0)("Pipe One Pit Resistance"))
            dradaRioReportExcelCellWrite("ES", "C38", dradaRioRecordRow(0)("Pipe Qty HDA"))
            dradaRioReportExcelCellWrite("ES", "C39", dradaRioRecordRow(0)("Pipe Qty Resistance"))
            dradaRioReportExcelCellWrite("ES", "C40", dradaRioRecordRow(0)("Pipe Heat Diss Area"))
            dradaRioReportExcelCellWrite("ES", "C41", dradaRioRecordRow(0)("Pipe Resistance"))
        Else
            dradaRioReportExcelCellWrite("ES", "C30", "N")
            dradaRioReportExcelCellWrite("ES", "C31", 0)
            dradaRioReportExcelCellWrite("ES", "C32", 0)
            dradaRioReportExcelCellWrite("ES", "C33", 0)
            dradaRioReportExcelCellWrite("ES", "C34", 0)
            dradaRioReportExcelCellWrite("ES", "C35", "")
            dradaRioReportExcelCellWrite("ES", "C36", 0)
            dradaRioReportExcelCellWrite("ES", "C37", 0)
            dradaRioReportExcelCellWrite("ES", "C38", 0)
            dradaRioReportExcelCellWrite("ES", "C39", 0)
            dradaRioReportExcelCellWrite("ES", "C40", 0)
            dradaRioReportExcelCellWrite("ES", "C41", 0)
        End If
        If dradaRioRecordRow(0)("RodTypeCheckBox") = True Then
            dradaRioReportExcelCellWrite("ES", "C43", "Y")
            dradaRioReportExcelCellWrite("ES", "C44", dradaRioRecordRow(0)("Rod No Of Pits"))
            dradaRioReportExcelCellWrite("ES", "C45", dradaRioRecordRow(0)("Rod Length"))
            dradaRioReportExcelCellWrite("ES", "C46", dradaRioRecordRow(0)("Rod Diameter"))
            dradaRioReportExcelCellWrite("ES", "C47", dradaRioRecordRow(0)("Rod Material"))
            dradaRioReportExcelCellWrite("ES", "C48", dradaRioRecordRow(0)("Rod One Pit HDA"))
            dradaRioReportExcelCellWrite("ES", "C49", dradaRioRecordRow(0)("Rod One Pit Resistance"))
            dradaRioReportExcelCellWrite("ES", "C50", dradaRioRecordRow(0)("Rod Qty HDA"))
            dradaRioReportExcelCellWrite("ES", "C51", dradaRioRecordRow(0)("Rod Qty Resistance"))
            dradaRioReportExcelCellWrite("ES", "C52", dradaRioRecordRow(0)("Rod Heat Diss Area"))
            dradaRioReportExcelCellWrite("ES", "C53", dradaRioRecordRow(0)("Rod Resistance"))
        Else
            dradaRioReportExcelCellWrite("ES", "C43", "N")
            dradaRioReportExcelCellWrite("ES", "C44", 0)
            dradaRioReportExcelCellWrite("ES", "C45", 0)
            dradaRioReportExcelCellWrite("ES", "C46", 0)
            dradaRioReportExcelCellWrite("ES", "C47", "")
            dradaRioReportExcelCellWrite("ES", "C48", 0)
            dradaRioReportExcelCellWrite("ES", "C49", 0)
            dradaRioReportExcelCellWrite("ES", "C50", 0)
            dradaRioReportExcelCellWrite("ES", "C51", 0)
            dradaRioReportExcelCellWrite("ES", "C52", 0)
            dradaRioReportExcelCellWrite("ES", "C53", 0)
        End If
        If dradaRioRecordRow(0)("MeshTypeCheckBox") = True Then
            dradaRioReportExcelCellWrite("ES", "C55", "Y")
            dradaRioReportExcelCellWrite("ES", "C56", dradaRioRecordRow(0)("Mesh Material"))
            dradaRioReportExcelCellWrite("ES", "C57", dradaRioRecordRow(0)("Mesh Quantity"))
            dradaRioReportExcelCellWrite("ES", "C58", dradaRioRecordRow(0)("Mesh Area"))
            dradaRioReportExcelCellWrite("ES", "C59", dradaRioRecordRow(0)("Mesh Strip Length"))
            ' Mesh Size is stored as text such as 600x400MM. The part before x goes to C60 as an
            ' integer: IndexOf("x") is 3, so Substring(0, 3) gives 600.
            eDString = Convert.ToInt32(dradaRioRecordRow(0)("Mesh Size").Substring(0, dradaRioRecordRow(0)("Mesh Size").IndexOf("x")))
            dradaRioReportExcelCellWrite("ES", "C60", eDString)
            eDString = dradaRioRecordRow(0)("Mesh Size")
            ' The second number lies between x and MM. For 600x400MM, IndexOf("MM") is 7, so the
            ' length is 7 - 3 - 1 = 3 and the slice is 400. A size with no x, or with MM before x,
            ' makes Substring throw, and the Finally then closes the connection.
            eDString = Convert.ToInt32(eDString.Substring(eDString.IndexOf("x") + 1, eDString.IndexOf("MM") - eDString.IndexOf("x") - 1))
            dradaRioReportExcelCellWrite("ES", "C61", eDString)
            dradaRioReportExcelCellWrite("ES", "C62", dradaRioRecordRow(0)("Mesh Heat Diss Area"))
            dradaRioReportExcelCellWrite("ES", "C63", dradaRioRecordRow(0)("Mesh Resistance"))
        Else
            dradaRioReportExcelCellWrite("ES", "C55", "N")
            dradaRioReportExcelCellWrite("ES", "C56", "")
            dradaRioReportExcelCellWrite("ES", "C57", 0)
            dradaRioReportExcelCellWrite("ES", "C58", 0)
            dradaRioReportExcelCellWrite("ES", "C59", 0)
            dradaRioReportExcelCellWrite("ES", "C60", 0)
            dradaRioReportExcelCellWrite("ES", "C61", 0)
            dradaRioReportExcelCellWrite("ES", "C62", 0)
            dradaRioReportExcelCellWrite("ES", "C63", 0)
        End If
        ' Buried conductor rows on the BURIED sheet start at row 12 and advance only for records
        ' with a real Ground Type. For example, records of type Null, STRIP and one other type
        ' fill A12:H13.
        eDCellNo = 12
        For eDRowIx As Integer = 0 To dradaRioRecordRow.Count - 1
            ' A "Null" record resets an ES buried block only while no typed record has filled it,
            ' so a Null record after a typed one leaves that block's values in place. A Null
            ' record that comes before a typed one still writes the defaults, and the typed record
            ' then replaces them.
            If dradaRioRecordRow(eDRowIx)("Ground Type") = "Null" Then
                If eDEarthFirst = False Then
                    dradaRioReportExcelCellWrite("ES", "C65", "N")
                    dradaRioReportExcelCellWrite("ES", "C66", 0)
                    dradaRioReportExcelCellWrite("ES", "C67", 0)
                    dradaRioReportExcelCellWrite("ES", "C68", 0)
                    dradaRioReportExcelCellWrite("ES", "C69", 0)
                    dradaRioReportExcelCellWrite("ES", "C70", "N.A.")
                    dradaRioReportExcelCellWrite("ES", "C71", 0)
                    dradaRioReportExcelCellWrite("ES", "C72", 0)

                End If
                If eDStripGroudFirst = False Then
                    dradaRioReportExcelCellWrite("ES", "C74", "N")
                    dradaRioReportExcelCellWrite("ES", "C75", 0)
                    dradaRioReportExcelCellWrite("ES", "C76", 0)
                    dradaRioReportExcelCellWrite("ES", "C77", 0)
                    dradaRioReportExcelCellWrite("ES", "C78", 0)
                    dradaRioReportExcelCellWrite("ES", "C79", 0)
                    dradaRioReportExcelCellWrite("ES", "C80", "N.A.")
                    dradaRioReportExcelCellWrite("ES", "C81", 0)
                    dradaRioReportExcelCellWrite("ES", "C82", 0)
                End If
            Else
                ' Each BURIED row holds the conductor's type, material, buried length, size,
                ' count, depth, resistance and heat dissipation area in columns A to H. The type
                ' then decides which ES block the same record also fills.
                dradaRioReportExcelCellWrite("BURIED", "A" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Type"))
                dradaRioReportExcelCellWrite("BURIED", "B" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Material"))
                dradaRioReportExcelCellWrite("BURIED", "C" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Buried Length"))
                dradaRioReportExcelCellWrite("BURIED", "D" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Size"))
                dradaRioReportExcelCellWrite("BURIED", "E" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground No of Conductor"))
                dradaRioReportExcelCellWrite("BURIED", "F" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Depth of Burial"))
                dradaRioReportExcelCellWrite("BURIED", "G" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Resistance"))
                dradaRioReportExcelCellWrite("BURIED", "H" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Ground Heat Dissipation Area"))
                eDCellNo = eDCellNo + 1
                ' STRIP records fill C74-C82 and split their size the same way the mesh size is
                ' split; for example 25x6MM gives 25 in C77 and 6 in C78. Every other type fills
                ' C65-C72 with the size as stored. With several records of one kind, the last
                ' one's values stay in the block.
                If dradaRioRecordRow(eDRowIx)("Ground Type") = "STRIP" Then
                    dradaRioReportExcelCellWrite("ES", "C74", "Y")
                    dradaRioReportExcelCellWrite("ES", "C75", dradaRioRecordRow(eDRowIx)("Ground No of Conductor"))
                    dradaRioReportExcelCellWrite("ES", "C76", dradaRioRecordRow(eDRowIx)("Ground Buried Length"))
                    eDString = Convert.ToInt32(dradaRioRecordRow(eDRowIx)("Ground Size").Substring(0, dradaRioRecordRow(eDRowIx)("Ground Size").IndexOf("x")))
                    dradaRioReportExcelCellWrite("ES", "C77", eDString)
                    eDString = dradaRioRecordRow(eDRowIx)("Ground Size")
                    eDString = Convert.ToInt32(eDString.Substring(eDString.IndexOf("x") + 1, eDString.IndexOf("MM") - eDString.IndexOf("x") - 1))
                    dradaRioReportExcelCellWrite("ES", "C78", eDString)
                    dradaRioReportExcelCellWrite("ES", "C79", dradaRioRecordRow(eDRowIx)("Ground Depth of Burial"))
                    dradaRioReportExcelCellWrite("ES", "C80", dradaRioRecordRow(eDRowIx)("Ground Material"))
                    dradaRioReportExcelCellWrite("ES", "C81", dradaRioRecordRow(eDRowIx)("Ground Heat Dissipation Area"))
                    dradaRioReportExcelCellWrite("ES", "C82", dradaRioRecordRow(eDRowIx)("Ground Resistance"))
                    eDStripGroudFirst = True
                Else
                    dradaRioReportExcelCellWrite("ES", "C65", "Y")
                    dradaRioReportExcelCellWrite("ES", "C66", dradaRioRecordRow(eDRowIx)("Ground No of Conductor"))
                    dradaRioReportExcelCellWrite("ES", "C67", dradaRioRecordRow(eDRowIx)("Ground Buried Length"))
                    dradaRioReportExcelCellWrite("ES", "C68", dradaRioRecordRow(eDRowIx)("Ground Size"))
                    dradaRioReportExcelCellWrite("ES", "C69", dradaRioRecordRow(eDRowIx)("Ground Depth of Burial"))
                    dradaRioReportExcelCellWrite("ES", "C70", dradaRioRecordRow(eDRowIx)("Ground Material"))
                    dradaRioReportExcelCellWrite("ES", "C71", dradaRioRecordRow(eDRowIx)("Ground Heat Dissipation Area"))
                    dradaRioReportExcelCellWrite("ES", "C72", dradaRioRecordRow(eDRowIx)("Ground Resistance"))
                    eDEarthFirst = True
                End If
            End If
        Next
        ' Non-buried rows use their own count, restarting at row 12 on the NON-BURIED sheet.
        ' "Null" records fall into the empty Then branch and leave no gap, since the counter
        ' advances only after a row is written.
        eDCellNo = 12
        For eDRowIx As Integer = 0 To dradaRioRecordRow.Count - 1
            If dradaRioRecordRow(eDRowIx)("Non Burial Type") = "Null" Then
            Else
                dradaRioReportExcelCellWrite("NON-BURIED", "A" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Type"))
                dradaRioReportExcelCellWrite("NON-BURIED", "B" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Material"))
                dradaRioReportExcelCellWrite("NON-BURIED", "C" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Size"))
                dradaRioReportExcelCellWrite("NON-BURIED", "D" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial No of Conductor"))
                dradaRioReportExcelCellWrite("NON-BURIED", "E" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Conductor Length"))
                dradaRioReportExcelCellWrite("NON-BURIED", "F" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Connection Method"))
                dradaRioReportExcelCellWrite("NON-BURIED", "G" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Resistivity At 20"))
                dradaRioReportExcelCellWrite("NON-BURIED", "H" & eDCellNo.ToString, dradaRioRecordRow(eDRowIx)("Non Burial Resistance"))

                eDCellNo = eDCellNo + 1
            End If
        Next
        ' Totals and the earthing scheme come from record 0 alone; the other records are used only
        ' by the two conductor lists.
        dradaRioReportExcelCellWrite("ES", "C84", dradaRioRecordRow(0)("Earthing Resistance"))
        dradaRioReportExcelCellWrite("ES", "C85", dradaRioRecordRow(0)("Total Heat Dissipation Area"))
        dradaRioReportExcelCellWrite("ES", "F89", dradaRioRecordRow(0)("Earthing Scheme"))
        ' The workbook is written through this connection, and closing it releases the file before
        ' the success message is shown, or when a write fails.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' This is reached only when the Try block completes. An exception from any write passes
        ' through the Finally and skips this message.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok")
    End Sub

End Class
