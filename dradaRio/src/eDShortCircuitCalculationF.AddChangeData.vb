' Handles the pop-up that adds or changes an element of the network tree. Its confirm button
' checks the entered values, then either writes them into the element behind the selected tree
' node or creates a new child element with a matching diagram shape and connecting line. eDString
' picks the input set: "Transformer" uses the PTR controls and every other kind uses the PC
' controls. The pop-up's caption picks the mode, and a new element takes its values from the
' eDClass fields and hangs under eDCurrentElement, so both must be set before the button is
' pressed. Two more handlers send menu clicks and tree double-clicks into the shared change
' routine.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports eDControlTreeView
Imports eDTreeColumnView.Controls.Tree
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    '__________________________________________________________________________________________________________________________________
    'THIS IS THE PART OF CODE FOR CHANGE DATA
    '__________________________________________________________________________________________________________________________________
#Region "Adding Custom Data"

    ''' <summary>
    ''' Runs in three stages: validation, an optional custom-data calculation, then edit or add. A
    ''' failed check shows an error dialog and returns before the tree or diagram is touched.
    ''' </summary>
    Private Sub eDAddChangeDataB_Click(sender As System.Object, e As System.EventArgs) Handles eDAddChangeDataB.Click
        If eDString = "Transformer" Then
            ' The check fails when any text box is empty or any numeric field is zero or negative;
            ' VB's Or evaluates every operand, so all controls are read even after one has failed.
            If PTRQtyT.Text = "" Or PTRSystemVoltageT.Value <= 0 Or PTRPrimaryVoltageT.Text = "" Or PTRSecondaryVoltageT.Value <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Incomplete Data!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Enter All Details", Nothing, MessageBoxIcon.Error)
                Return
            End If
            ' Second set, covering rating, impedances and short-circuit results, under the same
            ' empty-or-non-positive rule.
            If PTRRatingT.Text = "" Or PTRImpedanceOhmT.Value <= 0 Or PTRImpedancePUT.Text = "" Or PTRMVAscT.Value <= 0 Or PTRkAscT.Value <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Incomplete Data!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Enter All Details", Nothing, MessageBoxIcon.Error)
                Return
            End If
            ' A PID of -99 is treated as custom data. The user must confirm, and any answer other
            ' than No runs the custom-data calculation with the same sender and event args before
            ' the save continues.
            If PTRPIDT.Value = -99 Then
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Are You Sure You Want To Add Custom Data...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then Return
                eDCalculateCustomDataB_Click(sender, e)
            End If
        Else
            ' Same rule for every non-transformer kind, except that length must also be positive
            ' here, whereas a transformer edit stores length 0.
            If PCQtyT.Text = "" Or PCSystemVoltageT.Value <= 0 Or PCRatedVoltageT.Text = "" Or PCLengthT.Value <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Incomplete Data!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Enter All Details", Nothing, MessageBoxIcon.Error)
                Return
            End If
            If PCRatingT.Text = "" Or PCImpedanceOhmT.Value <= 0 Or PCImpedancePUT.Text = "" Or PCMVAscT.Value <= 0 Or PCkAscT.Value <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Incomplete Data!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Enter All Details", Nothing, MessageBoxIcon.Error)
                Return
            End If
            ' Mirrors the transformer path: custom data needs confirmation and then the
            ' calculation runs first.
            If PCPIDT.Value = -99 Then
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Are You Sure You Want To Add Custom Data...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then Return
                eDCalculateCustomDataB_Click(sender, e)
            End If
        End If
        ' Any caption containing "Change" (case-sensitive) edits the selected node in place; any
        ' other caption adds a new child under eDCurrentElement.
        If eDPopUpForm.Text.Contains("Change") = True Then
            ' eDCurrentElement is re-pointed at the selected node's element, so the assignments
            ' below change that object directly; the node's Tag must hold an eDElements or the
            ' cast throws.
            eDCurrentElement = CType(eDSLDTree.SelectedNode.Tag, eDElements)
            If eDString = "Transformer" Then
                eDCurrentElement.eDElementPID = PTRPIDT.Value
                eDCurrentElement.eDElementQty = CInt(PTRQtyT.Text)
                eDCurrentElement.eDElementNominalSystemVoltage = PTRSystemVoltageT.Value
                eDCurrentElement.eDElementRatedVoltage = PTRPrimaryVoltageT.Text
                ' Transformers have no length, so it is reset to 0 instead of keeping an earlier
                ' value.
                eDCurrentElement.eDElementLength = 0
                eDCurrentElement.eDElementRating = PTRRatingT.Text
                eDCurrentElement.eDElementImpedanceOhm = PTRImpedanceOhmT.Value
                ' Per-unit impedance, MVAsc and kAsc are stored rounded to two decimals, while the
                ' ohmic impedance is kept as entered; for example 4.567 becomes 4.57.
                eDCurrentElement.eDElementImpedancePU = Math.Round(PTRImpedancePUT.Value, 2)
                eDCurrentElement.eDElementMVAsc = Math.Round(PTRMVAscT.Value, 2)
                eDCurrentElement.eDElementkASC = Math.Round(PTRkAscT.Value, 2)
            Else
                eDCurrentElement.eDElementPID = PCPIDT.Value
                eDCurrentElement.eDElementQty = CInt(PCQtyT.Text)
                eDCurrentElement.eDElementNominalSystemVoltage = PCSystemVoltageT.Value
                eDCurrentElement.eDElementRatedVoltage = PCRatedVoltageT.Text
                eDCurrentElement.eDElementLength = PCLengthT.Value
                eDCurrentElement.eDElementRating = PCRatingT.Text
                eDCurrentElement.eDElementImpedanceOhm = PCImpedanceOhmT.Value
                eDCurrentElement.eDElementImpedancePU = Math.Round(PCImpedancePUT.Value, 2)
                eDCurrentElement.eDElementMVAsc = Math.Round(PCMVAscT.Value, 2)
                eDCurrentElement.eDElementkASC = Math.Round(PCkAscT.Value, 2)
            End If
            ' Expanding and refreshing the tree makes it redraw with the edited values once the
            ' pop-up is hidden.
            eDSLDTree.ExpandAll()
            eDPopUpForm.Hide()
            eDSLDTree.Refresh()
        Else

            ' Add mode builds a new diagram shape and a line from the parent's shape to it, then
            ' registers both under a kind-specific key below.
            eDElementLinkTree = New TreeLine
            eDElementShape = New Shape
            ' Setting the minimum and maximum to the same size locks the shape at 30 by 50.
            eDElementShape.Size = New Size(30, 50)
            eDElementShape.MaximumSize = eDElementShape.Size
            eDElementShape.MinimumSize = eDElementShape.Size
            ' The line starts at the parent's shape, looked up by eDCurrentElement's name, so that
            ' name must already be a key in eDModel.Shapes.
            eDElementLinkTree.AddStart(eDModel.Shapes(eDCurrentElement.eDElementName))
            ' Default spot when the selected node has no children: X 50, 100 units below the
            ' parent shape.
            eDElementShape.Location = New PointF(50, eDModel.Shapes(eDCurrentElement.eDElementName).Y + 100)
            ' Each pass overwrites the location, so only the last child counts: the new shape sits
            ' 50 to its right at the same height. A parent at Y 200 with no children gives (50,
            ' 300); children at X 80 and X 130, both at Y 300, give (180, 300).
            For x As Integer = 0 To eDSLDTree.SelectedNode.Children.Count - 1
                eDChildElement = CType(eDSLDTree.SelectedNode.Children.Item(x).Tag, eDElements)
                eDElementShape.Location = New PointF(eDModel.Shapes(eDChildElement.eDElementName).X + 50, eDModel.Shapes(eDChildElement.eDElementName).Y)
            Next
            ' Every case follows one pattern: register the shape under prefix plus counter, attach
            ' the icon, end the line there, add the new eDElements node under the parent, then add
            ' the line and bump the counter. An eDString that matches no case leaves the shape and
            ' line unused.
            Select Case eDString
                Case "LV Cable"
                    ' The key joins the prefix and the current counter, so eDCableLVCount = 3
                    ' gives "Cable LV3"; the same string becomes the element name and the tooltip.
                    eDModel.Shapes.Add("Cable LV" & eDCableLVCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Cable LV" & eDCableLVCount))
                    ' The node's values come from the eDClass fields, not from the pop-up
                    ' controls; MVAsc and kAsc are rounded to two decimals as in change mode.
                    eDCurrentElement.Nodes.Add(New eDElements("Cable LV", "LV Cable", "Cable LV" & eDCableLVCount, eDClassRating, eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    ' The shape and the line are tagged with the parent's element name, while
                    ' their tooltips carry the new element's key.
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Cable LV" & eDCableLVCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Cable LV" & eDCableLVCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    ' The counter is raised only after its value has been used, so the next LV
                    ' cable gets the next number.
                    eDCableLVCount += 1
                Case "MV Cable"
                    eDModel.Shapes.Add("Cable MV" & eDCableMVCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Cable MV" & eDCableMVCount))
                    eDCurrentElement.Nodes.Add(New eDElements("Cable MV", "MV Cable", "Cable MV" & eDCableMVCount, eDClassRating, eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Cable MV" & eDCableMVCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Cable MV" & eDCableMVCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    eDCableMVCount += 1
                Case "Transformer"
                    eDModel.Shapes.Add("Transformer" & eDTRCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Transformer.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Transformer" & eDTRCount))
                    ' Only transformers get " kVA" appended to the rating text.
                    eDCurrentElement.Nodes.Add(New eDElements("Transformer", "Transformer", "Transformer" & eDTRCount, eDClassRating & " kVA", eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Transformer" & eDTRCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Transformer" & eDTRCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    eDTRCount += 1
                Case "Busbar"
                    eDModel.Shapes.Add("Busbar" & eDBusbarCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Busbar.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Busbar" & eDBusbarCount))
                    eDCurrentElement.Nodes.Add(New eDElements("Busbar", "Busbar", "Busbar" & eDBusbarCount, eDClassRating, eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Busbar" & eDBusbarCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Busbar" & eDBusbarCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    eDBusbarCount += 1
                Case "Overhead Conductor"
                    eDModel.Shapes.Add("Overhead Conductor" & eDOHCCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Transmission Line.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Overhead Conductor" & eDOHCCount))
                    eDCurrentElement.Nodes.Add(New eDElements("Overhead Conductor", "Overhead Conductor", "Overhead Conductor" & eDOHCCount, eDClassRating, eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Overhead Conductor" & eDOHCCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Overhead Conductor" & eDOHCCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    eDOHCCount += 1
                ' EHV cables reuse the cable icon of the LV and MV cases but keep their own prefix
                ' and counter.
                Case "EHV Cable"
                    eDModel.Shapes.Add("Cable EHV" & eDCableEHVCount, eDElementShape)
                    eDElementShape.Image = New Image(eDImageList.Images("Cable.ico"))
                    eDElementShape.Image.Location = New PointF(0, 5)
                    eDElementLinkTree.AddEnd(eDModel.Shapes("Cable EHV" & eDCableEHVCount))
                    eDCurrentElement.Nodes.Add(New eDElements("Cable EHV", "EHV Cable", "Cable EHV" & eDCableEHVCount, eDClassRating, eDClassRatedVoltage, eDClassSystemVoltage, CInt(eDClassQty), eDClassLength, eDClassImpOhm, eDClassImpPU, Math.Round(eDClassMVAsc, 2), Math.Round(eDClasskAsc, 2), eDClassPID, eDInBus, eDOutBus))
                    eDElementShape.Tag = eDCurrentElement.eDElementName
                    eDElementShape.Tooltip = "Cable EHV" & eDCableEHVCount
                    eDElementLinkTree.Tag = eDCurrentElement.eDElementName
                    eDElementLinkTree.Tooltip = "Cable EHV" & eDCableEHVCount
                    eDModel.Lines.Add(eDElementLinkTree)
                    eDCableEHVCount += 1
            End Select
            ' Unlike change mode, the tree is expanded without an explicit Refresh before the
            ' pop-up hides.
            eDSLDTree.ExpandAll()
            eDPopUpForm.Hide()
        End If
    End Sub

#End Region

#Region "Change Element"

    ''' <summary>
    ''' The change button and ChangeElementBS share this handler and reach the same routine as a
    ''' double-click on a tree node.
    ''' </summary>
    Private Sub eDKChangeElement_Click(sender As System.Object, e As System.EventArgs) Handles eDKChangeElement.Click, ChangeElementBS.Click
        eDElementChangeData()
    End Sub

    ''' <summary>
    ''' A double-click on any node opens the change routine; choosing which element gets edited is
    ''' left to eDElementChangeData.
    ''' </summary>
    Private Sub eDSLDTree_NodeMouseDoubleClick(sender As Object, e As eDTreeColumnView.Controls.Tree.TreeNodeAdvMouseEventArgs) Handles eDSLDTree.NodeMouseDoubleClick
        eDElementChangeData()
    End Sub

#End Region
End Class
