' Manages a grid of tap-off loads and the choice of a busbar from a library for the trunk
' calculation form. Flyout buttons add, insert, change or delete load rows, each carrying a kW
' value and a distance. For the busbar, three conductor combo boxes build a pole configuration
' code, and clicking that code commits it to the header group description. The library popup is
' filtered on that description, so the configuration must be committed before the library can
' open. The row picked there is copied into the detail fields and summarised in the selection
' header.
Imports System.Security.Principal.WindowsIdentity
Imports System.Object
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevComponents.DotNetBar
Imports eDGridViewFilterControl
Imports DevComponents.WinForms.Controls
Imports Telerik.WinControls.UI
Imports DevComponents.Editors
Imports ComponentFactory.Krypton.Navigator
Imports System.Data.SqlClient
Imports unvell.ReoGrid
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Telerik.Windows.Controls
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Shapes
Imports DevComponents.DotNetBar.Rendering
Imports System
Imports System.ComponentModel
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Declaration"

#End Region

#Region "Load Data Configuration"
    ''' <summary>
    ''' Appends a blank row, then writes the flyout's load and distance values into the grid's last
    ''' row. The flyout closes only after the values are written.
    ''' </summary>
    Private Sub AddLoadDataB_Click(sender As Object, e As EventArgs) Handles AddLoadB.Click
        LoadDataGridT.Rows.Add()
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("kWGT").Value = LoadT.Value
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("DistanceGT").Value = DistanceT.Value
        eDTapOffLoadFlyout.Close()
    End Sub
    ''' <summary>
    ''' Places a new load above the selected row rather than at the end of the grid.
    ''' </summary>
    Private Sub InsertLoadDataB_Click(sender As Object, e As EventArgs) Handles InsertLoadB.Click
        If LoadDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Load to Insert", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            ' When the first row is selected, nothing is inserted and the flyout stays open.
            If LoadDataGridT.SelectedRows(0).Index = 0 Then
            Else
                ' Inserts one row at the selected index. This pushes the selected row down by one,
                ' so the new row sits at the selected row's index minus one. For example, with row
                ' 3 selected, the new row takes index 3, the selection moves to 4, and the values
                ' go to 4 - 1 = 3.
                LoadDataGridT.Rows.Insert(LoadDataGridT.SelectedRows(0).Index, 1)
                LoadDataGridT.Rows(LoadDataGridT.SelectedRows(0).Index - 1).Cells("kWGT").Value = LoadT.Value
                LoadDataGridT.Rows(LoadDataGridT.SelectedRows(0).Index - 1).Cells("DistanceGT").Value = DistanceT.Value
                eDTapOffLoadFlyout.Close()
            End If
        End If
    End Sub
    Private Sub ChangeLoadDataB_Click(sender As Object, e As EventArgs) Handles ChangeLoadB.Click
        ' A row must be selected here. Only the first selected row is changed.
        If LoadDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Load to Change", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        LoadDataGridT.SelectedRows(0).Cells("kWGT").Value = LoadT.Value
        LoadDataGridT.SelectedRows(0).Cells("DistanceGT").Value = DistanceT.Value
        eDTapOffLoadFlyout.Close()
    End Sub
    ''' <summary>
    ''' Both the flyout button and the toolbar button remove only the first selected row. Rows are
    ''' removed by index, so the selection must be read before removal.
    ''' </summary>
    Private Sub eDDeleteBS_Click(sender As Object, e As EventArgs) Handles eDDeleteBS.Click, DeleteTSB.Click
        If LoadDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Load to Delete", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            LoadDataGridT.Rows.RemoveAt(LoadDataGridT.SelectedRows(0).Index)
        End If
    End Sub
    ''' <summary>
    ''' Closes the load flyout without touching the grid.
    ''' </summary>
    Private Sub eDBaseLoadFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDBaseLoadFlyCloseB.Click
        eDTapOffLoadFlyout.Close()
    End Sub
#End Region

#Region "Busbar Selection"
    ''' <summary>
    ''' Opens the busbar library popup, filtered to the committed pole configuration.
    ''' </summary>
    Private Sub eDSelectBusbarB_Click(sender As Object, e As EventArgs) Handles eDSelectBusbarB.Click
        ' The description is filled in by PoleConfigurationSelected_Click. The busbar library
        ' cannot be opened until a pole configuration has been chosen.
        If IsDBNull(eDBusbarPoleConfigurationHG.ValuesPrimary.Description) = True Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Pole Configuretion First", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            ' Filters the library on the [Pole Configuration] column, using the code committed by
            ' PoleConfigurationSelected_Click, for example [Pole Configuration]='TP+N+E'.
            eDSelectBusbarDGT.LoadFilter("[Pole Configuration]='" & eDBusbarPoleConfigurationHG.ValuesPrimary.Description & "'", Nothing)
            ' An empty result after filtering means the library holds no busbar for this
            ' configuration. The user is then offered a library update, and no popup is shown.
            If eDSelectBusbarDGT.Rows.Count = 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Pole Configuretion Is not Available In Library", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            Else
                ' Shown modally with this form as owner. eDSelectB_Click ends the dialog by hiding
                ' the popup.
                eDPopUpForm.ShowDialog(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the busbar row selected in the popup into the detail fields and builds the one-line
    ''' summary.
    ''' </summary>
    Private Sub eDSelectB_Click(sender As Object, e As EventArgs) Handles eDSelectB.Click
        ' With no rows in the filtered library, the header is reset to "[Not Selected]" so no
        ' earlier choice stays displayed.
        If eDSelectBusbarDGT.RowCount <= 0 Then
            BusbarSelectionG.ValuesPrimary.Description = "[Not Selected]"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Busbar Configuration", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select From Library", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        Else
            ' Text columns go to WatermarkText, and numeric columns go to Value. IIf evaluates
            ' both branches, and a DBNull cell is replaced by Nothing before assignment.
            PhaseConductorMaterialTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Material").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Material").Value)
            NeutralConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Neutral Conductor Material").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Neutral Conductor Material").Value)
            IEarthConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Internal Earth Conductor Material").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Internal Earth Conductor Material").Value)
            PoleConfigurationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Pole Configuration").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Pole Configuration").Value)
            EEarthConductorTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Material").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Material").Value)
            IPRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("IP Category").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("IP Category").Value)
            InsulationTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Insulation").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Insulation").Value)
            CurrentRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Current Rating (Amp)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Current Rating (Amp)").Value)
            VoltageRatingTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Voltage Rating (kV)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Voltage Rating (kV)").Value)
            PhaseConductorCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Cross Section Area (sq mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Phase Conductor Cross Section Area (sq mm)").Value)
            NeutralCrossSecAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Neutral Conductor Cross Section Area (sq mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Neutral Conductor Cross Section Area (sq mm)").Value)
            IEartCondCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Internal Earth Conductor Cross Section Area (sq mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Internal Earth Conductor Cross Section Area (sq mm)").Value)
            ShortCktWCTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Short Circuit Withstand Capacity (kA)").Value)
            WeightTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Weight (kG/Mtr)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Weight (kG/Mtr)").Value)
            OverallHeightTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Height (mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Height (mm)").Value)
            OverallWidthTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Width (mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Width (mm)").Value)
            EEartCondDimTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Dimension (mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Dimension (mm)").Value)
            EEartCondQuaTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Quantity").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Quantity").Value)
            EEartCondCossAreaTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Cross Section Area (sq mm)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("External Earth Conductor Cross Section Area (sq mm)").Value)
            SupplierTT.WatermarkText = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Supplier").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Supplier").Value)
            ' Resistance, reactance and impedance use the same DBNull guard, so a missing value
            ' shows as 0.
            BusbarResistanceTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Resistance (microOhm/Mtr)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Resistance (microOhm/Mtr)").Value)
            BusbarReactanceTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Reactance (microOhm/Mtr)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Reactance (microOhm/Mtr)").Value)
            BusbarImpedanceTT.Value = IIf(IsDBNull(eDSelectBusbarDGT.SelectedRows(0).Cells("Impedance (microOhm/Mtr)").Value) = True, Nothing, eDSelectBusbarDGT.SelectedRows(0).Cells("Impedance (microOhm/Mtr)").Value)
            ' Joins the rating fields into the header. For example, 630 A, phase text 3, pole code
            ' TP+N+E, copper, PVC, 1.1 kV and 50 kA give "630A, 3 Phase, TP+N+E, Copper, PVC, 1.1
            ' kV,, 50 kA, Supplier: …". The pole code comes from the library row, not from the
            ' combo boxes.
            BusbarSelectionG.ValuesPrimary.Description = CurrentRatingTT.Value & "A, " & PhaseT.Text & " Phase, " & PoleConfigurationTT.WatermarkText & ", " & PhaseConductorMaterialTT.WatermarkText & ", " & InsulationTT.WatermarkText & ", " & VoltageRatingTT.Value & " kV,, " & ShortCktWCTT.Value & " kA, Supplier: " & SupplierTT.WatermarkText
            LoadDataGridT.Focus()
            ' Hide rather than Close ends the modal ShowDialog and keeps the popup form, with its
            ' grid, available for the next ShowDialog.
            eDPopUpForm.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Closes the pole configuration flyout without committing a code.
    ''' </summary>
    Private Sub eDBusbarPoleConfigurationCloseB_Click(sender As Object, e As EventArgs) Handles eDBusbarPoleConfigurationCloseB.Click
        eDFlyoutPoleConfiguration.Close()
    End Sub
    ''' <summary>
    ''' Clears the filter both in the grid control and on the underlying table's DefaultView, so the
    ''' full library shows again.
    ''' </summary>
    Private Sub eDClearFilterB_Click(sender As Object, e As EventArgs) Handles eDClearFilterB.Click
        eDSelectBusbarDGT.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Busbar Data").DefaultView.RowFilter = String.Empty
    End Sub

    ''' <summary>
    ''' Shared by all three conductor combo boxes. Each change rebuilds the pole code and the
    ''' preview from scratch: the phase code is assigned, then the neutral and earth suffixes are
    ''' appended in that order. For example, phase index 0, neutral index 1 and earth index 2 give
    ''' "TP+N/2+2E".
    ''' </summary>
    Private Sub Conductor_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PhaseConductor.SelectionChangeCommitted, NeutralConductor.SelectionChangeCommitted, IEarthConductor.SelectionChangeCommitted
        ' Hides every Line in the preview panel first, so only the lines chosen below stay
        ' visible.
        For Each line As DevComponents.DotNetBar.Controls.Line In eDPolePanel.Controls.OfType(Of DevComponents.DotNetBar.Controls.Line)()
            line.Visible = False
        Next
        ' The top and bottom lines form the enclosure outline and are shown for every combination.
        TopLine.Visible = True
        BottomLine.Visible = True
        ' Index 0 is three-phase: R, Y and B are shown. Index 1 is single-phase: only R is shown.
        Select Case PhaseConductor.SelectedIndex
            Case 0
                PoleConfigurationSelected.Text = "TP"
                R.Visible = True
                Y.Visible = True
                B.Visible = True
            Case 1
                PoleConfigurationSelected.Text = "P"
                R.Visible = True
                Y.Visible = False
                B.Visible = False
        End Select
        ' Index 0 shows the full neutral N1. Index 1 shows a half neutral, drawn as N2 at
        ' thickness 10. Index 2 shows a doubled neutral, N1 plus a thicker N2. Index 3 adds no
        ' neutral and no suffix.
        Select Case NeutralConductor.SelectedIndex
            Case 0
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+N"
                N1.Visible = True
                N2.Visible = False
            Case 1
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+N/2"
                N1.Visible = False
                N2.Visible = True
                N2.Thickness = 10
            Case 2
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+2N"
                N1.Visible = True
                N2.Visible = True
                N2.Thickness = 15
            Case 3
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text
                N1.Visible = False
                N2.Visible = False
        End Select
        ' The earth follows the same index pattern as the neutral, with E1 and E2 and the suffixes
        ' +E, +E/2 and +2E.
        Select Case IEarthConductor.SelectedIndex
            Case 0
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+E"
                E1.Visible = True
                E2.Visible = False
            Case 1
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+E/2"
                E1.Visible = False
                E2.Visible = True
                E2.Thickness = 10
            Case 2
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text & "+2E"
                E1.Visible = True
                E2.Visible = True
                E2.Thickness = 15
            Case 3
                PoleConfigurationSelected.Text = PoleConfigurationSelected.Text
                E1.Visible = False
                E2.Visible = False
        End Select
        ' The width is reset to 20 before AutoSize, so the label regrows to fit the new text
        ' instead of keeping a wider earlier size.
        PolePanelDisplay.Width = 20
        PolePanelDisplay.AutoSize = True
        ' This simplifies to (panel width - label width) / 2, which centres the label. For
        ' example, a 200 px panel and a 60 px label give (60 + 200) / 2 - 60 = 70.
        PolePanelDisplay.Left = (PolePanelDisplay.Width + eDPolePanel.Width) / 2 - (PolePanelDisplay.Width)
    End Sub
    ''' <summary>
    ''' Clicking the built code commits it. The header description set here is the value that
    ''' eDSelectBusbarB_Click checks and filters on.
    ''' </summary>
    Private Sub PoleConfigurationSelected_Click(sender As Object, e As EventArgs) Handles PoleConfigurationSelected.Click
        PoleConfigurationTT.WatermarkText = PoleConfigurationSelected.Text
        eDBusbarPoleConfigurationHG.ValuesPrimary.Description = PoleConfigurationTT.WatermarkText
        eDFlyoutPoleConfiguration.Close()
    End Sub
#End Region

End Class
