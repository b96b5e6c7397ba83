' Edits, deletes and selects network elements, and also handles diagram zoom and print, the source
' fault-level picker and source entry for the short-circuit form. Each tree node's Tag holds an
' element object, and its eDElementName equals the key of a shape in the diagram model. That name
' links the tree to the drawing for selection and deletion. Changing an element loads a filtered
' library table into a grid and fills the transformer panel or the general panel before a modal
' popup opens. Handlers share form fields such as eDCurrentElement and eDList as scratch state, so
' each one resets or reassigns them before use.
Option Strict Off
Imports System.Math
Imports dradaRio.dradaRioGlobals
Imports eDTreeColumnView.Controls.Tree
Imports eDTreeColumnView.Controls.Tree.NodeControls
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Printing

Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Declarations"
    ''' <summary>
    ''' Built once and shared by every DrawText call, so no font is created each time a cell is
    ''' painted.
    ''' </summary>
    Private Shared ReadOnly eDDrawTextFont As New Font("Tahoma", 10, FontStyle.Regular)
    Private Shared ReadOnly eDDrawTextSCFont As New Font("Tahoma", 10, FontStyle.Bold)

#End Region

#Region "Add Change Data"
    ''' <summary>
    ''' Opens the change popup for the selected tree node; Source nodes are refused by name. The
    ''' selected node must have a parent, because the parent's nominal system voltage drives most of
    ''' the library filters.
    ''' </summary>
    Private Sub eDElementChangeData()
        If eDSLDTree.SelectedNodes.Count > 0 Then
            If eDSLDTree.SelectedNode.Tag.eDElementName = "Source" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Source Data Can't Change", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
            Else
                Dim eDRow As Integer
                ' Drops the previous grid filter so it cannot hide rows of the table loaded below.
                eDDataGridT.ClearFilter(True, Nothing)
                eDCurrentElement = eDSLDTree.SelectedNode.Tag
                Dim eDElement = eDSLDTree.SelectedNode.Parent.Tag
                eDKCMAddSelectElement.Refresh()
                eDPopUpForm.SuspendLayout()
                eDPopUpForm.Text = ""
                eDPopUpForm.Controls.Add(eDKPAddChange)
                eDKPAddChange.Dock = DockStyle.Fill

                ' Keeps only library rows rated at or above the parent's system voltage, e.g. a
                ' parent at 11 gives "[Voltage Rating (kV)] >=11". Invariant culture keeps a
                ' decimal point in the expression, so 0.4 never becomes "0,4" on other locales.
                ' Overhead conductors are not filtered, and a type not listed here reuses the view
                ' built last.
                Select Case eDCurrentElement.eDElementType
                    Case "LV Cable"
                        eDPopUpForm.Text &= "Change LV Cable"
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data LV"))
                        dradaRioDataTableView.RowFilter = "[Voltage Rating (kV)] >=" & Convert.ToString(eDElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                    Case "MV Cable"
                        eDPopUpForm.Text &= "Change MV Cable"
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data MV"))
                        dradaRioDataTableView.RowFilter = "[Voltage Rating-Earthed (kV)] >=" & Convert.ToString(eDElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                    Case "Transformer"
                        eDPopUpForm.Text &= "Change Transformer Data"
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Transformer Data Distribution"))
                        dradaRioDataTableView.RowFilter = "[Voltage Class] >=" & Convert.ToString(eDElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                    Case "Busbar"
                        eDPopUpForm.Text &= "Change Busbar"
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Busbar Data"))
                        dradaRioDataTableView.RowFilter = "[Voltage Rating (kV)] >=" & Convert.ToString(eDElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                    Case "Overhead Conductor"
                        eDPopUpForm.Text &= ("Change Overhead Conductor")
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Overhead Line Conductor Data"))
                    Case "EHV Cable"
                        eDPopUpForm.Text &= "Change EHV Cable"
                        dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data EHV"))
                        ' EHV cables filter on the current element's own voltage, not the
                        ' parent's, and also drop rows with negative impedance.
                        dradaRioDataTableView.RowFilter = "[Voltage Rating-Earthed (kV)] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture) & " And [Impedance (Ohm/km at XLPE-90°C)] >=0.0"
                End Select

                eDString = eDCurrentElement.eDElementType
                ' ToTable copies only the rows that pass the filter, so the grid shows the
                ' filtered set.
                eDDataTable = dradaRioDataTableView.ToTable
                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)

                ' Parsed as (PID = -99) = False, so the loop runs only when the element has a PID
                ' other than -99; the first grid row with that PID is selected.
                If eDCurrentElement.eDElementPID = -99 = False Then
                    For eDRow = 0 To eDDataGridT.Rows.Count - 1
                        If eDDataGridT.Rows(eDRow).Cells("PID").Value = eDCurrentElement.eDElementPID Then
                            eDDataGridT.Rows(eDRow).Selected = True
                            Exit For
                        End If
                    Next
                End If

                Select Case eDCurrentElement.eDElementType
                    Case "Transformer"
                        PTRPIDT.Value = eDCurrentElement.eDElementPID
                        PTRQtyT.Text = eDCurrentElement.eDElementQty
                        PTRSystemVoltageT.Value = eDCurrentElement.eDElementNominalSystemVoltage
                        ' Rated voltage is held as "primary/secondary" text, e.g. "11/0.433" gives
                        ' 11 here and 0.433 on the next line; text without "/" throws here.
                        PTRPrimaryVoltageT.Value = Convert.ToDouble(eDCurrentElement.eDElementRatedVoltage.Substring(0, eDCurrentElement.eDElementRatedVoltage.IndexOf("/")))
                        PTRSecondaryVoltageT.Value = Convert.ToDouble(eDCurrentElement.eDElementRatedVoltage.Split("/")(1))
                        ' Takes the number before the first space of the rating text, e.g. "1500
                        ' kVA" yields 1500.
                        PTRRatingT.Value = Convert.ToInt32(eDCurrentElement.eDElementRating.Substring(0, eDCurrentElement.eDElementRating.IndexOf(" ")))
                        PTRImpedanceOhmT.Value = eDCurrentElement.eDElementImpedanceOhm
                        PTRImpedancePUT.Value = eDCurrentElement.eDElementImpedancePU
                        PTRMVAscT.Value = eDCurrentElement.eDElementMVAsc
                        PTRkAscT.Value = eDCurrentElement.eDElementkASC
                        ' Only one panel shows at a time: transformers use the PTR fields, and
                        ' every other type uses the PC fields.
                        PC.Visible = False
                        PTR.Visible = True
                    Case Else
                        PCPIDT.Value = eDCurrentElement.eDElementPID
                        PCQtyT.Text = eDCurrentElement.eDElementQty
                        PCSystemVoltageT.Value = eDCurrentElement.eDElementNominalSystemVoltage
                        PCRatedVoltageT.Text = eDCurrentElement.eDElementRatedVoltage
                        PCLengthT.Value = eDCurrentElement.eDElementLength
                        PCRatingT.Text = eDCurrentElement.eDElementRating
                        PCImpedanceOhmT.Value = eDCurrentElement.eDElementImpedanceOhm
                        PCImpedancePUT.Value = eDCurrentElement.eDElementImpedancePU
                        PCMVAscT.Value = eDCurrentElement.eDElementMVAsc
                        PCkAscT.Value = eDCurrentElement.eDElementkASC
                        PC.Visible = True
                        PTR.Visible = False
                End Select
                eDAddChangeDataB.Icon = eDChangeDataBIcon.Icon
                ' Restores a maximized popup to normal size before it opens again.
                If eDPopUpForm.WindowState = FormWindowState.Maximized Then eDPopUpForm.WindowState = FormWindowState.Normal
                eDPopUpForm.ResumeLayout()
                ' Blocks until the popup is hidden or closed.
                eDPopUpForm.ShowDialog(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hiding a modal form ends its ShowDialog call, which returns control to eDElementChangeData.
    ''' </summary>
    Private Sub eDItemCancel_Click(sender As Object, e As EventArgs)
        eDPopUpForm.Hide()
    End Sub

    ''' <summary>
    ''' Removes the node from its parent, then deletes from the diagram every shape whose name no
    ''' longer appears in the tree, plus the connecting lines that refer to those shapes. For
    ''' example, deleting a cable that feeds a busbar leaves both names out of the tree, so both
    ''' shapes and their lines are removed.
    ''' </summary>
    Private Sub eDKDeleteElement_Click(sender As Object, e As EventArgs) Handles eDKDeleteElement.Click, DeleteElementBS.Click
        ' eDList is shared, so leftover keys from an earlier delete are cleared first.
        eDList.Clear()
        If eDSLDTree.SelectedNode Is Nothing Then Exit Sub
        eDCurrentElement = eDSLDTree.SelectedNode.Tag
        If eDCurrentElement.eDElementName = "Source" Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Are You Sure You Want To Delete...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.No Then Exit Sub

        ' eDCurrentElement is reused to hold the parent, whose Nodes collection owns the element
        ' being removed.
        eDCurrentElement = eDSLDTree.SelectedNode.Parent.Tag
        If eDCurrentElement.Nodes.Contains(eDSLDTree.SelectedNode.Tag) Then eDCurrentElement.Nodes.Remove(eDSLDTree.SelectedNode.Tag)
        eDSLDTree.Refresh()

        ' Collects the key of every diagram element that is not a connecting line.
        For eDCount = 0 To (eDSLDDrg.Model.Elements.Count - 1)
            If TypeOf eDSLDDrg.Model.Elements.Item(eDCount) Is Crainiate.Diagramming.TreeLine Then
            Else
                eDList.Add(eDSLDDrg.Model.Elements.Item(eDCount).Key)
            End If
        Next

        ' Striking out every name still in the tree leaves only the shapes that were orphaned by
        ' the removal.
        For eDCount = 0 To (eDSLDTree.AllNodes.Count - 1)
            eDCurrentElement = eDSLDTree.AllNodes.ElementAtOrDefault(eDCount).Tag
            eDList.Remove(eDCurrentElement.eDElementName)
        Next

        ' A line is marked for deletion when its Tag or Tooltip names an orphaned shape.
        For eDCount = 0 To (eDSLDDrg.Model.Elements.Count - 1)
            If TypeOf eDSLDDrg.Model.Elements.Item(eDCount) Is Crainiate.Diagramming.TreeLine Then
                eDTreeLine = eDSLDDrg.Model.Elements.Item(eDCount)
                If eDList.Contains(eDTreeLine.Tag) Then
                    eDList.Add(eDSLDDrg.Model.Elements.Item(eDCount).Key)
                Else
                    If eDList.Contains(eDTreeLine.Tooltip) Then
                        eDList.Add(eDSLDDrg.Model.Elements.Item(eDCount).Key)
                    End If
                End If
            End If
        Next

        For eDCount = 0 To (eDList.Count - 1)
            eDModel.Elements.SetModifiable(True)
            ' Removes each marked element by key.
            eDModel.Elements.Remove(eDModel.Elements.Item(eDList.Item(eDCount)))
        Next
        eDSLDDrg.Refresh()
    End Sub

    ''' <summary>
    ''' Selects the shape whose key matches the selected element's name and clears every other
    ''' shape. With no tree selection, shapes keep their previous state and the diagram is only
    ''' repainted.
    ''' </summary>
    Private Sub eDSLDTree_SelectionChanged(sender As Object, e As EventArgs) Handles eDSLDTree.SelectionChanged
        If eDSLDTree.SelectedNodes.Count > 0 Then
            For eDCount = 0 To (eDModel.Shapes.Keys.Count - 1)
                eDCurrentElement = eDSLDTree.SelectedNode.Tag
                If eDCurrentElement.eDElementName = eDModel.Shapes.Keys(eDCount) Then
                    eDModel.Shapes.Item(eDModel.Shapes.Keys(eDCount)).Selected = True
                Else
                    eDModel.Shapes.Item(eDModel.Shapes.Keys(eDCount)).Selected = False
                End If
            Next
        End If
        eDSLDDrg.Refresh()
    End Sub

    ''' <summary>
    ''' Only the sign of Delta matters, and each notch changes zoom by 10. From 100, zooming out
    ''' stops at 10 and zooming in stops at 200.
    ''' </summary>
    Private Sub eDSLDDrg_MouseWheel(sender As Object, e As MouseEventArgs) Handles eDSLDDrg.MouseWheel
        If e.Delta < 0 Then
            If eDSLDDrg.Zoom > 10 Then eDSLDDrg.Zoom -= 10
        End If

        If e.Delta > 0 Then
            If eDSLDDrg.Zoom < 200 Then eDSLDDrg.Zoom += 10
        End If
    End Sub

    Private Sub eDZoomInB_Click(sender As Object, e As EventArgs) Handles eDZoomInB.Click
        If eDSLDDrg.Zoom < 200 Then eDSLDDrg.Zoom += 10
    End Sub

    Private Sub eDZoomOutB_Click(sender As Object, e As EventArgs) Handles eDZoomOutB.Click
        If eDSLDDrg.Zoom > 10 Then eDSLDDrg.Zoom -= 10
    End Sub

    Private Sub eDShowInViewer_Click(sender As Object, e As EventArgs) Handles eDShowInViewer.Click
        ' Sets a fixed 45 percent zoom.
        eDSLDDrg.Zoom = 45
    End Sub

    Private Sub eDPrintB_Click(sender As Object, e As EventArgs) Handles eDPrintB.Click
        'Create a new printer document and set it's diagram
        Dim eDDocument As New PrintDocument(eDSLDDrg)
        eDDocument.View = eDSLDDrg

        'Display the preview dialog
        eDDocument.PrintPreview()
    End Sub
#End Region

#Region "Fault Data"
    Private Sub SourceSCLevelT_ButtonCustomClick(sender As Object, e As EventArgs) Handles SourceSCLevelT.ButtonCustomClick
        ' Opens the fault-level table flyout, anchored under the source short-circuit level box.
        eDTableFlyout.Show(SourceSCLevelT)
    End Sub

    Private Sub eDTableFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDTableFlyCloseB.Click
        eDTableFlyout.Close()
    End Sub

    ''' <summary>
    ''' Runs on the Select button, a list click and a selection change, and copies the second column
    ''' of the first selected row into the source short-circuit level. The flyout closes even when
    ''' nothing is selected.
    ''' </summary>
    Private Sub eDTableFlySelectB_Click(sender As Object, e As EventArgs) Handles eDTableFlySelectB.Click, eDTableDataView.Click, eDTableDataView.SelectedIndexChanged
        If eDTableDataView.SelectedItems.Count > 0 Then SourceSCLevelT.Value = eDTableDataView.SelectedItems(0).SubItems(1).Text
        eDTableFlyout.Close()
    End Sub

    ''' <summary>
    ''' A column header click is treated as a selection, so it takes the current row and closes the
    ''' flyout.
    ''' </summary>
    Private Sub eDTableDataView_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles eDTableDataView.ColumnClick
        eDTableFlySelectB_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Element data columns draw in regular blue text.
    ''' </summary>
    Private Sub eDDrawText(sender As Object, e As DrawTextEventArgs) Handles eDNID.DrawText, eDNType.DrawText, eDNRating.DrawText, eDNRatedVoltage.DrawText, eDNSystemVoltage.DrawText, eDNQty.DrawText, eDNLength.DrawText, eDNImpedanceOhm.DrawText, eDNImpedancePU.DrawText
        e.Font = eDDrawTextFont
        e.TextColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Short-circuit result columns draw in bold red so they stand apart from the input data.
    ''' </summary>
    Private Sub eDDrawTextSC(sender As Object, e As DrawTextEventArgs) Handles eDNSCMVA.DrawText, eDNSCkA.DrawText
        e.Font = eDDrawTextSCFont
        e.TextColor = Color.Red
    End Sub

#End Region

#Region "Add Source"
    Private Sub SourceTabT_Focus(sender As Object, e As EventArgs)
        If BasekVT.Text = "" Or BasekVT.Text.Length = 0 Then Exit Sub
        OpVoltageTT.Value = Convert.ToDouble(BasekVT.Text)
    End Sub

    ''' <summary>
    ''' A Grid source is entered by its short-circuit level alone. Any other type uses its rating,
    ''' series reactor, subtransient reactance and source count instead. Operating voltage stays
    ''' enabled for both.
    ''' </summary>
    Private Sub SourceTypeTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SourceTypeTT.SelectionChangeCommitted
        If SourceTypeTT.SelectedItem.ToString = "Grid" Then
            SCLevelTT.Enabled = True
            OpVoltageTT.Enabled = True
            RatingTT.Enabled = False
            SeriesReactorTT.Enabled = False
            SubTrReactanceTT.Enabled = False
            NoOfSourceTT.Enabled = False
        Else
            SCLevelTT.Enabled = False
            OpVoltageTT.Enabled = True
            RatingTT.Enabled = True
            SeriesReactorTT.Enabled = True
            SubTrReactanceTT.Enabled = True
            NoOfSourceTT.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stops unless all five listed inputs are filled, then fills the new last row.
    ''' </summary>
    Private Sub AddSourceB_Click(sender As Object, e As EventArgs) Handles AddSourceB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {SourceNameTT, SourceTypeTT, BaseMVAT, BasekVT, NoOfSourceTT}) = False Then Exit Sub
        SourceDG.Rows.Add()
        SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceGT").Value = SourceNameTT.Text
        SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceTypeGT").Value = SourceTypeTT.Text
        SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceVoltageGT").Value = OpVoltageTT.Value
        ' For a Grid source, the short-circuit level goes into both the SCL column and the MVAsc
        ' column, and its impedance is 0.
        If SourceTypeTT.SelectedItem.ToString = "Grid" Then
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceSCLGT").Value = SCLevelTT.Value
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceImpedanceGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCReactorGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCkAscGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCMVAscGT").Value = SCLevelTT.Value
        Else
            ' For other sources, the SCL column holds the rating and the impedance column holds
            ' the subtransient reactance, while MVAsc, kAsc and per-unit impedance start at 0.
            ' Both branches take the quantity from NoOfSourceTT.
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceSCLGT").Value = RatingTT.Value
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceImpedanceGT").Value = SubTrReactanceTT.Value
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCReactorGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCkAscGT").Value = 0
            SourceDG.Rows(SourceDG.Rows.Count - 1).Cells("SSCMVAscGT").Value = 0
        End If
    End Sub
#End Region
End Class
