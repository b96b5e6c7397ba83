' Sets up and drives the input form of a busbar sizing calculation. On load it shows or hides tabs
' based on how the main window opened it, fills the header fields and loads saved calculations. It
' also fills the temperature and busbar-size lists from the shared library dataset and picks
' default entries. Me.Tag and Me.TextExtra hold state shared across the form: Load resets them
' before change tracking is wired up, and FormClosing reads TextExtra to decide whether to ask
' before closing and records the outcome in Tag. The remaining handlers respond to the user: a
' material choice rebuilds the temperature lists and looks up the derating factor, a panel form
' choice swaps an embedded image, and each dropdown widens to fit its longest item.
Imports System.Data.OleDb
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.Controls

Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Open Form"
    Private Sub eDPanelBusbarSizingCalculationCBIPF_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - " & "CBIP" & " (" & dradaRioGlobals.dradaRioProjectName & ")"

        ' When opened as "Tools ShortCut", the saved and retrieve tabs are hidden and a direct
        ' save button is shown; any other opening shows the tabs and hides that button.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        'Call data retrieve procedure to display saved projects if any
        eDProjectCalculationRetrieve()

        'Displaying and coloring tabs
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' In icon mode, captions are blanked and images are taken by key from the main
            ' window's image list; in text mode, each caption comes from that control's tooltip
            ' body and the images are cleared.
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""

            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")

            ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody

            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If

        'Explicitly stating date column date format as the setting (currently set to NL) is not applied.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        'Disable Tabs
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        ' Tooltip display follows the checkbox on the main window.
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        'Initialize VariableS to Check for BrowsedBlueBookName and change in Data
        Me.Tag = ""
        ' Both markers are reset before eDFormChangedEvents runs, so the form starts out
        ' unchanged; FormClosing later treats a TextExtra of "*" as unsaved work.
        Me.TextExtra = ""
        eDFormChangedEvents()

        'Clear Library Filter
        dradaRioGlobals.dradaRioLibraryTableClearFilter()

        ' The first temperature lists come from rows whose material is 'AL';
        ' MaterialT_SelectionChangeCommitted rebuilds them for other materials. CopyToDataTable
        ' throws if Select returns no rows.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='AL'")
        'Genereate Enabled/Disabled table
        dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (°C)")
        dradaRioGetDistinctTableColumnData(FinalTempT, dradaRioRecordRow.CopyToDataTable, "Bubar Final Temperature (°C)")
        ' The size filter is set on the shared table's DefaultView, so it stays on that table
        ' after this form closes.
        eDDataTable = dradaRioLibraryDataSet.Tables("Busbar Data-AL & CU Bare Conductors")
        eDDataTable.DefaultView.RowFilter = "[Busbar Paint] >= " & "' Bare Conductor'"

        dradaRioGetDistinctTableColumnData(BusbarSizeT, eDDataTable, "Size (mm x mm)")

        ' These default indexes assume each list holds enough entries, e.g. AmbientTempT needs at
        ' least four and InstallationMethodT at least three; otherwise setting SelectedIndex
        ' throws ArgumentOutOfRangeException.
        MaterialT.SelectedIndex = 0
        PhaseT.SelectedIndex = 1
        AmbientTempT.SelectedIndex = 3
        FinalTempT.SelectedIndex = 0

        BusbarInterleavingT.SelectedIndex = 0
        InsulatingMaterialT.SelectedIndex = 0

        InstallationMethodT.SelectedIndex = 2
        BusbarSizeT.SelectedIndex = 0
        NoofBBT.SelectedIndex = 0
        UnitT.SelectedIndex = 0

        ' Each name listed here must match a branch in PanelFormTT_SelectionChangeCommitted.
        ' Setting Text does not raise SelectionChangeCommitted, so no image is loaded at startup.
        PanelFormTT.Items.Add("Form1")
        PanelFormTT.Items.Add("Form2a")
        PanelFormTT.Items.Add("Form2b")
        PanelFormTT.Items.Add("Form3a")
        PanelFormTT.Items.Add("Form3b")
        PanelFormTT.Items.Add("Form4a")
        PanelFormTT.Items.Add("Form4b")
        PanelFormTT.Text = "Form1"

        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are turned on when the button reads Unchecked at the moment of the click, and
        ' off otherwise.
        If eDSuperToolTipB.Checked = ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As System.Object, e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the compiled help file in the default project folder at a fixed topic;
        ' sender.owner is resolved late-bound.
        Help.ShowHelp(sender.owner, dradaRioGlobals.dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, "eDPanelBusbarSizingCalculationCB.htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is Escape; closing here still goes through the unsaved-changes check in
        ' FormClosing.
        If e.KeyChar = Chr(27) Then
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' The calculate button is shown only while the input tab is selected.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        'On Tab change Get the tabs being subscripted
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

    Private Sub eDPanelBusbarSizingCalculationCBIPF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Tag ends up as "Close Without Saving", "Wait for Saving", "Modified" (when it was "Data
        ' Modified") or "Not Modified".
        If Me.TextExtra = "*" Then
            ' Only a Yes answer lets the close go ahead; any other result cancels it.
            Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

                Case DialogResult.Yes
                    Me.Tag = "Close Without Saving"
                Case Else
                    e.Cancel = True
                    Me.Tag = "Wait for Saving"

            End Select
        Else
            'Check to store temp database data into database if available
            If Me.Tag = "Data Modified" Then
                'Records Modified
                Me.Tag = "Modified"
            Else
                'No Records Modified Continue Closing
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub PanelFormTT_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles PanelFormTT.SelectionChangeCommitted

        ' Each entry maps to an embedded resource name; an item with no matching branch leaves the
        ' current image in place.
        If PanelFormTT.SelectedItem.ToString = "Form1" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm1.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form2a" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm2a.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form2b" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm2b.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form3a" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm3a.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form3b" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm3b.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form4a" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm4a.jpg")
        ElseIf PanelFormTT.SelectedItem.ToString = "Form4b" Then
            eDSetPanelFormImage("dradaRio.eDPanelBusbarForm4b.jpg")
        End If

    End Sub

    ''' <summary>
    ''' GDI+ needs the source stream to stay open for the whole life of a Bitmap, so the stream is
    ''' kept in the image's Tag. The old image and its stream are disposed only after the new image
    ''' is displayed. If the resource name is not found, GetManifestResourceStream returns Nothing
    ''' and the Bitmap constructor throws.
    ''' </summary>
    Private Sub eDSetPanelFormImage(ByVal resourceName As String)
        Dim oldImage As Image = eDImageView.Image
        Dim imageStream As System.IO.Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
        Dim newImage As New Bitmap(imageStream)
        newImage.Tag = imageStream
        eDImageView.Image = newImage
        If oldImage IsNot Nothing Then
            Dim oldStream As System.IO.Stream = TryCast(oldImage.Tag, System.IO.Stream)
            oldImage.Dispose()
            If oldStream IsNot Nothing Then oldStream.Dispose()
        End If
    End Sub

    Private Sub AllComboBox_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        MaterialT.DropDown, PhaseT.DropDown, UnitT.DropDown, BusbarInterleavingT.DropDown,
        FinalTempT.DropDown, AmbientTempT.DropDown, InstallationMethodT.DropDown, _
        InsulatingMaterialT.DropDown, BusbarSizeT.DropDown, NoofBBT.DropDown

        ' Measures each item's text in the control's font, adds the scrollbar width when there are
        ' more items than MaxDropDownItems, and keeps the widest result. The width never shrinks:
        ' with DropDownWidth 100, twelve items, MaxDropDownItems 8 and a widest item of 120, the
        ' new width is 120 plus the system scrollbar width.
        dradaRioComboBox = sender
        Dim ComboItemIndex As Integer
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font

        'Checking if a vertical scroll bar is present
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
                                                          SystemInformation.VerticalScrollBarWidth, 0)

        For ComboItemIndex = 0 To dradaRioComboBox.Items.Count - 1

            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(ComboItemIndex).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth

        Next
        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = dradaRioComboWdth


    End Sub

    Private Sub MaterialT_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles MaterialT.SelectionChangeCommitted


        ' The steps must run in this order. Final temperatures for the material are listed and the
        ' first is chosen; ambient temperatures are then limited to values below that final
        ' temperature (e.g. a final of 90 allows only ambients under 90); last, the derating
        ' factor is looked up for the chosen material and both temperatures.
        AmbientTempT.Items.Clear()
        FinalTempT.Items.Clear()
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='" & MaterialT.SelectedItem.ToString & "'")
        dradaRioGetDistinctTableColumnData(FinalTempT, dradaRioRecordRow.CopyToDataTable, "Bubar Final Temperature (°C)")
        FinalTempT.SelectedIndex = 0

        ' If no ambient temperature lies below the chosen final temperature, CopyToDataTable
        ' throws on the empty result.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='" & MaterialT.SelectedItem.ToString & "' And [Bubar Final Temperature (°C)] =" & FinalTempT.SelectedItem.ToString & " And [Ambient Temperature (°C)] < " & FinalTempT.SelectedItem.ToString)
        dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (°C)")
        AmbientTempT.SelectedIndex = 0

        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (°C)] =" & AmbientTempT.SelectedItem.ToString & "And [Bubar Final Temperature (°C)]=" & FinalTempT.SelectedItem.ToString & "And [Conductor Material]='" & MaterialT.SelectedItem.ToString & "'")

        ' When no row matches, AmbientTempDFT keeps its previous value.
        If dradaRioRecordRow.Count > 0 Then AmbientTempDFT.Value = dradaRioRecordRow(0)("Derating Factor")

    End Sub

#End Region

End Class
