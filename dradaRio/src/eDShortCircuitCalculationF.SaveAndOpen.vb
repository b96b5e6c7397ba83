' Saves and reloads short circuit designs as rows of the "Distribution Network Short Circuit
' Calculations" table, with one row per network element and the project fields repeated on each
' row. Saving checks the project fields, offers to delete existing rows with the same Design ID,
' then adds one row per tree node and fills it through eDSaveProjectParameters. Opening clears the
' drawing, tree model and type counters, then replays the chosen design's rows through
' eDOpenProjectParameters. That method rebuilds each element's shape, link line and tree node, so
' a parent's row has to come before its children's rows.
Imports System.Drawing.Drawing2D
Imports DevComponents.DotNetBar
Imports eDGridView
Imports unvell.ReoGrid
Imports eDCrypt
Imports eDElementPropertyDialog
Imports Telerik.WinControls
Imports Newtonsoft.Json
Imports Crainiate.Diagramming
Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Global Variables Defined Here : "
#End Region


#Region "Project Tab Data Grid Functions and Routines : "
    ''' <summary>
    ''' Rebuilds one element from a saved row. Every row rewrites the project fields, so the last
    ''' row replayed sets what they show. The "Source" row becomes the fixed root shape, and any
    ''' other row is linked to the shape of its "Element Parent".
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        NetworkIDT.Text = eDRow("Network ID")
        RemarksT.Text = eDRow("Remarks")

        BaseMVAT.Value = eDRow("Base MVA")
        BasekVT.Text = eDRow("Base Voltage")
        SourceSCLevelT.Value = eDRow("Source Fault Level")
        UnitT.Text = eDRow("Source Fault Level Unit")
        SourceRatedVoltageT.Value = eDRow("Source Rated Voltage")

        ' Setting the minimum and maximum size equal to Size, together with AllowMove False, keeps
        ' the root shape fixed in size and position.
        If eDRow("Element Name") = "Source" Then
            eDElementShape = New Crainiate.Diagramming.Shape()
            eDElementShape.Size = New Drawing.Size(30, 50)
            eDElementShape.Location = New PointF(eDRow("Element Left"), eDRow("Element Top"))
            eDElementShape.AllowMove = False
            eDElementShape.MaximumSize = eDElementShape.Size
            eDElementShape.MinimumSize = eDElementShape.Size
            eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Grid Power.ico"))
            eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)

            ' The shape is keyed by the literal "Source", the name that first-level children give
            ' as their "Element Parent"; the root element goes straight into eDTreeModel as a
            ' top-level node.
            eDModel.Shapes.Add("Source", eDElementShape)
            eDTreeModel.Nodes.Add(New eDElements(eDRow("Element ID"), eDRow("Element Type"), eDRow("Element Name"), eDRow("Element Rating"), eDRow("Element Voltage Rating"), eDRow("Element Nominal System Voltage"), eDRow("Element Quantity"), eDRow("Element Length"), eDRow("Element Impedance (Ohm)"), eDRow("Element Impedance (pu)"), eDRow("Element SC Rating (MVAsc)"), eDRow("Element SC Rating (kAsc)"), eDRow("Element Database Reference"), Nothing, Nothing))
        Else
            eDElementShape = New Crainiate.Diagramming.Shape
            eDElementLinkTree = New Crainiate.Diagramming.TreeLine
            eDElementShape.Size = New Drawing.Size(30, 50)
            eDElementShape.MaximumSize = eDElementShape.Size
            eDElementShape.MinimumSize = eDElementShape.Size
            eDElementShape.Location = New PointF(eDRow("Element Left"), eDRow("Element Top"))
            ' The line starts at the parent shape looked up by name, so the parent's row must have
            ' been replayed before this one.
            eDElementLinkTree.AddStart(eDModel.Shapes(eDRow("Element Parent")))

            ' A linear search for the tree node whose element name equals the parent name. If no
            ' node matches, SelectedNode keeps its earlier value and the child is added under that
            ' node.
            For eDCounter = 0 To eDSLDTree.AllNodes.Count - 1
                eDCurrentElement = eDSLDTree.AllNodes.ElementAtOrDefault(eDCounter).Tag
                If eDRow("Element Parent") = eDCurrentElement.eDElementName Then
                    eDSLDTree.SelectedNode = eDSLDTree.AllNodes.ElementAtOrDefault(eDCounter)
                    Exit For
                End If
            Next

            ' The new element becomes a child of the parent element's Nodes collection, which
            ' places it under the parent in the tree.
            eDCurrentElement = eDSLDTree.SelectedNode.Tag
            eDCurrentElement.Nodes.Add(New eDElements(eDRow("Element ID"), eDRow("Element Type"), eDRow("Element Name"), eDRow("Element Rating"), eDRow("Element Voltage Rating"), eDRow("Element Nominal System Voltage"), eDRow("Element Quantity"), eDRow("Element Length"), eDRow("Element Impedance (Ohm)"), eDRow("Element Impedance (pu)"), eDRow("Element SC Rating (MVAsc)"), eDRow("Element SC Rating (kAsc)"), eDRow("Element Database Reference"), Nothing, Nothing))

            ' Shapes are keyed by element name, so names must be unique within a design; the line
            ' then ends on this new shape.
            eDModel.Shapes.Add(eDRow("Element Name"), eDElementShape)
            eDElementLinkTree.AddEnd(eDModel.Shapes(eDRow("Element Name")))

            ' Both the shape and its line store the parent name in Tag and show the element's own
            ' name as their tooltip.
            eDElementShape.Tag = eDRow("Element Parent")
            eDElementShape.Tooltip = eDRow("Element Name")

            eDElementLinkTree.Tag = eDRow("Element Parent")
            eDElementLinkTree.Tooltip = eDRow("Element Name")

            eDModel.Lines.Add(eDElementLinkTree)

            ' Expanding after each addition keeps the new node visible in the tree.
            eDSLDTree.ExpandAll()
            eDSLDTree.Refresh()

            ' Picks the icon by element type and increments that type's counter. After OpenB
            ' resets the counters to 1, loading two transformers leaves eDTRCount at 3. A type
            ' outside these six cases gets no image and changes no counter.
            Select Case eDRow("Element Type")
                Case Is = "LV Cable"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDCableLVCount += 1

                Case Is = "MV Cable"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDCableMVCount += 1

                Case Is = "Transformer"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Transformer.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDTRCount += 1

                Case Is = "Busbar"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Busbar.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDBusbarCount += 1

                Case Is = "Overhead Conductor"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Transmission Line.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDOHCCount += 1

                Case Is = "EHV Cable"
                    eDElementShape.Image = New Crainiate.Diagramming.Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New System.Drawing.PointF(0, 5)
                    eDCableEHVCount += 1
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Fills the saved-design grid from a distinct projection of four project columns. A design
    ''' with five element rows therefore shows once, unless its rows differ in one of those columns.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()

        eDDataTable = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For eDCounter As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The header cell shows a 1-based row number.
            SavedDataGridT.Rows.Item(eDCounter).HeaderCell.Value = Convert.ToString(eDCounter + 1)
            SavedDataGridT.Rows(eDCounter).Height = 20

            SavedDataGridT.Rows.Item(eDCounter).Cells("ProjectName").Value = eDDataTable.Rows(eDCounter).Item("Project Name")
            SavedDataGridT.Rows.Item(eDCounter).Cells("DesignID").Value = eDDataTable.Rows(eDCounter).Item("Design ID")
            SavedDataGridT.Rows.Item(eDCounter).Cells("RevisionNo").Value = eDDataTable.Rows(eDCounter).Item("Revision No")
            SavedDataGridT.Rows.Item(eDCounter).Cells("RevisionDate").Value = eDDataTable.Rows(eDCounter).Item("Revision Date")
        Next eDCounter
    End Sub
#End Region


#Region "Project Parameters And Data Save/Open Routines and Functions Here : "
    Private Sub SaveB_Click(sender As System.Object, e As System.EventArgs) Handles SaveB.Click
        ' Nothing is saved unless all six project fields pass the validity check.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, NetworkIDT) Then
            Exit Sub
        End If

        ' Upper-casing happens before the lookup, so the Design ID is both checked and saved in
        ' upper case.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes are doubled so that an ID containing an apostrophe still forms a valid
        ' filter literal.
        If dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")

                ' The old rows are deleted only after the user confirms. Answering No leaves the
                ' table untouched and ends the save.
                For eDCounter As Integer = 0 To dradaRioRecordRow.Count - 1
                    dradaRioRecordRow(eDCounter).Delete()
                Next eDCounter
            Else
                Exit Sub
            End If
        End If

        ' Adds one new row per node in AllNodes order, which is the order Open later replays.
        ' eDCurrentElement is set to the node's element just before eDSaveProjectParameters fills
        ' the new row.
        For eDCounter As Integer = 0 To eDSLDTree.AllNodes.Count - 1
            eDCurrentElement = eDSLDTree.AllNodes.ElementAtOrDefault(eDCounter).Tag
            ' Rows.Add with no values appends an empty row, which is wrapped in a one-element
            ' array to fit dradaRioRecordRow.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0))
        Next eDCounter

        ' Clears the extra title text and marks the form's Tag as "Data Modified".
        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' Rebuilds the grid so that the new or overwritten design is listed.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As System.Object, e As System.EventArgs) Handles OpenB.Click
        ' The drawing and tree are cleared only after a saved row has been selected.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        eDSLDDrg.Clear()
        eDModel = New Crainiate.Diagramming.Model()
        ' eDModel is pointed at the drawing's own model, so the shapes and lines that
        ' eDOpenProjectParameters adds appear in eDSLDDrg.
        eDModel = eDSLDDrg.Model
        eDSLDDrg.Model.Elements.SetModifiable(True)
        eDSLDDrg.Model.Elements.Clear()
        eDSLDDrg.Refresh()
        eDTreeModel.Nodes.Clear()

        ' The counters restart at 1, and each loaded element of a type increments that type's
        ' counter.
        eDCableMVCount = 1
        eDCableLVCount = 1
        eDOHCCount = 1
        eDBusbarCount = 1
        eDTRCount = 1
        eDCableEHVCount = 1

        ' Gets every element row of the chosen Design ID, with quotes escaped as in the save path,
        ' and replays the rows in table order.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        For eDCounter As Integer = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(eDCounter))
        Next eDCounter

        eDSLDDrg.Refresh()
        eDSLDTree.Refresh()

        ' Shows the first tab and enables the Saved and Results tabs once a design is loaded.
        eDTabControl.SelectedIndex = 0

        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub
#End Region

End Class
