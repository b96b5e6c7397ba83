' Handles the form-level events of the earthing network calculation window. On load it sets up
' tabs, captions, combo boxes and grids from the library dataset, and it also handles help,
' Escape-to-close, tab switching, shape-to-size filtering and close confirmation. Load hooks the
' input-tab controls to eDFormChanged, which marks unsaved edits by setting TextExtra to "*".
' FormClosing reads that flag and Tag to decide whether to prompt and which status to leave in
' Tag. Size combos depend on the shape combos, and every filter overwrites the shared
' dradaRioRecordRow, so a shape must be selected before its size handler runs.
#Region " Option Statements "

Option Explicit On
Option Infer On

#End Region

#Region " Imports Statements "

Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System.Drawing.Printing
Imports System.Xml
Imports DevComponents
Imports System.Drawing
Imports eDCrypt
Imports System.Runtime.InteropServices

#End Region

Partial Public Class eDEarthingNetworkCalculationF
    Inherits KryptonForm

#Region " Dialog Form Objects "

#End Region

#Region " Form Load "

    Private Sub eDEarthingNetworkCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The window caption carries the current project name so several calculation windows can
        ' be told apart.
        Text = "dradaRio - Earthing Network Calculations (IS 3043:2018) (" + dradaRioProjectName & ")"

        ' The main form's AccessibleName acts as a mode flag. In "Tools ShortCut" mode the saved
        ' and retrieve tabs are hidden and a direct save button is shown instead.
        If dradaRio.eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        eDTabControl.SelectedIndex = 0


        ' Revision fields start with the project name, the logged-in user shown on the main form's
        ' status bar and today's date, formatted by CStr in the current culture.
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = dradaRio.eDMainF.eDSBUser.Text
        RevisionDateT.Text = CStr(Date.Today)
        RevisionNoT.SelectedIndex = 0

        'Retrieve Calculation Project Data
        eDProjectCalculationRetrieve()

        ' The main form's tab style setting chooses icon-only or text-only captions. Any other
        ' value leaves the designer captions and images in place.
        If dradaRio.eDMainF.eDTabControlTextT.Text = "Icon" Then

            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")

        ElseIf dradaRio.eDMainF.eDTabControlTextT.Text = "Text" Then

            ' In text mode each tab's caption reuses its tooltip body text, and images are cleared
            ' so only text shows.
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing

        End If

        'Formatting the Saved Data Grid DateTimeColumn
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The saved tab starts disabled, and eDFormChanged disables it again after any edit.
        SavedTabT.Enabled = False

        ' Tooltips follow the main form's global show-tooltip setting; eDSuperToolTipB can toggle
        ' them later.
        If dradaRio.eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra are cleared before the change handlers are attached, so FormClosing
        ' sees a clean form until the user edits something.
        Tag = ""
        TextExtra = ""

        'Changed Events for editing
        eDFormChangedEvents()

        'Populating Combo boxes.
        dradaRioLibraryTableClearFilter()

        ' Both shape combos are filled with the distinct "Conductor Shape" values found in the
        ' library earthing table.
        dradaRioGetDistinctTableColumnData(PECBGMaterialShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")
        dradaRioGetDistinctTableColumnData(PECNBShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")
        ' Mesh sizes come only from STRIP rows. The table must contain at least one STRIP row,
        ' because CopyToDataTable raises an exception on an empty row set and SelectedIndex 0
        ' needs an item.
        MeshSizeT.Items.Clear()
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='STRIP'")
        dradaRioGetDistinctTableColumnData(MeshSizeT, dradaRioRecordRow.CopyToDataTable, "Conductor size")
        MeshSizeT.SelectedIndex = 0

        'Sizing the Data Grid Columns
        For Counter = 0 To PECBGDataGrid.ColumnCount - 1
            ' Each column gets an equal share of the grid width. For example, a 700 px grid with 3
            ' columns gives CInt(233.33) = 233 px per column.
            PECBGDataGrid.Columns(Counter).Width = CInt((PECBGDataGrid.Width) / PECBGDataGrid.ColumnCount)
        Next

        'Sizing the Saved Data Grid Columns
        For Counter = 0 To SavedDataGridT.ColumnCount - 1
            SavedDataGridT.Columns(Counter).Width = CInt((SavedDataGridT.Width) / SavedDataGridT.ColumnCount)
        Next

        'Sizing the Data Grid Columns
        For Counter = 0 To PECNBDataGrid.ColumnCount - 1
            PECNBDataGrid.Columns(Counter).Width = CInt((PECNBDataGrid.Width) / PECNBDataGrid.ColumnCount)
        Next

        'Numbering the Data Grid Row Headers
        AddHandler PECBGDataGrid.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo

        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so these defaults
        ' neither mark the form as edited nor repopulate the size lists.
        PlateMaterialT.SelectedIndex = 0
        PipeMaterialT.SelectedIndex = 0
        RodMaterialT.SelectedIndex = 0
        MeshMaterialT.SelectedIndex = 0
        PECNBShapeT.SelectedIndex = 0
        PECNBSizeT.SelectedIndex = 0
        PECNBInstallationT.SelectedIndex = 0

        ' The shapes must have a selection before the two handlers below run, because they read
        ' SelectedItem.ToString and would fail on Nothing.
        PECBGMaterialShapeT.SelectedIndex = 0
        PECNBMaterialT.SelectedIndex = 0
        PECBGMaterialT.SelectedIndex = 0


        ' Populating the sizes and creating the Non-Burial flyout window.
        MaterialShapeT_SelectionChangeCommitted(sender, e)
        ' Both size handlers are called directly here because the programmatic shape selection
        ' above does not trigger them. Each one replaces its size list, so the earlier PECNBSizeT
        ' selection is rebuilt.
        PECShapeT_SelectionChangeCommitted(sender, e)

        ' The non-burial panel is moved into the shared popup form and docked to fill it. The
        ' popup title is appended to, not replaced.
        eDPopUpForm.Controls.Add(eDPECNBurialFlyPanel)
        eDPECNBurialFlyPanel.Dock = DockStyle.Fill
        eDPopUpForm.FormBorderStyle = FormBorderStyle.FixedSingle

        eDPopUpForm.Text += "Protective Earthing Conductor Network (Non-Burial)"
        eDPopUpForm.Width = 710

        ' The popup's filter, select and columns buttons have no role for this panel, so they are
        ' hidden.
        eDPopUpForm.eDFilterB.Visible = False
        eDPopUpForm.eDSelectB.Visible = False
        eDPopUpForm.eDColumnsB.Visible = False


        Focus()

    End Sub

#End Region

#Region " ToolTip . Help . Exit "

    ''' <summary>
    ''' Swicthcing the SuperToolTip Visibility
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click

        ' Tooltips stay enabled only while the toolbar toggle is checked.
        If eDSuperToolTipB.Checked = CheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' This event calls the dradaRio Support Document while the user click on the Support button on the toolstrip.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click

        ' The help topic is the form's Name plus ".htm" inside the support CHM in the default
        ' project directory. The late-bound sender.owner requires the sender to expose an Owner
        ' control.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Name & ".htm")

    End Sub

    ''' <summary>
    ''' ESC Key Event for Cancel Button
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        ' Escape closes through Close, so FormClosing still asks about unsaved edits. The form
        ' only sees keys typed into child controls when KeyPreview is on.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Close()
        End If

    End Sub


#End Region

#Region " Tab Control Selected Page Changed "

    ''' <summary>
    ''' The Methods changes controls when the selected tab changes to the InputTab or ResultsTab.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        ' The calculate button is visible only on the input tab. Pages are matched by Name string,
        ' so renaming a page silently leaves the button's visibility unchanged.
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

#End Region

#Region " Bais Geometry "

    ''' <summary>
    ''' The Method Filters the Bare Ground Combo Box With Geometry and Populates with respective Sizes.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MaterialShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECBGMaterialShapeT.SelectionChangeCommitted

        ' The size list is cleared first so sizes from the previous shape never remain. The
        ' selected shape is inserted into the DataTable filter expression inside single quotes.
        PECBGSizeT.Items.Clear()
        ' dradaRioRecordRow is shared state and is overwritten by every filter in this form.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECBGMaterialShapeT.SelectedItem.ToString & "'")
        ' When no row matches, the size list stays empty and no index is selected.
        If dradaRioRecordRow.Count > 0 Then
            dradaRioGetDistinctTableColumnData(PECBGSizeT, dradaRioRecordRow.CopyToDataTable, "Conductor size")
            PECBGSizeT.SelectedIndex = 0
        End If

    End Sub

#End Region

#Region " Non-Burial Geometry "

    ''' <summary>
    ''' The Method Filters the Non-Burial Combo Box With Geometry and Populates with respective Sizes.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PECShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECNBShapeT.SelectionChangeCommitted

        ' Same filtering as the bare-ground sizes, but it drives the non-burial size combo.
        PECNBSizeT.Items.Clear()
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECNBShapeT.SelectedItem.ToString & "'")
        If dradaRioRecordRow.Count > 0 Then
            dradaRioGetDistinctTableColumnData(PECNBSizeT, dradaRioRecordRow.CopyToDataTable, "Conductor size")
            PECNBSizeT.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Updates the Resistance as per Material Type Selection
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ResiMaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECNBMaterialT.SelectionChangeCommitted

        ' Each known material sets its resistance value at 20 °C. Any other material leaves the
        ' previous value unchanged.
        If PECNBMaterialT.SelectedItem.ToString = "CU" Then
            PECNBResiAt20T.Value = 17.4
        End If
        If PECNBMaterialT.SelectedItem.ToString = "AL" Then
            PECNBResiAt20T.Value = 26.5
        End If
        If PECNBMaterialT.SelectedItem.ToString = "STEEL" Then
            PECNBResiAt20T.Value = 97.1
        End If

    End Sub

#End Region

#Region " Form Sizing "

    ''' <summary>
    ''' Skips the "Data Modified" Messagebox when the user has saved the data and thus tag has become "Modified". 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub eDEarthingNetworkCalculationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' TextExtra "*" marks unsaved edits. Answering Yes lets the close proceed with Tag "Close
        ' Without Saving"; any other answer cancels the close and sets Tag "Wait for Saving".
        If TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            ' Without pending edits, a "Data Modified" tag becomes "Modified" and anything else
            ' becomes "Not Modified", leaving a status that code reading Tag after closing can
            ' check.
            If Tag = "Data Modified" Then
                Tag = "Modified"
            Else
                Tag = "Not Modified"
            End If

        End If

    End Sub

    Private Sub eDShowInViewer_Click(sender As Object, e As EventArgs) Handles eDShowInViewer.Click
        ' The picture is written to a fixed Temp.bmp in the user's temp folder, overwriting any
        ' earlier copy. It is then opened with the shell's default program for that extension.
        eDPB.Image.Save(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")
    End Sub

    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles PlateMaterialT.DropDown, PipeMaterialT.DropDown, RodMaterialT.DropDown, PECNBInstallationT.DropDown, PECNBSizeT.DropDown, PECNBMaterialT.DropDown, PECNBShapeT.DropDown

        ' The drop-down widens to fit its widest item, measured in the combo's font, plus the
        ' scroll bar width when the items exceed MaxDropDownItems. For example, a widest item of
        ' 180 px with 10 items over a maximum of 8 and a 17 px scroll bar gives 197 px. The width
        ' is never reduced.
        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If((dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems), SystemInformation.VerticalScrollBarWidth, 0)
        For Count = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(Count).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The graphics object from CreateGraphics holds a native handle, so it is released before
        ' the width is applied.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth

    End Sub

    ''' <summary>
    ''' A change handler is attached to each check box, radio button, text box, double input and
    ''' ComboBoxEx found under the input tab. Load calls this once; calling it again would attach
    ''' duplicate handlers.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        Dim Tblcontrol = dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
        For Each Control As Control In Tblcontrol
            If TypeOf Control Is CheckBox Then
                AddHandler DirectCast(Control, CheckBox).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf Control Is RadioButton Then
                AddHandler DirectCast(Control, RadioButton).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf Control Is TextBox Then
                AddHandler DirectCast(Control, TextBox).TextChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf Control Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(Control, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf Control Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(Control, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf Me.eDFormChanged
            End If
        Next

    End Sub

    ''' <summary>
    ''' Any user edit shows the calculate button again, flags the form as unsaved for FormClosing,
    ''' and disables the saved tab until it is re-enabled elsewhere.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)

        If Not ResultB.Visible Then ResultB.Visible = True
        TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub

#End Region

End Class
