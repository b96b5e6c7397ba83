' Holds the transformer-sizing form's panel load calculation, its tree walk and printing, and the
' saving and reopening of calculations keyed by Design ID. Selecting a tree node filters the
' feeder table by that panel's name and sums its feeders into the panel's connected and demand
' totals. Save stamps the project header onto every panel and feeder row, removes stored rows with
' the same Design ID, imports the current rows and refreshes the saved-calculation grid. Open
' copies the stored rows back, rebuilds the panel tree under each row's parent and widens the
' tree's padding using the largest child count that eDGetChildren records in eDMaxNodes.
Imports System.Drawing.Printing

Partial Public Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDCTV_SelectNode(sender As Object, e As eDControlTreeView.CTreeViewEventArgs) Handles eDCTV.SelectNode
        ' The root node has no feeders of its own, so selecting it leaves the last panel's figures
        ' on screen.
        If e.Node.Name = "Transformer" Then Exit Sub
        eDCalculatePanelParameters(e.Node.Name)
    End Sub
    Private Sub eDCalculatePanelParameters(eDPanelName As String)

        ' Repeats the root check so that callers other than the node-select handler also skip the
        ' root.
        If eDPanelName = "Transformer" Then Exit Sub

        PanelFeedersDetailsG.ValuesPrimary.Description = "Panel: " & eDPanelName
        PanelFeedersDetailsG.Tag = eDPanelName
        eDDataView = New DataView(eDFeederDataTable)
        eDDataView.RowFilter = "[Panel Name] ='" & eDPanelName & "'"
        eDFeederDGV.DataSource = eDDataView
        Dim eDLDKW As Double, eDLDKVA As Double
        ' When the panel has no feeders, the totals, the diversity factor and the flyout keep the
        ' values of the previously shown panel.
        If eDFeederDGV.Rows.Count > 0 Then

            For Each eDR As DataRow In eDPanelDataTable.Rows
                ' If several panel rows share this name, the last match sets the diversity factor.
                If eDR("Panel Name") = eDPanelName Then PDF.Value = eDR("DF")
            Next

            PConnectedLoadkW.Value = 0
            PDemandLoadkW.Value = 0
            PDemandLoadkVA.Value = 0
            PDemandLoadAmp.Value = 0
            PDemandLoadPF.Value = 0.01
            eDLDKW = 0
            eDLDKVA = 0

            ' Each row is turned into per-unit kW and kVA. For example, 10 KW at PF 0.8 gives 12.5
            ' kVA, 5 HP at PF 0.85 gives 3.73 kW and 4.39 kVA, and 10 A at 400 V and PF 0.8 gives
            ' √3·400·10·0.8/1000 = 5.54 kW and 6.93 kVA. KVAR rows add nothing.
            For Each DR As DataGridViewRow In eDFeederDGV.Rows

                Select Case DR.Cells("DGVUnit").Value
                    Case "KW"
                        eDLDKW = DR.Cells("DGVLoad").Value
                        eDLDKVA = DR.Cells("DGVLoad").Value / DR.Cells("DGVPowerFactor").Value
                    Case "KVA"
                        eDLDKW = DR.Cells("DGVLoad").Value * DR.Cells("DGVPowerFactor").Value
                        eDLDKVA = DR.Cells("DGVLoad").Value
                    Case "KVAR"
                        eDLDKW = 0
                        eDLDKVA = 0
                    Case "HP"
                        eDLDKW = DR.Cells("DGVLoad").Value * 0.746
                        eDLDKVA = DR.Cells("DGVLoad").Value * 0.746 / DR.Cells("DGVPowerFactor").Value
                    Case "AMP"
                        eDLDKW = Math.Sqrt(3) * eDNominalSystemVoltage.Value * DR.Cells("DGVLoad").Value * DR.Cells("DGVPowerFactor").Value / 1000
                        eDLDKVA = eDLDKW / DR.Cells("DGVPowerFactor").Value
                End Select

                ' Connected load is kW × quantity. Demand also multiplies by the row's load factor
                ' and the panel's diversity factor, so 5.54 kW × 2 × 0.9 × 0.8 adds 7.98 kW.
                PConnectedLoadkW.Value = (eDLDKW * DR.Cells("DGVQuantity").Value) + PConnectedLoadkW.Value
                PDemandLoadkW.Value = (((eDLDKW * DR.Cells("DGVQuantity").Value) * DR.Cells("DGVLoadFactor").Value) * PDF.Value) + PDemandLoadkW.Value
                PDemandLoadkVA.Value = (((eDLDKVA * DR.Cells("DGVQuantity").Value) * DR.Cells("DGVLoadFactor").Value) * PDF.Value) + PDemandLoadkVA.Value
            Next
            ' Three-phase line current from the summed demand kVA: 100 kVA at 400 V gives
            ' 100000/(√3·400) ≈ 144.3 A.
            PDemandLoadAmp.Value = PDemandLoadkVA.Value * 1000 / (Math.Sqrt(3) * eDNominalSystemVoltage.Value)
            ' A zero or negative kVA total would make the kW/kVA ratio divide by zero or go
            ' negative, so the power factor is forced to 0 instead.
            If PDemandLoadkVA.Value <= 0 Then
                PDemandLoadPF.Value = 0
            Else
                PDemandLoadPF.Value = PDemandLoadkW.Value / PDemandLoadkVA.Value
            End If
            eDFlyoutFeeders.Show()
        End If
    End Sub
    ''' <summary>
    ''' Returns every node in pre-order, meaning each node comes before its descendants and siblings
    ''' follow them. eDMaxNodes starts at 1 and ends as the largest child count of any node; the
    ''' count of top-level nodes is not included.
    ''' </summary>
    Public Function eDGetChildren(ByVal eDCTreeview As eDControlTreeView.CTreeView) As List(Of eDControlTreeView.CTreeNode)
        eDGetChildren = New List(Of eDControlTreeView.CTreeNode)
        eDMaxNodes = 1
        For Each Node As eDControlTreeView.CTreeNode In eDCTreeview.Nodes
            eDGetChildren.Add(Node)
            eDGetAllChildren(Node, eDGetChildren)
        Next
    End Function
    ''' <summary>
    ''' Recursive depth-first step: it raises eDMaxNodes to this node's child count, then appends
    ''' each child followed by that child's whole subtree.
    ''' </summary>
    Public Sub eDGetAllChildren(ByVal eDParentNode As eDControlTreeView.CTreeNode, ByVal eDNodes As List(Of eDControlTreeView.CTreeNode))
        eDMaxNodes = Math.Max(eDParentNode.Nodes.Count, eDMaxNodes)
        For Each Node As eDControlTreeView.CTreeNode In eDParentNode.Nodes
            eDNodes.Add(Node)
            eDGetAllChildren(Node, eDNodes)
        Next
    End Sub
    Private Sub eDPreview_Click(sender As Object, e As EventArgs) Handles eDPreview.Click
        ' PaperSize is given in hundredths of an inch, so 827 × 1169 is A4, printed here in
        ' landscape with near-zero margins.
        eDPrintDocument.DefaultPageSettings.PaperSize = New PaperSize("A4", 827, 1169)
        eDPrintDocument.DefaultPageSettings.Landscape = True
        eDPrintDocument.DefaultPageSettings.Margins.Top = 0
        eDPrintDocument.DefaultPageSettings.Margins.Bottom = 0
        eDPrintDocument.DefaultPageSettings.Margins.Left = 5
        eDPrintDocument.DefaultPageSettings.Margins.Right = 5
        eDPrintPreviewDialog.Document = eDPrintDocument
        eDPrintPreviewDialog.ShowDialog()
    End Sub
    Private Sub eDPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles eDPrintDocument.PrintPage
        ' Captures the tree control at its current on-screen size and draws it at the top-left
        ' margin. HasMorePages is never set, so the document is always one page, and anything
        ' larger than the page is clipped.
        Dim Bitmap As New Bitmap(eDCTV.Width, eDCTV.Height)
        eDCTV.DrawToBitmap(Bitmap, New Rectangle(0, 0, eDCTV.Width, eDCTV.Height))
        e.Graphics.DrawImage(Bitmap, e.MarginBounds.Left, e.MarginBounds.Top)
    End Sub
    ''' <summary>
    ''' Both the panel and feeder tables must have these header columns, because Save applies this
    ''' routine to every row of each table.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = TransformerIDT.Text
        eDRow("Remarks") = RemarksT.Text
    End Sub
    ''' <summary>
    ''' Reads the header back from a stored row, but it does not restore the version fields.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        TransformerIDT.Text = eDRow("Equipment ID")
        RemarksT.Text = eDRow("Remarks")
    End Sub
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' Remarks is the only header field left out of the required-input check.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details",
                                     {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, TransformerIDT}) = False Then Exit Sub
        ' The ID is uppercased before the duplicate lookup and the save, so the stored IDs and the
        ' grid show it in uppercase.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so that the ID stays a valid string literal inside the Select
        ' and RowFilter expressions.
        If dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?",
                              MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                              False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) =
                    Windows.Forms.DialogResult.Yes Then

                ' On overwrite, all stored panel rows and all feeder rows for this ID are deleted
                ' first, so the import below replaces the design rather than mixing old and new
                ' rows.
                eDDataView = New DataView(dradaRioProjectToolsDataSet.Tables("Transformer Sizing"))
                eDDataView.RowFilter = "[Design ID] ='" & DesignIDT.Text.Replace("'", "''") & "'"
                For Each R As DataRowView In eDDataView
                    R.Delete()
                Next

                eDDataView = New DataView(dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data"))
                eDDataView.RowFilter = "[Design ID] ='" & DesignIDT.Text.Replace("'", "''") & "'"
                For Each R As DataRowView In eDDataView
                    R.Delete()
                Next
            Else
                Exit Sub
            End If
        End If

        ' The header is stamped before importing, so the copies placed in the project dataset
        ' carry the Design ID that later filters and Open rely on.
        For Rc = 0 To eDPanelDataTable.Rows.Count - 1
            eDSaveProjectParameters(eDPanelDataTable.Rows(Rc))
        Next

        For Rc = 0 To eDFeederDataTable.Rows.Count - 1
            eDSaveProjectParameters(eDFeederDataTable.Rows(Rc))
        Next

        For Each R As DataRow In eDPanelDataTable.Rows
            dradaRioProjectToolsDataSet.Tables("Transformer Sizing").ImportRow(R)
        Next

        For Each R As DataRow In eDFeederDataTable.Rows
            dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").ImportRow(R)
        Next

        TextExtra = ""
        ' Tag is set to "Data Modified" to flag that the form's stored data has changed.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!",
                       MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                       False, Nothing, Nothing, MessageBoxIcon.None)
        ' Rebuilds the saved-calculation list so that a new or overwritten design shows up at
        ' once.
        eDProjectCalculationRetrieve()

    End Sub
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        ' ToTable(True, …) keeps only distinct combinations of the four columns. Since Save stamps
        ' the same values onto every row of a design, each design appears once.
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").
            DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For R As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The row headers show 1-based numbering.
            SavedDataGridT.Rows(R).HeaderCell.Value = Convert.ToString(R + 1)
            SavedDataGridT.Rows(R).Height = 20
            SavedDataGridT.Rows(R).Cells("ProjectName").Value = eDDataTable.Rows(R)("Project Name")
            SavedDataGridT.Rows(R).Cells("DesignID").Value = eDDataTable.Rows(R)("Design ID")
            SavedDataGridT.Rows(R).Cells("RevisionNo").Value = eDDataTable.Rows(R)("Revision No")
            SavedDataGridT.Rows(R).Cells("RevisionDate").Value = eDDataTable.Rows(R)("Revision Date")
        Next
    End Sub
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' Only the presence of a selection is checked; the design that gets loaded is taken from
        ' CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!",
                           MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                           False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' Only an explicit No cancels; any other dialog result goes on to replace the open
        ' diagram.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Open New Project?",
                          MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                          False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then Exit Sub
        eDCreateNewDiagram()

        eDPanelDataTable.Rows.Clear()
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        For Each R As DataRow In dradaRioRecordRow
            ' Rows.Add(ItemArray) copies values by column position, so the working tables need the
            ' same column order as the stored tables.
            eDPanelDataTable.Rows.Add(R.ItemArray)
        Next
        ' The header is read from the first matching row, so the selected ID must have at least
        ' one stored panel row.
        eDOpenProjectParameters(dradaRioRecordRow(0))

        eDFeederDataTable.Rows.Clear()
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        For Each R As DataRow In dradaRioRecordRow
            eDFeederDataTable.Rows.Add(R.ItemArray)
        Next

        ' With only the root row there is nothing to rebuild, and the tabs are not re-enabled.
        If eDPanelDataTable.Rows.Count < 2 Then Exit Sub
        eDCTV.Nodes(0).IsSelected = True

        ' Row 0 is skipped as the root. Each later row's parent must already be in the tree when
        ' Find searches for it by name, so parents must come before their children in the stored
        ' order; rows whose parent is not found are skipped.
        For R As Integer = 1 To eDPanelDataTable.Rows.Count - 1
            eDNode = eDCTV.Nodes.Find(eDPanelDataTable.Rows(R)("Panel Parent Name"), True)

            If eDNode.Count > 0 Then

                eDPanelT = New eDDevicePanel(CStr(eDPanelDataTable.Rows(R)("Panel Name")))
                eDNode(0).Nodes.Add(New eDControlTreeView.CTreeNode(CStr(eDPanelDataTable.Rows(R)("Panel Name")), eDPanelT))

                eDLabelCreate(eDPanelDataTable.Rows(R)("Panel Name"), eDPanelT.Left, eDPanelT.Top)

                ' Recomputes the largest child count after each insert. The left padding is then
                ' reduced from its current value each time, so the shifts add up: for example,
                ' 1000 less 50 for a maximum of 1, then less 100 for a maximum of 2, leaves 850.
                eDGetChildren(eDCTV)
                eDCTV.Padding = New Padding(eDCTV.Padding.Left - ((eDMaxNodes / 2) * 100), 0, 50, 50)
            End If

        Next

        ' Shows the first tab and enables the results and saved tabs once the tree has been
        ' rebuilt.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
    End Sub
End Class
