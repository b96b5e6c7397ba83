' Computes over-current (O/C) and earth-fault (E/F) relay settings and copies the inputs and
' results to and from a DataRow for saving and opening a project. Load sets up the tabs from the
' main form's state, runs the project retrieve, and only then attaches change handlers to the
' Input tab controls. From then on, any edit marks the form dirty and locks the Results and Saved
' tabs until ResultB recalculates. TextExtra holds "*" while there are unsaved changes, and
' FormClosing reads it to decide whether to prompt. Tag holds a status string that FormClosing
' sets as the window closes.
Option Explicit On
Partial Public Class eDRelaySettingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDRelaySettingCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window title carries the current project name in brackets after the application
        ' name.
        Me.Text = "dradaRio - Relay Setting" & " " & "(" & dradaRioProjectName & ")"

        ' When the main form's AccessibleName is "Tools ShortCut", the Saved and Retrieve tabs are
        ' hidden and the standalone save button is shown instead; any other value gives the
        ' reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        ' Set Focused tab is Input with default text.
        eDTabControl.SelectedIndex = 0

        ' These header defaults are filled in before the retrieve call below. RevisionDateT gets
        ' today's date converted to text by the current culture.
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' Open Project
        eDProjectCalculationRetrieve()

        ' Restore Tab Button.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            ' Icon mode blanks every caption and loads images by file name from the main form's
            ' shared image list. A value that is neither "Icon" nor "Text" leaves the designer
            ' captions and images unchanged.
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            ' Text mode reuses each control's tooltip body as its caption and removes the images.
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

        ' DataGridView Revision Date Format
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Disabled Result and Save if no item is loaded.
        ResultsTabT.Enabled = False
        ' Both tabs stay disabled until ResultB completes a calculation, so a freshly opened form
        ' cannot show or save results.
        SavedTabT.Enabled = False

        ' SuperToolTiop is Enabled or Disabled in Main Window
        If eDMainF.eDKRGBShowToolTip.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Acrive Text undated after Save or Save as.
        Me.Tag = ""
        ' Both markers are cleared before the change handlers are attached on the next call. As a
        ' result, the values filled in during load do not flag the form as modified.
        Me.TextExtra = ""

        ' Input Modification Check
        eDFormChangedEvents()

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are turned on when the button reads Unchecked at click time and turned off
        ' otherwise.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click

        ' Opens the compiled help file in the default project directory at the topic named after
        ' this form, such as "eDRelaySettingCalculationF.htm". sender.owner is resolved late-bound
        ' at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")

    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape goes through the normal Close path, so FormClosing can still prompt about unsaved
        ' changes.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button shows only on the Input page; the other three named pages hide it.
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

    Private Sub eDRelaySettingCalculationF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' An unsaved marker triggers a Yes/No prompt. Yes lets the close go ahead with the Tag
        ' "Close Without Saving"; any other answer cancels the close and leaves the Tag "Wait for
        ' Saving".
        If Me.TextExtra = "*" Then
            Dim eDSElect As System.Windows.Forms.DialogResult

            eDSElect = dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

            If eDSElect = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved marker, a Tag of "Data Modified" becomes "Modified" and any other
            ' Tag becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"

            Else
                Me.Tag = "Not Modified"
            End If
        End If

    End Sub
    ' Input Modification Check Function.
    Private Sub eDFormChangedEvents()
        ' Walks every child control of the Input tab and hooks only these five types; controls of
        ' any other type never mark the form dirty. ComboBoxEx uses SelectionChangeCommitted, so
        ' only user picks count, not changes made in code.
        For Each Ctrl As Control In dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf Ctrl Is CheckBox Then
                With CType(Ctrl, CheckBox)
                    AddHandler .CheckedChanged, AddressOf eDFormChanged
                End With
            ElseIf TypeOf Ctrl Is RadioButton Then
                With CType(Ctrl, RadioButton)
                    AddHandler .CheckedChanged, AddressOf eDFormChanged
                End With
            ElseIf TypeOf Ctrl Is TextBox Then
                With CType(Ctrl, TextBox)
                    AddHandler .TextChanged, AddressOf eDFormChanged
                End With
            ElseIf TypeOf Ctrl Is DevComponents.Editors.DoubleInput Then
                With CType(Ctrl, DevComponents.Editors.DoubleInput)
                    AddHandler .ValueChanged, AddressOf eDFormChanged
                End With
            ElseIf TypeOf Ctrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                With CType(Ctrl, DevComponents.DotNetBar.Controls.ComboBoxEx)
                    AddHandler .SelectionChangeCommitted, AddressOf eDFormChanged
                End With
            End If
        Next
    End Sub
    ' Input Modification Function.
    Private Sub eDFormChanged(ByVal sender As Object, e As EventArgs)

        ' Any input edit shows the calculate button again, sets the unsaved marker, and locks the
        ' result tabs, so stale results cannot be viewed or saved.
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If

        Me.TextExtra = "*"

        ' Disable Result,Save and Create Report tab until next calculattion is completed.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' Disabled Result and Save if no item is updated.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False

        ' If validation fails, the method returns with both result tabs left disabled.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", OCFaultLevelT, OCDmtT, OCCTRationSecondaryT, OCCTRationPrimaryT, OCAssumePST, EFFaultLevelT, EFDmtT, EFCTRationSecondaryT, EFCTRationPrimaryT, EFAssumePST) = False Then
            Exit Sub
        End If

        ' O/C Calculation
        OCPmsTT.Value = OCFaultLevelT.Value * 1000 / (OCAssumePST.Value * OCCTRationPrimaryT.Value / 100)
        ' PMS = fault level × 1000 / (PS × CT primary / 100); operating time = 3 / log10(PMS); TMS
        ' = DMT / operating time. For example, fault level 10, PS 100 and CT primary 400 give PMS
        ' 25, time 3/1.398 ≈ 2.146, and with DMT 0.5 a TMS of ≈ 0.233.
        OCOperatingTimeTT.Value = 3 / Math.Log10(OCPmsTT.Value)
        OCTmsTT.Value = OCDmtT.Value / OCOperatingTimeTT.Value

        ' E/F Calculation
        EFPmsTT.Value = EFFaultLevelT.Value * 1000 / (EFAssumePST.Value * EFCTRationPrimaryT.Value / 100)
        ' The E/F settings use the same formulas with the E/F inputs.
        EFOperatingTimeTT.Value = 3 / Math.Log10(EFPmsTT.Value)
        EFTmsTT.Value = EFDmtT.Value / EFOperatingTimeTT.Value

        ' A new result counts as unsaved even when the inputs came unchanged from a saved project.
        Me.TextExtra = "*"

        ' Enabled Result, Report and Save after calculation is completed.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True

        ' Switches to the second page so the new results are shown.
        eDTabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Writes the header, inputs and results into a row supplied by the caller. The column names
    ''' must exactly match those read back in eDOpenProjectParameters, including the double space in
    ''' "E/F  Relay CT Ration - Primary".
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' The version stamp is written on save but never read back on open.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        ' The revision date is stored as the text shown in the box, not as a Date.
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("O/C Relay Fault Level") = OCFaultLevelT.Value
        eDRow("O/C Relay Assume PS") = OCAssumePST.Value
        eDRow("O/C Relay CT Ration - Primary") = OCCTRationPrimaryT.Value
        eDRow("O/C Relay CT Ration - Secondary") = OCCTRationSecondaryT.Value
        eDRow("O/C Relay DMT") = OCDmtT.Value
        eDRow("E/F Relay Fault Level") = EFFaultLevelT.Value
        eDRow("E/F Relay Assume PS") = EFAssumePST.Value
        eDRow("E/F  Relay CT Ration - Primary") = EFCTRationPrimaryT.Value
        eDRow("E/F Relay CT Ration - Secondary") = EFCTRationSecondaryT.Value
        eDRow("E/F Relay DMT") = EFDmtT.Value

        ' The computed results are saved as well, so opening a project restores them without
        ' recalculating.
        eDRow("O/C Operating Time") = OCOperatingTimeTT.Value
        eDRow("O/C PMS") = OCPmsTT.Value
        eDRow("O/C TMS") = OCTmsTT.Value
        eDRow("E/F Operating Time") = EFOperatingTimeTT.Value
        eDRow("E/F PMS") = EFPmsTT.Value
        eDRow("E/F TMS") = EFTmsTT.Value

        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverses eDSaveProjectParameters, relying on implicit conversion from the row's values. Only
    ''' Remarks is checked for DBNull, so every other column must hold a value. If this runs after
    ''' the change handlers are attached, the assignments raise change events that set the unsaved
    ''' marker.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        OCFaultLevelT.Value = eDRow("O/C Relay Fault Level")
        OCAssumePST.Value = eDRow("O/C Relay Assume PS")
        OCCTRationPrimaryT.Value = eDRow("O/C Relay CT Ration - Primary")
        OCCTRationSecondaryT.Value = eDRow("O/C Relay CT Ration - Secondary")
        OCDmtT.Value = eDRow("O/C Relay DMT")
        EFFaultLevelT.Value = eDRow("E/F Relay Fault Level")
        EFAssumePST.Value = eDRow("E/F Relay Assume PS")
        EFCTRationPrimaryT.Value = eDRow("E/F  Relay CT Ration - Primary")
        EFCTRationSecondaryT.Value = eDRow("E/F Relay CT Ration - Secondary")
        EFDmtT.Value = eDRow("E/F Relay DMT")

        OCOperatingTimeTT.Value = eDRow("O/C Operating Time")
        OCPmsTT.Value = eDRow("O/C PMS")
        OCTmsTT.Value = eDRow("O/C TMS")
        EFOperatingTimeTT.Value = eDRow("E/F Operating Time")
        EFPmsTT.Value = eDRow("E/F PMS")
        EFTmsTT.Value = eDRow("E/F TMS")

        ' An empty Remarks cell is shown as an empty text box rather than being assigned as
        ' DBNull.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub

End Class
