' Sets up the structure member estimation form and keeps track of whether its inputs have been
' edited. On load it chooses toolbar and tab captions from settings on the main form, fills the
' header fields, retrieves saved data and applies default material, density, shape and designation
' values. Only after that does it clear the change markers and attach edit handlers to the input
' controls, so the load-time values do not count as edits. Each later edit sets TextExtra to "*",
' and FormClosing reads TextExtra and Tag to decide whether to ask before closing. Shape and
' material selections refill the designation list or the density, then call Calculate.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Actions
Imports unvell.ReoGrid.IO.OpenXML
Imports Newtonsoft.Json
Imports Telerik.WinControls.UI

Partial Public Class eDCostCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDCostCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Structure Member Estimation [Cable Tray, Supports, Earthing etc] (" & dradaRioProjectName & ")"

        ' *** Krypton ToolBar Visibaility Options
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            ' When the main form's AccessibleName is "Tools ShortCut", the Saved and Retrieve tabs
            ' are hidden and the direct save button is shown instead; any other value gives the
            ' opposite arrangement.
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False

        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True

        End If

        ' *** Tabs Load
        eDTabControl.SelectedIndex = 0


        ' *** TextBoxes Display
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' ** Retrieve Saved Data
        eDProjectCalculationRetrieve()

        ' *** Input Tab SmallImage & Title
        If eDMainF.eDTabControlTextT.Text = "Icon" Then

            ' *** to Remove title
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            ' *** To Add small Icon
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then

            ' *** Tab Title Back
            InputTabT.Text = InputTabT.ToolTipBody
            ' In Text mode the captions come back from each tab's ToolTipBody, so that tooltip
            ' text also serves as the caption.
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody

            ' *** To Remove Small Icon
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing

        End If

        ' *** DataGridView Custom Settings
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' *** Disble Saved Data Tab on Opening
        SavedTabT.Enabled = False

        ' *** Enable/Disable Super Tootip
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        dradaRioLibraryTableClearFilter()

        ' Attached at run time, so this handler runs after each row of eMemberDataGrid is painted.
        AddHandler eMemberDataGrid.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo


        MaterialT.SelectedIndex = 0
        ' Set directly because SelectionChangeCommitted is not raised by code, so the material
        ' handler will not supply it; 7850 is the value that handler uses for STEEL.
        DensityT.Value = 7850
        ' If this changes the shape, SelectedValueChanged fires, refills DesignationT and calls
        ' Calculate before the designation index below is set.
        ShapeT.SelectedIndex = 0
        DesignationT.SelectedIndex = 0

        ' *** Form Changed Var Clear
        Me.Tag = ""
        ' Cleared after the defaults above and before the handlers are attached, so closing the
        ' form without any edit reports "Not Modified".
        Me.TextExtra = ""

        ' *** Handle Form Changed Event
        eDFormChangedEvents()

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' The tooltips are enabled only while the button reports Unchecked, so a checked button
        ' means tooltips are off.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' The help topic is the form's Name plus ".htm"; for example, a form named
        ' eDCostCalculationF opens eDCostCalculationF.htm inside the support CHM.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar() = Chr(Keys.Escape) Then
            ' Close raises FormClosing, so the unsaved-changes prompt still applies.
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        ' ResultB is shown only on the Input tab; a page with any name not listed here leaves its
        ' visibility as it was.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If

    End Sub

    Private Sub eDCostCalculationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim closebutton As DialogResult
        ' A "*" means an edit went through eDFormChanged. Answering Yes lets the form close with
        ' Tag "Close Without Saving"; any other answer cancels the close and sets Tag "Wait for
        ' Saving". With no "*", a Tag of "Data Modified" becomes "Modified" and anything else
        ' becomes "Not Modified", so Tag reports the outcome after the form closes.
        If Me.TextExtra = "*" Then ' ***   
            closebutton = dradaRioTaskDLG(dradaRioErrorMsgHeader(4), _
                                                         "Close Calculation Window Without Saving?", _
                                                         MessageBoxIcon.Question, "NoOk", "Yes", "No", _
                                                         "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                                                         "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, _
                                                         MessageBoxIcon.None)
            If closebutton = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                ' *** Do not close
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If

        Else ' ***
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles DesignationT.DropDown, ShapeT.DropDown, MaterialT.DropDown
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Scrollbar width is added only when there are more items than MaxDropDownItems, because a
        ' scrollbar appears only then.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        Dim i As Integer
        For i = 0 To dradaRioComboBox.Items.Count - 1
            ' The widest item wins, and the width never drops below the current DropDownWidth; for
            ' example, with a current width of 120, a widest text of 140 and a scrollbar of 17,
            ' the result is 157.
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next i
        ' A new Graphics is created on each drop-down, so it is released here after measuring.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub


    Private Sub eDFormChangedEvents()

        ' *** Textbox Events 
        Dim eDFormChangedControlList As List(Of Control)
        ' Only controls under InputTabT are tracked, and each listed type is hooked to the event
        ' that signals a value change. Combo boxes use SelectionChangeCommitted, which fires on a
        ' user's selection but not when code sets the index. Control types not listed here never
        ' mark the form as changed.
        eDFormChangedControlList = dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
        For Each eDFormChangedItem As Control In eDFormChangedControlList
            If TypeOf eDFormChangedItem Is CheckBox Then
                AddHandler CType(eDFormChangedItem, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormChangedItem Is RadioButton Then
                AddHandler CType(eDFormChangedItem, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormChangedItem Is TextBox Then
                AddHandler CType(eDFormChangedItem, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormChangedItem Is DoubleInput Then
                AddHandler CType(eDFormChangedItem, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormChangedItem Is ComboBoxEx Then
                AddHandler CType(eDFormChangedItem, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        ' Any tracked edit shows ResultB again, marks the form unsaved and disables the Saved tab.
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

    Private Sub ShapeT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShapeT.SelectedValueChanged
        ' The list is cleared first so it holds only the current shape's designations; a shape not
        ' handled below leaves it empty.
        DesignationT.Items.Clear()
        If ShapeT.Text = "ANGLE" Then
            dradaRioGetDistinctTableColumnData(DesignationT, dradaRioLibraryDataSet.Tables("Structure-Angle"), "Designation")
        End If
        If ShapeT.Text = "BEAM" Then
            dradaRioGetDistinctTableColumnData(DesignationT, dradaRioLibraryDataSet.Tables("Structure-Beam"), "Designation")
        End If
        If ShapeT.Text = "CHANNEL" Then
            dradaRioGetDistinctTableColumnData(DesignationT, dradaRioLibraryDataSet.Tables("Structure-Channel"), "Designation")
        End If

        If ShapeT.Text = "STRIP" Or ShapeT.Text = "WIRE" Or ShapeT.Text = "ROD" Then
            ' The three earthing shapes share one table filtered by Conductor Shape. The row count
            ' is checked first because CopyToDataTable throws when there are no rows; an empty
            ' result shows an error dialog instead.
            If dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & ShapeT.Text & "'").Length > 0 Then
                dradaRioGetDistinctTableColumnData(DesignationT, dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & ShapeT.Text & "'").CopyToDataTable(), "Conductor size")
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Library Data Not Available!!! ", MessageBoxIcon.Error, _
                               "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                               "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Error)
            End If
        End If
        ' Selected only when the list just filled holds at least one designation.
        If DesignationT.Items.Count > 0 Then DesignationT.SelectedIndex = 0
        ' Calculate runs even when no designation could be loaded.
        Calculate()
    End Sub


    Private Sub MaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles MaterialT.SelectionChangeCommitted
        ' Material text other than these three leaves the density at its current value before
        ' recalculating.
        Select Case MaterialT.Text
            Case "STEEL"
                DensityT.Value = 7850
            Case "AL"
                DensityT.Value = 2710
            Case "CU"
                DensityT.Value = 8940
        End Select
        Calculate()
    End Sub


End Class
