' Handles the interactive side of the MV cable selection form: grid cell focus, the
' horizontal/tier formation switch that decides which grid columns take input, the cable
' cross-section picture with its screen rings, and saving, reopening and exporting a calculation.
' The screen checkbox handlers and the core/shape combo handler all call imageRings. imageRings
' picks a base picture from eDImageList by core count and conductor shape, then draws two rings on
' it through DrawRing. The export copies an embedded Excel template to the path in
' eDMainF.eDOpenDlg.Tag and writes one cell at a time through the shared
' dradaRioReportXLSConnection and dradaRioReportData objects. Saving writes a one-row copy of the
' "Cable Selection - MV System" table with its schema, and opening accepts a file only when its
' first table has that same name, so the two must stay in step.
Imports System.Data.OleDb

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' For each selected cell of the current row, a read-only cell loses its selection and an
    ''' editable one copies the current cell's value into GFT's watermark; the value shown comes
    ''' from CurrentCell, not from the loop's cell j.
    ''' </summary>
    Private Sub eDDataGrid_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles eDSelectDataGrid.CellEnter

        ' To find which Cell is Selected

        For j As Integer = 0 To eDSelectDataGrid.CurrentRow.Cells.Count - 1 ' assessing the cells of the current row
            If eDSelectDataGrid.CurrentRow.Cells(j).Selected = True Then ' assessing whether the cell is selected

                ' To Find the Column Cell is Read Only/ Not Selected
                If eDSelectDataGrid.CurrentRow.Cells(j).ReadOnly = True Then
                    eDSelectDataGrid.CurrentRow.Cells(j).Selected = False ' the selection will be removed if the currently selected cell is read only
                Else
                    GFT.WatermarkText = eDSelectDataGrid.CurrentCell.Value ' Value of the Currently selected cell is displayed in the Panel Text Box
                End If

            End If
        Next

    End Sub
    ''' <summary>
    ''' Keeps horizontal and tier formation mutually exclusive, makes grid columns 6 to 10 editable
    ''' and blue, and makes columns 11 to 15 read-only and grey; TierFormationCB_CheckedChanged does
    ''' the mirror image.
    ''' </summary>
    Private Sub HorizontalFormationCB_CheckedChanged(sender As Object, e As EventArgs) Handles HorizontalFormationCB.CheckedChanged

        ' Unchecking does nothing here, so the columns keep whatever state the last checked box
        ' set.
        If HorizontalFormationCB.Checked = False Then
            Exit Sub
        End If

        ' Clearing the tier box raises its own CheckedChanged, which exits at once because that
        ' box is now unchecked; setting this box to True raises no further event since it is
        ' already True.
        If TierFormationCB.Checked = True Then
            TierFormationCB.Checked = False
            HorizontalFormationCB.Checked = True
        End If

        For i As Integer = 6 To 10 ' To Make the Data Grid Cells for which the Data can be inputed Read/Write
            eDSelectDataGrid.Columns(i).ReadOnly = False
            eDSelectDataGrid.Columns(i).DefaultCellStyle.ForeColor = Color.Blue
        Next

        For i As Integer = 11 To 15 'To Make the Data Grid Cells Read Only                      
            eDSelectDataGrid.Columns(i).ReadOnly = True
            eDSelectDataGrid.Columns(i).DefaultCellStyle.ForeColor = Color.Gray
        Next

        ' If the switch just made the current cell read-only, the cell is deselected and the
        ' watermark blanked, so a value from a now-locked column is not left on show.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False
                GFT.WatermarkText = ""
            End If
        End If

    End Sub
    ''' <summary>
    ''' Mirror of HorizontalFormationCB_CheckedChanged: here columns 11 to 15 become editable and
    ''' columns 6 to 10 read-only.
    ''' </summary>
    Private Sub TierFormationCB_CheckedChanged(sender As Object, e As EventArgs) Handles TierFormationCB.CheckedChanged

        If TierFormationCB.Checked = False Then
            Exit Sub
        End If

        ' Clearing the horizontal box re-enters its handler, which exits at once because that box
        ' is now unchecked.
        If HorizontalFormationCB.Checked = True Then
            HorizontalFormationCB.Checked = False
            TierFormationCB.Checked = True
        End If

        For i As Integer = 6 To 10 ' To Make the Data Grid Cells Read Only               
            eDSelectDataGrid.Columns(i).ReadOnly = True
            eDSelectDataGrid.Columns(i).DefaultCellStyle.ForeColor = Color.Gray
        Next

        For i As Integer = 11 To 15 ' To Make the Data Grid Cells Read/ Write                       
            eDSelectDataGrid.Columns(i).ReadOnly = False
            eDSelectDataGrid.Columns(i).DefaultCellStyle.ForeColor = Color.Blue
        Next

        ' Same guard as in the horizontal handler: a current cell that has just been locked is
        ' deselected and the watermark cleared.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False
                GFT.WatermarkText = ""
            End If
        End If


    End Sub
    ''' <summary>
    ''' The inner screen text box is editable only while its box is ticked; imageRings then redraws
    ''' so the rings match both screen checkboxes.
    ''' </summary>
    Private Sub InnerScreenCBTTT_CheckedChanged(sender As Object, e As EventArgs) Handles InnerScreenCBTTT.CheckedChanged

        If InnerScreenCBTTT.Checked = True Then
            InnerScreenTTT.Enabled = True
        Else
            InnerScreenTTT.Enabled = False
        End If

        imageRings()
    End Sub
    ''' <summary>
    ''' Same pattern for the outer screen: its text box follows the checkbox, and the picture is
    ''' redrawn.
    ''' </summary>
    Private Sub OuterScreenCBTTT_CheckedChanged(sender As Object, e As EventArgs) Handles OuterScreenCBTTT.CheckedChanged

        If OuterScreenCBTTT.Checked = True Then
            OuterScreenTTT.Enabled = True
        Else
            OuterScreenTTT.Enabled = False
        End If

        imageRings()
    End Sub
    ''' <summary>
    ''' One handler serves both the core and the conductor-shape combo boxes, and it runs only on a
    ''' committed user choice; an empty core text skips the redraw. imageRings reads SelectedItem of
    ''' both combos, so both need a selection for the redraw.
    ''' </summary>
    Private Sub CoreTTT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CoreTTT.SelectionChangeCommitted, PhaseConductorShapeTTT.SelectionChangeCommitted

        If CoreTTT.Text = "" Then
            Exit Sub
        End If
        imageRings()

    End Sub
    ''' <summary>
    ''' Builds an Excel datasheet from the form by copying a template and filling fixed cells with
    ''' the licensee details, project header and cable construction values.
    ''' </summary>
    Private Sub ExportToDataSheetB_Click(sender As Object, e As EventArgs) Handles ExportToDataSheetB.Click

        ' To open the File Dialogue Selection
        Dim eDFileName As String = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
        ' Only an empty return is acted on, as a cancel; from here on the target path is taken
        ' from eDMainF.eDOpenDlg.Tag.
        If eDFileName = "" Then
            Exit Sub
        End If

        ' To Make Sure the Project File Does Not Already Exist
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            ' On Yes, the existing report is deleted, a half-second pause follows and the template
            ' is copied fresh. A No answer, a failed delete or a failed copy ends the export with
            ' nothing written.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Already Exists. Overwrite?", Windows.Forms.MessageBoxIcon.Question, "NoOk", "Yes", "No",
                              "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) = System.Windows.Forms.DialogResult.Yes Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub ' File Is Deleted
                Threading.Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableDatasheet-MV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If

            Else
                Exit Sub
            End If

        Else
            ' When no file exists, the embedded template is copied straight to the target path;
            ' the UPDATE statements below rely on its MVDataSheet sheet and cell layout.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableDatasheet-MV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If

        ' HDR=NO makes Jet treat the first row as data and name the columns F1, F2 and so on, so a
        ' single-cell range such as A1:A1 exposes that cell as column F1.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' Each block below replaces dradaRioReportData with a new command that writes one cell.
        ' OleDb parameters are positional, so the single ? takes the one added value whatever its
        ' name.
        Try
        '==========================================================================Licensee Data
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$A1:A1] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportData.ExecuteNonQuery()
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$A2:A2] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Phone : " & dradaRioContactNo)
        dradaRioReportData.ExecuteNonQuery()

        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$C2:C2] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "email : " & dradaRioEmailID)
        dradaRioReportData.ExecuteNonQuery()


        '=========================================================================== Project Name
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$A3:A3] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Project : " & ProjectNameT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Design by
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$A5:A5] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", "Designed By : " & DesignByT.Text)
        dradaRioReportData.ExecuteNonQuery()


        '========================================================================== Phase Conductor Material
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B7:B7] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorMaterialTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Phase Conductor Shape
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B8:B8] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorShapeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()


        '=========================================================================== Insulation Type
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B9:B9] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", InsulationTypeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Phase Conductor Strands
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B10:B10] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", PhaseConductorStrandsTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Core
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B11:B11] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", CoreTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Fillers
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B12:B12] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", FillersTTT.Text)
        dradaRioReportData.ExecuteNonQuery()


        '=========================================================================== Inner Screen
        If InnerScreenCBTTT.Checked = True Then
            dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B13:B13] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", InnerScreenTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
        Else
            dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B13:B13] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
        End If


        '=========================================================================== Inner Sheath
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B14:B14] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", InnerSheathTTT.Text)
        dradaRioReportData.ExecuteNonQuery()


        '=========================================================================== Tape
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B15:B15] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", TapeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        '=========================================================================== Outer Screen
        If OuterScreenCBTTT.Checked = True Then
            dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B16:B16] SET F1=?", dradaRioReportXLSConnection)
            dradaRioReportData.Parameters.AddWithValue("@F1", OuterScreenTTT.Text)
            dradaRioReportData.ExecuteNonQuery()
        Else
            dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B16:B16] SET F1='NA'", dradaRioReportXLSConnection)
            dradaRioReportData.ExecuteNonQuery()
        End If

        '=========================================================================== Armour Type
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B17:B17] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", ArmourTypeTTT.Text)
        dradaRioReportData.ExecuteNonQuery()


        '=========================================================================== Outer Sheath
        dradaRioReportData = New OleDbCommand("UPDATE [MVDataSheet$B18:B18] SET F1=?", dradaRioReportXLSConnection)
        dradaRioReportData.Parameters.AddWithValue("@F1", OuterSheathTTT.Text)
        dradaRioReportData.ExecuteNonQuery()

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", _
                        Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Rebuilds the cable cross-section picture by choosing one of four base images from core count
    ''' and conductor shape, then drawing two concentric rings whose colours follow the screen
    ''' checkboxes.
    ''' </summary>
    Private Sub imageRings()

        Dim previousImage As Image = CableMVImageTTT.Image

        '=========================================================================== Selection of Cable Image
        If CoreTTT.SelectedItem.ToString = "1C" And PhaseConductorShapeTTT.SelectedItem.ToString = "ROUND" Then
            CableMVImageTTT.Image = eDImageList.Images(0)
        ElseIf CoreTTT.SelectedItem.ToString = "1C" And PhaseConductorShapeTTT.SelectedItem.ToString = "SECTORAL" Then
            CableMVImageTTT.Image = eDImageList.Images(1)
        ElseIf CoreTTT.SelectedItem.ToString = "3C" And PhaseConductorShapeTTT.SelectedItem.ToString = "ROUND" Then
            CableMVImageTTT.Image = eDImageList.Images(2)
        ElseIf CoreTTT.SelectedItem.ToString = "3C" And PhaseConductorShapeTTT.SelectedItem.ToString = "SECTORAL" Then
            CableMVImageTTT.Image = eDImageList.Images(3)
        End If
        ' The replaced image is disposed only when a different object has taken its place, so an
        ' unchanged image is kept.
        If previousImage IsNot Nothing AndAlso previousImage IsNot CableMVImageTTT.Image Then
            previousImage.Dispose()
        End If

        '=========================================================================== Refresing Image to incorporate changes
        CableMVImageTTT.SizeMode = PictureBoxSizeMode.StretchImage
        CableMVImageTTT.Refresh()

        '=========================================================================== To Draw the Inner Screen and Oute Screen
        If InnerScreenCBTTT.Checked = False And OuterScreenCBTTT.Checked = False Then
            Using g As Graphics = Graphics.FromImage(CableMVImageTTT.Image)
                DrawRing(g, Brushes.Transparent, 10, 35, 12, 182, 225)
                DrawRing(g, Brushes.Transparent, 10, 46, 22, 160, 205)
            End Using
        ElseIf InnerScreenCBTTT.Checked = True And OuterScreenCBTTT.Checked = False Then
            Using g As Graphics = Graphics.FromImage(CableMVImageTTT.Image)
                DrawRing(g, Brushes.Magenta, 10, 35, 12, 182, 225)
                DrawRing(g, Brushes.Transparent, 10, 46, 22, 160, 205)
            End Using
        ElseIf InnerScreenCBTTT.Checked = False And OuterScreenCBTTT.Checked = True Then
            Using g As Graphics = Graphics.FromImage(CableMVImageTTT.Image)
                DrawRing(g, Brushes.Red, 10, 35, 12, 182, 225)
                DrawRing(g, Brushes.Transparent, 10, 46, 22, 160, 205)
            End Using
        ElseIf InnerScreenCBTTT.Checked = True And OuterScreenCBTTT.Checked = True Then
            Using g As Graphics = Graphics.FromImage(CableMVImageTTT.Image)
                DrawRing(g, Brushes.Red, 10, 35, 12, 182, 225)
                DrawRing(g, Brushes.Magenta, 10, 46, 22, 160, 205)
            End Using
        End If
        '=========================================================================== Refreshing Image to ensure full drawing is done
        CableMVImageTTT.Refresh()
    End Sub
    ''' <summary>
    ''' Draws one elliptical outline inside the x, y, w, h bounding box; the pen is built from the
    ''' brush at the given width and disposed after the single draw.
    ''' </summary>
    Private Shared Sub DrawRing(ByVal g As Graphics, ByVal ringBrush As Brush, ByVal penWidth As Single, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        Using ringPen As New Pen(ringBrush, penWidth)
            g.DrawEllipse(ringPen, x, y, w, h)
        End Using
    End Sub
    ''' <summary>
    ''' Each close button shuts its own flyout panel; the calculated-parameters button closes
    ''' eDCableDataFlyout.
    ''' </summary>
    Private Sub eDProtectedDeviceFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDProtectedDeviceFlyOutCloseB.Click
        eDProtectionDeviceFlyOut.Close()
    End Sub
    Private Sub eDHarmonicFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDHarmonicFlyoutCloseB.Click
        eDHarmonicFlyout.Close()
    End Sub
    Private Sub eDCalculationOptionsFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDCalculationOptionsFlyoutCloseB.Click
        eDCalculationOptionsFlyout.Close()
    End Sub
    Private Sub eDCalculatedParametersFlyoutCloseB_Click(sender As Object, e As EventArgs) Handles eDCalculatedParametersFlyoutCloseB.Click
        eDCableDataFlyout.Close()
    End Sub
    ''' <summary>
    ''' Loads a saved scratch-work file back into the form, then shows the first tab and enables the
    ''' results tab.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click

        Dim eDProjectDataSet = New DataSet

        ' To open the File Dialogue Selection
        Dim eDFileName As String = dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation")
        If eDFileName = "" Then
            Exit Sub
        End If

        Try
            ' Setting XmlResolver to Nothing stops the reader from fetching external entities or
            ' DTDs while it parses.
            Using eDXMLFileReader As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            eDXMLFileReader.XmlResolver = Nothing
            eDProjectDataSet.ReadXml(eDXMLFileReader)
            ' A file is accepted only when its first table is named "Cable Selection - MV System",
            ' as written with its schema by eDSaveProject_Click. Its first row goes to
            ' eDOpenProjectParameters to refill the form.
            If eDProjectDataSet.Tables(0).TableName = "Cable Selection - MV System" Then
                eDOpenProjectParameters(eDProjectDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) ' Function Message Box
                Exit Sub
            End If
            End Using
        Catch ex As Exception
            ' Any exception, such as malformed XML, no tables or no rows, ends with the same
            ' not-a-calculation message as a wrong table name.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) ' Function Message Box
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) ' Function Message Box
        ' These steps run only after a successful load: the title's extra text is cleared, the
        ' first tab is shown and the results tab is enabled.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0 'Switching to Properties Tab
        ResultsTabT.Enabled = True 'Enabling Tab
    End Sub
    ''' <summary>
    ''' Saves the current inputs as a one-row XML file with schema, which eDOpenProject_Click can
    ''' read back.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click

        ' To open the File Dialogue Selection
        Dim eDFileName As String = dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation")
        If eDFileName = "" Then
            Exit Sub
        End If

        ' To Make Sure the Project File Does Not Already Exist
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag) ' File Is Deleted
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close() ' File Is Created
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close() ' file Is Created
        End If

        '=============================================================== Input Data from Grids
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System").Clone() ' An empty copy of the table, so the file holds only this calculation
        ' The one-element array holds the new row so eDSaveProjectParameters can fill it in place.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()} ' Creates a New Row in the copy for Writing
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteSchema stores the table name and column types along with the data; this lets
        ' eDOpenProject_Click check the table name and read typed values back.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema) ' Writes the Table to the XML File
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", Windows.Forms.MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) ' Function Message Box

    End Sub
End Class
