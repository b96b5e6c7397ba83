' Sets up the DC cable sizing form when it loads, and handles its header buttons, the Escape key
' and a grid column menu. The load handler fills the project header fields and retrieves saved
' project calculations. It then styles the tabs from the main form's icon or text setting. It also
' builds a working copy of the library's Cable DC table, which feeds the insulation type list and
' two data grids. One of those grids is moved into the shared pop-up form, and the column menu
' handler later shows or hides that same grid's columns by name.
Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents ACVoltageRatingTT As DevComponents.Editors.DoubleInput
    Private WithEvents ArmourTT As DevComponents.Editors.DoubleInput
    Private WithEvents InsulationTypeTT As DevComponents.Editors.DoubleInput
    Private WithEvents CoreTT As DevComponents.Editors.DoubleInput
    Private WithEvents SCWithstandCapacityTT As DevComponents.Editors.DoubleInput
    Private WithEvents ConductorMaterialTT As DevComponents.Editors.DoubleInput
    Private WithEvents OverallWeightTT As DevComponents.Editors.DoubleInput
    Private WithEvents ImpedanceTT As DevComponents.Editors.DoubleInput
    Private WithEvents ResistanceAt20TT As DevComponents.Editors.DoubleInput
    Private WithEvents ReactanceTT As DevComponents.Editors.DoubleInput
    Private WithEvents ArmourTypeTT As DevComponents.Editors.DoubleInput
    Private WithEvents CurrentRatingSurfaceTT As DevComponents.Editors.DoubleInput
    Private WithEvents ConductorSizeTT As DevComponents.Editors.DoubleInput

    Private Sub eDDCCableSizingCalculationF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - DC Cable Sizing Calculation (" & dradaRioProjectName & ")"

        ' When the main form reports the tools shortcut, only the direct save button is shown;
        ' otherwise the Saved and Retrieve tabs are shown instead.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        Me.eDTabControl.SelectedIndex = 0
        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' Icon mode blanks the captions and shows images, while Text mode takes each caption from
        ' its tooltip body and removes the image. Any other value leaves the designer's captions
        ' and images as they are.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            Me.InputTabT.Text = ""
            Me.RetrieveTabT.Text = ""
            Me.ResultsTabT.Text = ""
            Me.SavedTabT.Text = ""
            Me.ResultB.Text = ""
            Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            Me.ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            Me.ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            Me.InputTabT.Text = Me.InputTabT.ToolTipBody
            Me.RetrieveTabT.Text = Me.RetrieveTabT.ToolTipBody
            Me.ResultsTabT.Text = Me.ResultsTabT.ToolTipBody
            Me.SavedTabT.Text = Me.SavedTabT.ToolTipBody
            Me.ResultB.Text = Me.ResultB.ToolTipBody
            Me.InputTabT.ImageSmall = Nothing
            Me.RetrieveTabT.ImageSmall = Nothing
            Me.ResultsTabT.ImageSmall = Nothing
            Me.SavedTabT.ImageSmall = Nothing
            Me.ResultB.Image = Nothing
        End If

        ' Saved revision dates display as two-digit day, two-digit month and four-digit year.
        Me.SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Both tabs start disabled on every load, whatever tab state the form had before.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

        ' The tooltip component starts from the main form's setting; the tooltip button can change
        ' it afterwards for this form only.
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        Me.Tag = ""
        Me.TextExtra = ""

        eDFormChangedEvents()
        eDArrangeExcel()

        dradaRioLibraryTableClearFilter()

        ' Copy gives the form its own table, so the filter and grid setup below leave the library
        ' dataset's Cable DC table untouched. Clearing the copy's row filter exposes all of its
        ' rows.
        eDDataTable = dradaRioLibraryDataSet.Tables("Cable DC").Copy
        eDDataTable.DefaultView.RowFilter = String.Empty
        ' The insulation list is filled from the distinct Insulation Type values before XLPE is
        ' written into the box as the default.
        dradaRioGetDistinctTableColumnData(Me.InsulationTypeT, eDDataTable, "Insulation Type")
        Me.UnitT.SelectedIndex = 0
        Me.InstalationMethodT.SelectedIndex = 0
        Me.InsulationTypeT.Text = "XLPE"
        Me.CoreT.SelectedIndex = 0
        ' Both grids are built from the same working copy of the table.
        dradaRioDataGridViewSetup(eDDCCableDataGDT, eDDataTable)
        dradaRioDataGridViewSetup(eDDCCableDataGDTT, eDDataTable)

        eDDataPopUpF.Text = "Select DC Cable Sizing Calculation"
        ' A control has one parent, so adding the grid here moves it into the pop-up. The hidden
        ' buttons leave the pop-up for viewing rows only.
        eDDataPopUpF.Controls.Add(eDDCCableDataGDT)
        eDDataPopUpF.eDMaxB.Visible = False
        eDDataPopUpF.eDFilterB.Visible = False
        eDDataPopUpF.eDColumnsB.Visible = False
        eDDataPopUpF.eDSelectB.Visible = False
        eDDCCableDataGDT.Dock = DockStyle.Fill
        dradaRioAddColumnName(eDDCCableDataGDT, eDDataPopUpF.eDColumnNameCM, "Cable DC")

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click

        If Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project directory at the topic named after
        ' this form, for example eDDCCableSizingCalculationF.htm.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The clicked item's text must equal a column name in eDDCCableDataGDT. A checked item hides
    ''' that column and an unchecked item shows it.
    ''' </summary>
    Private Sub eDItemChecked(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        Dim eDMenuItem As ToolStripMenuItem
        eDMenuItem = CType(e.ClickedItem, ToolStripMenuItem)

        If eDMenuItem.Checked = True Then
            eDDCCableDataGDT.Columns(eDMenuItem.Text).Visible = False
        Else
            eDDCCableDataGDT.Columns(eDMenuItem.Text).Visible = True
        End If

    End Sub

End Class
