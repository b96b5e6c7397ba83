' Part of the cable selection form that handles three jobs: exporting worksheet inputs into an
' Excel report, running the group-factor picker grid, and drawing the cable cross-section preview.
' Export copies an embedded template to the chosen path and writes cells into it through the
' shared dradaRioReportXLSConnection, closing it afterwards. The group-factor button locks and
' unlocks grid columns by core count and then opens eDSelectedDFLVPopUP modally. While the pop-up
' is open, CellEnter keeps the pending choice in GFT.WatermarkText, the formation checkboxes
' switch which column block is editable, and OK copies the choice into GroupFactorDFT. The sheath,
' armour, filler and core controls all route through eDCableImageRings, which picks a base bitmap
' and paints coloured rings on it.
Imports System.IO
Imports unvell.ReoGrid
Imports System.Math
Imports System
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Controls
Imports dradaRio.eDCableSelectionLVF
Imports System.Drawing

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ExportExcelB_Click(sender As Object, e As EventArgs) Handles ExportExcelB.Click

        ' A blank return from the save dialog means the user cancelled, so nothing is written;
        ' every later step reads the target path from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing report is deleted before the template is copied again, so the export always
        ' starts from a clean copy of the embedded workbook; a failed delete or copy aborts
        ' silently.
        If File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableLossCompare.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableLossCompare.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If

        ' Jet 4.0 with Excel 8.0 targets the legacy .xls format, and HDR=NO stops the first row
        ' being read as column names so cells can be addressed by plain A1 references.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally closes the shared connection even if a cell write throws; in that case the
        ' exception propagates and the success message below is never shown.
        Try

        ' Each value goes to the same address on the CableCompare sheet that it has on
        ' eDWorkSheet, so the template layout must match the worksheet cell for cell.
        dradaRioReportExcelCellWrite("CableCompare", "D9", eDWorkSheet.Cells.Item("D9").Data)      'Input CableLabel
        dradaRioReportExcelCellWrite("CableCompare", "D10", eDWorkSheet.Cells.Item("D10").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D11", eDWorkSheet.Cells.Item("D11").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D12", eDWorkSheet.Cells.Item("D12").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D13", eDWorkSheet.Cells.Item("D13").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D14", eDWorkSheet.Cells.Item("D14").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D15", eDWorkSheet.Cells.Item("D15").Data)

        dradaRioReportExcelCellWrite("CableCompare", "D17", eDWorkSheet.Cells.Item("D17").Data)      'Input PhaseConductorDesignationType1, PhaseConductorDesignationType1
        dradaRioReportExcelCellWrite("CableCompare", "D18", eDWorkSheet.Cells.Item("D18").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D19", eDWorkSheet.Cells.Item("D19").Data)
        dradaRioReportExcelCellWrite("CableCompare", "D20", eDWorkSheet.Cells.Item("D20").Data)

        dradaRioReportExcelCellWrite("CableCompare", "E17", eDWorkSheet.Cells.Item("E17").Data)      'Input PhaseConductorDesignationType2, PhaseConductorDesignationType2
        dradaRioReportExcelCellWrite("CableCompare", "E18", eDWorkSheet.Cells.Item("E18").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E19", eDWorkSheet.Cells.Item("E19").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E20", eDWorkSheet.Cells.Item("E20").Data)

        dradaRioReportExcelCellWrite("CableCompare", "D22", eDWorkSheet.Cells.Item("D22").Data)      'Input Installation1, Installation2
        dradaRioReportExcelCellWrite("CableCompare", "E22", eDWorkSheet.Cells.Item("E22").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E23", eDWorkSheet.Cells.Item("E23").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E24", eDWorkSheet.Cells.Item("E24").Data)
        dradaRioReportExcelCellWrite("CableCompare", "E25", eDWorkSheet.Cells.Item("E25").Data)

        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' Reached only when every write above completed without an exception.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Calculation Exported To Excel Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        Exit Sub

    End Sub

    Private Sub GroupFactorDFT_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupFactorDFT.ButtonCustomClick

        ' Row 0 must exist, otherwise this throws; clearing the default selection keeps a
        ' preselected cell from feeding CellEnter.
        eDSelectDataGrid.Rows.Item(0).Cells.Item(0).Selected = False

        ' Every column is locked first, so each branch below only has to unlock the columns
        ' allowed for the current core type.
        For i As Integer = 0 To eDSelectDataGrid.Columns.Count - 1                                              ' Make ALL Cells In Datagrid "ReadOnly"
            eDSelectDataGrid.Columns.Item(i).ReadOnly = True
        Next


        ' The comparison is exact, so only the text "1C" selects the single-core path; any other
        ' text, including an empty one, takes the multi-core branch.
        If CoreT.Text = "1C" Then

            HorizontalFormationCB.Enabled = False                                                                 ' If User Design 1C Only Single Core Trefoil or Touching Arrangement
            TierFormationCB.Enabled = False
            TrefoilTouchingCB.Enabled = True
            TrefoilTouchingCB.Checked = True

            ' Columns 1 to 5 are the single-core trefoil or touching arrangements.
            For j As Integer = 1 To 5
                eDSelectDataGrid.Columns.Item(j).ReadOnly = False                                                   '  Trefoil or Touching Arrangement Enabled On Datagrid to Select
                eDSelectDataGrid.Columns.Item(j).DefaultCellStyle.ForeColor = Color.Blue
            Next

            ' Columns 6 to 15 were locked by the loop above and are only greyed here, so a
            ' single-core design can pick from columns 1 to 5 alone.
            For j As Integer = 6 To 15
                eDSelectDataGrid.Columns.Item(j).DefaultCellStyle.ForeColor = Color.Gray
            Next

        Else
            ' Both formation checkboxes are enabled but neither is checked here, so horizontal and
            ' tier columns stay editable together until one of them is ticked.
            TrefoilTouchingCB.Enabled = False
            HorizontalFormationCB.Enabled = True
            TrefoilTouchingCB.Checked = False
            TierFormationCB.Enabled = True

            ' Column 6 is greyed here but recoloured blue and unlocked by the next loop, so in the
            ' end only columns 1 to 5 are grey and locked.
            For j As Integer = 1 To 6
                eDSelectDataGrid.Columns.Item(j).DefaultCellStyle.ForeColor = Color.Gray
            Next

            For j As Integer = 6 To 15
                eDSelectDataGrid.Columns.Item(j).ReadOnly = False                                                   'Columns For Touching and Trefoil Arrangement Cannot be Selected for Other Core Types
                eDSelectDataGrid.Columns.Item(j).DefaultCellStyle.ForeColor = Color.Blue
            Next

        End If

        ' If the current cell sits in a column that just became read-only, its selection and
        ' pending value are dropped; with no selected cells, OK then leaves GroupFactorDFT
        ' unchanged.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False
                GFT.WatermarkText = ""
            End If
        End If


        eDGridPanel.Show()


        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If

        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If

        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If

        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If

        ' ShowDialog blocks until the pop-up is hidden or closed, and hiding it from the OK
        ' handler ends the modal loop.
        eDSelectedDFLVPopUP.ShowDialog(Me)

        Exit Sub
    End Sub



    Private Sub eDSelectCloseB_Click(sender As Object, e As EventArgs)

        ' Each block writes back the property's own current value, so tab and button states stay
        ' exactly as they were.
        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If

        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If

        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If

        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' OK commits the choice only while a cell is still selected; for example, if a formation
    ''' switch deselected a locked cell, GroupFactorDFT keeps its previous value.
    ''' </summary>
    Private Sub eDSelectOKB_Click(sender As Object, e As EventArgs)

        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            GroupFactorDFT.Value = GFT.WatermarkText
        Else
        End If

        If RetrieveTabT.Enabled = True Then
            RetrieveTabT.Enabled = True
        Else
            RetrieveTabT.Enabled = False
        End If

        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = True
        Else
            ResultsTabT.Enabled = False
        End If

        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = True
        Else
            SavedTabT.Enabled = False
        End If

        If ResultB.Visible = True Then
            ResultB.Visible = True
        Else
            ResultB.Visible = False
        End If

        ' Hiding the modal pop-up returns control to the ShowDialog call in
        ' GroupFactorDFT_ButtonCustomClick.
        eDSelectedDFLVPopUP.Hide()

    End Sub


    ''' <summary>
    ''' GFT.WatermarkText acts as the holding slot for the chosen factor between entering a cell and
    ''' pressing OK.
    ''' </summary>
    Private Sub eDDataGrid_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eDSelectDataGrid.CellEnter

        ' Selected cells in read-only columns are deselected instead of copied, so a locked
        ' arrangement can never become the pending factor.
        For l As Integer = 0 To eDSelectDataGrid.CurrentRow.Cells.Count - 1                                                   ' Update Value From Selected Cell to TextBox
            If eDSelectDataGrid.CurrentRow.Cells(l).Selected = True Then
                If eDSelectDataGrid.CurrentRow.Cells(l).ReadOnly = True Then
                    eDSelectDataGrid.CurrentRow.Cells(l).Selected = False
                Else
                    GFT.WatermarkText = eDSelectDataGrid.CurrentCell.Value
                End If

            End If
        Next

    End Sub

    Private Sub HorizontalFormationCB_CheckedChanged(sender As Object, e As EventArgs) Handles HorizontalFormationCB.CheckedChanged

        ' Only a box becoming checked changes the grid; unchecking leaves the column states as
        ' they were, so clearing both boxes keeps the last layout.
        If HorizontalFormationCB.Checked = False Then
            Exit Sub
        End If

        If TierFormationCB.Checked = True Then
            ' Unchecking the tier box raises its own CheckedChanged, which returns at once because
            ' the box is now unchecked, so the two handlers do not call each other in a loop.
            TierFormationCB.Checked = False
            HorizontalFormationCB.Checked = True
        End If


        ' Columns 6 to 10 hold the horizontal arrangements and 11 to 15 the tier arrangements;
        ' this handler and TierFormationCB_CheckedChanged set the two blocks to opposite states.
        For l As Integer = 6 To 10
            eDSelectDataGrid.Columns.Item(l).ReadOnly = False                                                               'Only  Horizontal Arrangement Can be Selected
            eDSelectDataGrid.Columns.Item(l).DefaultCellStyle.ForeColor = Color.Blue

        Next

        For l As Integer = 11 To 15
            eDSelectDataGrid.Columns.Item(l).ReadOnly = True                                                                '  Tier Arrangement Disabled On Datagrid
            eDSelectDataGrid.Columns.Item(l).DefaultCellStyle.ForeColor = Color.Gray
        Next

        ' Same check as after the core-type setup: a selection left in the newly locked tier block
        ' is cleared together with its pending value.
        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False                                                                   'If Selected Cell is read only
                GFT.WatermarkText = ""
            End If
        End If


    End Sub

    Private Sub TierFormationCB_CheckedChanged(sender As Object, e As EventArgs) Handles TierFormationCB.CheckedChanged

        If TierFormationCB.Checked = False Then
            Exit Sub
        End If

        ' Mirror of the horizontal handler, so at most one formation box is checked at any time.
        If HorizontalFormationCB.Checked = True Then
            HorizontalFormationCB.Checked = False
            TierFormationCB.Checked = True
        End If


        For l As Integer = 6 To 10
            eDSelectDataGrid.Columns.Item(l).ReadOnly = True                                                               '  Horizontal  Arrangement Disabled On Datagrid
            eDSelectDataGrid.Columns.Item(l).DefaultCellStyle.ForeColor = Color.Gray

        Next

        For l As Integer = 11 To 15
            eDSelectDataGrid.Columns.Item(l).ReadOnly = False                                                                 'Only Tier Arrangement Can be Selected
            eDSelectDataGrid.Columns.Item(l).DefaultCellStyle.ForeColor = Color.Blue

        Next

        If eDSelectDataGrid.SelectedCells.Count > 0 Then
            If eDSelectDataGrid.CurrentCell.ReadOnly = True Then
                eDSelectDataGrid.CurrentCell.Selected = False
                GFT.WatermarkText = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each layer checkbox enables its own input controls and then redraws the preview, so the
    ''' rings always follow the current checkbox states.
    ''' </summary>
    Private Sub OuterSheathCheckTTT_CheckedChanged(sender As Object, e As EventArgs) Handles OuterSheathCheckTTT.CheckedChanged
        If OuterSheathCheckTTT.Checked = True Then
            OuterSheathTTT.Enabled = True
        Else
            OuterSheathTTT.Enabled = False
        End If

        eDCableImageRings()

    End Sub


    Private Sub ArmourCheckTTT_CheckedChanged(sender As Object, e As EventArgs) Handles ArmourCheckTTT.CheckedChanged

        If ArmourCheckTTT.Checked = True Then
            ArmourTypeTTT.Enabled = True
            ArmourMaterialTTT.Enabled = True
        Else
            ArmourTypeTTT.Enabled = False
            ArmourMaterialTTT.Enabled = False
        End If

        eDCableImageRings()

    End Sub


    Private Sub FillersCheckTTT_CheckedChanged(sender As Object, e As EventArgs) Handles FillersCheckTTT.CheckedChanged

        If FillersCheckTTT.Checked = True Then
            FillersTTT.Enabled = True
        Else
            FillersTTT.Enabled = False
        End If

        eDCableImageRings()

    End Sub


    Private Sub CoreTTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CoreTTT.SelectionChangeCommitted
        eDCableImageRings()
    End Sub

    Private Sub eDCableImageRings()

        ' Every read of an ImageList entry returns a new bitmap, so the image being replaced is
        ' remembered here and disposed once a new one is assigned.
        Dim previousImage As Image = CableLVImageTTT.Image

        ' The base picture depends on the exact lowercase core and shape text; the index order is
        ' not sequential, for example "3c" with "sectoral" uses image 7 while "3.5c" with "round"
        ' uses image 4. With no match the current image stays and is drawn on again.
        If CoreTTT.SelectedItem.ToString = "1c" And PhaseConductorShapeTTT.SelectedItem.ToString = "round" Then
            CableLVImageTTT.Image = eDImageList.Images(0)

        ElseIf CoreTTT.SelectedItem.ToString = "1c" And PhaseConductorShapeTTT.SelectedItem.ToString = "sectoral" Then
            CableLVImageTTT.Image = eDImageList.Images(1)

        ElseIf CoreTTT.SelectedItem.ToString = "2c" And PhaseConductorShapeTTT.SelectedItem.ToString = "round" Then
            CableLVImageTTT.Image = eDImageList.Images(2)

        ElseIf CoreTTT.SelectedItem.ToString = "2c" And PhaseConductorShapeTTT.SelectedItem.ToString = "sectoral" Then
            CableLVImageTTT.Image = eDImageList.Images(3)

        ElseIf CoreTTT.SelectedItem.ToString = "3c" And PhaseConductorShapeTTT.SelectedItem.ToString = "round" Then
            CableLVImageTTT.Image = eDImageList.Images(6)

        ElseIf CoreTTT.SelectedItem.ToString = "3c" And PhaseConductorShapeTTT.SelectedItem.ToString = "sectoral" Then
            CableLVImageTTT.Image = eDImageList.Images(7)

        ElseIf CoreTTT.SelectedItem.ToString = "3.5c" And PhaseConductorShapeTTT.SelectedItem.ToString = "round" Then
            CableLVImageTTT.Image = eDImageList.Images(4)

        ElseIf CoreTTT.SelectedItem.ToString = "3.5c" And PhaseConductorShapeTTT.SelectedItem.ToString = "sectoral" Then
            CableLVImageTTT.Image = eDImageList.Images(5)

        ElseIf CoreTTT.SelectedItem.ToString = "4c" And PhaseConductorShapeTTT.SelectedItem.ToString = "round" Then
            CableLVImageTTT.Image = eDImageList.Images(8)

        ElseIf CoreTTT.SelectedItem.ToString = "4c" And PhaseConductorShapeTTT.SelectedItem.ToString = "sectoral" Then
            CableLVImageTTT.Image = eDImageList.Images(9)

        End If

        ' The old bitmap is disposed only when a new one replaced it; if no branch matched it is
        ' still the displayed image and is kept.
        If previousImage IsNot Nothing AndAlso previousImage IsNot CableLVImageTTT.Image Then
            previousImage.Dispose()
        End If

        CableLVImageTTT.SizeMode = PictureBoxSizeMode.StretchImage
        CableLVImageTTT.Refresh()

        ' All eight checkbox combinations have a branch. Rings fill from the outside in with the
        ' checked layers in sheath, armour, filler order, so armour plus fillers gives an outer
        ' magenta ring and a yellow middle ring.
        If OuterSheathCheckTTT.Checked = False And ArmourCheckTTT.Checked = False And FillersCheckTTT.Checked = False Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                ' The three rings are concentric, each inset by 11 px horizontally and 10 px
                ' vertically from the one outside it; a transparent brush draws with zero alpha
                ' and leaves the pixels unchanged.
                DrawRing(myGraphic, Brushes.Transparent, 10, 35, 12, 182, 225)  'Outer Sheath if Not Checked
                DrawRing(myGraphic, Brushes.Transparent, 10, 46, 22, 160, 205)   'Armour if Not Checked
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)   'Filler if Not Checked
            End Using

        ElseIf OuterSheathCheckTTT.Checked = True And ArmourCheckTTT.Checked = False And FillersCheckTTT.Checked = False Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Red, 10, 35, 12, 182, 225)  'Outer Sheath if  Checked
                DrawRing(myGraphic, Brushes.Transparent, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using

        ElseIf OuterSheathCheckTTT.Checked = False And ArmourCheckTTT.Checked = True And FillersCheckTTT.Checked = False Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Magenta, 10, 35, 12, 182, 225)  'Armour if Checked
                DrawRing(myGraphic, Brushes.Transparent, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using

        ElseIf OuterSheathCheckTTT.Checked = False And ArmourCheckTTT.Checked = False And FillersCheckTTT.Checked = True Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Yellow, 10, 35, 12, 182, 225)  'Fillers if  Checked
                DrawRing(myGraphic, Brushes.Transparent, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using

        ElseIf OuterSheathCheckTTT.Checked = True And ArmourCheckTTT.Checked = True And FillersCheckTTT.Checked = False Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Red, 10, 35, 12, 182, 225)  'Outer Sheath and armour Checked
                DrawRing(myGraphic, Brushes.Magenta, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using

        ElseIf OuterSheathCheckTTT.Checked = True And ArmourCheckTTT.Checked = True And FillersCheckTTT.Checked = True Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Red, 10, 35, 12, 182, 225) ' Outer, Armour, Filler
                DrawRing(myGraphic, Brushes.Magenta, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Yellow, 10, 56, 32, 138, 185)
            End Using

        ElseIf OuterSheathCheckTTT.Checked = True And ArmourCheckTTT.Checked = False And FillersCheckTTT.Checked = True Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Red, 10, 35, 12, 182, 225) 'Outer Sheath and Filler Checked
                DrawRing(myGraphic, Brushes.Yellow, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using
        ElseIf OuterSheathCheckTTT.Checked = False And ArmourCheckTTT.Checked = True And FillersCheckTTT.Checked = True Then
            Using myGraphic = Graphics.FromImage(CableLVImageTTT.Image)
                DrawRing(myGraphic, Brushes.Magenta, 10, 35, 12, 182, 225) ' Armour and Filler Checked
                DrawRing(myGraphic, Brushes.Yellow, 10, 46, 22, 160, 205)
                DrawRing(myGraphic, Brushes.Transparent, 10, 56, 32, 138, 185)
            End Using
        End If

        ' A second refresh is needed because the rings were painted into the bitmap after the
        ' first refresh.
        CableLVImageTTT.Refresh()
    End Sub

    ''' <summary>
    ''' A pen is built from the brush at the given width and disposed after one ellipse inside the
    ''' x, y, w, h bounding box; the stroke is centred on the outline, so a width of 10 reaches 5 px
    ''' to each side of it.
    ''' </summary>
    Private Shared Sub DrawRing(ByVal g As Graphics, ByVal ringBrush As Brush, ByVal penWidth As Single, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        Using ringPen As New Pen(ringBrush, penWidth)
            g.DrawEllipse(ringPen, x, y, w, h)
        End Using
    End Sub


End Class
