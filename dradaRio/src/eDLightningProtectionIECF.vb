' Collects the inputs for a lightning protection calculation. Each combo box in the input tabs
' maps its selected index to a fixed numeric factor, which it writes into a paired value control.
' Load sets default indexes and then calls every selection handler directly, so all factors hold
' values before the user edits anything. The annual thunder-storm days come from the library data
' set table, either by combo text or by picking a row in a fly-out grid. Tag and TextExtra hold
' the form's edit state: FormClosing reads them to decide whether to ask before closing, and
' rewrites Tag to report the outcome.
Partial Public Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDLightningProtectionIECF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = "dradaRio - Lightning Protection IEC (" & dradaRioProjectName & ")"
        ' Opened from the tools shortcut, the saved and retrieve tabs are hidden and a direct save
        ' button is shown instead; any other opening does the reverse.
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

        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = CStr(Date.Today)
        RevisionNoT.SelectedIndex = 0

        ' Retrieval runs before the default selections and handler calls further down in this
        ' method.
        eDProjectCalculationRetrieve() 'Start Retrieving Previous Calculation

        ' The main form's display mode picks the tab captions. "Icon" blanks the captions and uses
        ' images from the shared image list, and "Text" uses each control's ToolTipBody as its
        ' caption and removes the images. Any other value leaves the designer settings as they
        ' are.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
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

        ' Applies only to the RevisionDate column and shows day/month/year whatever the current
        ' culture is.
        SavedDataGridT.Columns.Item("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' The table's DefaultView is the view the grid binds to below, so clearing its RowFilter
        ' makes every place row visible even if a filter was left from earlier use.
        dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").DefaultView.RowFilter = String.Empty

        eDKInputTabs.SelectedIndex = 0
        eDKOutputTabs.SelectedIndex = 0
        ResultsTabT.Enabled = False
        ' Only the designer columns appear; the cell click handlers read them by the names
        ' LocationT and DaysT.
        eDDGV.AutoGenerateColumns = False
        eDDGV.DataSource = dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days")
        ' Every ComboBoxEx nested anywhere under the input tabs starts at its first item. Empty
        ' combos are skipped because setting index 0 on them would throw
        ' ArgumentOutOfRangeException.
        For Each c As Control In dradaRioPopulateChildControlList(eDKInputTabs)
            If TypeOf c Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                If CType(c, DevComponents.DotNetBar.Controls.ComboBoxEx).Items.Count > 0 Then
                    CType(c, ComboBox).SelectedIndex = 0
                End If
            End If
        Next

        HADJ.ValueObject = 0
        WADJ.ValueObject = 0
        LADJ.ValueObject = 0

        ' These override the index-0 reset above with specific defaults. Each index must exist in
        ' that combo's item list or the assignment throws.
        CTT.SelectedIndex = 2
        CET.SelectedIndex = 2
        PTAT.SelectedIndex = 1
        PBT.SelectedIndex = 4
        PSPDT.SelectedIndex = 4
        PTUT.SelectedIndex = 2
        PEBT.SelectedIndex = 1
        LF1T.SelectedIndex = 3
        LO1T.SelectedIndex = 2
        RPT.SelectedIndex = 1
        RFT.SelectedIndex = 1
        HZT.SelectedIndex = 1
        LF4T.SelectedIndex = 3
        LO4T.SelectedIndex = 3

        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so each handler
        ' is called here to turn the defaults into factor values. RTOLT's handler forces LT1
        ' through LO4 to 1 and sets which of their combos are enabled, so it runs before the
        ' handlers of those combos. CDT's handler likewise runs before CDJT's.
        PLACET_SelectionChangeCommitted(sender, e)
        RTOLT_SelectionChangeCommitted(sender, e)
        CDT_SelectionChangeCommitted(sender, e)
        CIT_SelectionChangeCommitted(sender, e)
        CTT_SelectionChangeCommitted(sender, e)
        CET_SelectionChangeCommitted(sender, e)
        CDJT_SelectionChangeCommitted(sender, e)
        PTAT_SelectionChangeCommitted(sender, e)
        PBT_SelectionChangeCommitted(sender, e)
        PSPDT_SelectionChangeCommitted(sender, e)
        CLDT_SelectionChangeCommitted(sender, e)
        CLIT_SelectionChangeCommitted(sender, e)
        KS3T_SelectionChangeCommitted(sender, e)
        ' Besides computing KS4, this call is also what copies KS1T and KS2T into KS1 and KS2.
        KS4T_Change(sender, e)
        PTUT_SelectionChangeCommitted(sender, e)
        PEBT_SelectionChangeCommitted(sender, e)
        PLDT_SelectionChangeCommitted(sender, e)
        PLIT_SelectionChangeCommitted(sender, e)
        LT1T_SelectionChangeCommitted(sender, e)
        LF1T_SelectionChangeCommitted(sender, e)
        LO1T_SelectionChangeCommitted(sender, e)
        RTT_SelectionChangeCommitted(sender, e)
        RPT_SelectionChangeCommitted(sender, e)
        RFT_SelectionChangeCommitted(sender, e)
        HZT_SelectionChangeCommitted(sender, e)
        LF2T_SelectionChangeCommitted(sender, e)
        LO2T_SelectionChangeCommitted(sender, e)
        LF3T_SelectionChangeCommitted(sender, e)
        LT4T_SelectionChangeCommitted(sender, e)
        LF4T_SelectionChangeCommitted(sender, e)
        LO4T_SelectionChangeCommitted(sender, e)

        ' Cleared only after all the value changes made in code above, so the form starts in the
        ' unmodified state that FormClosing checks.
        Tag = ""
        TextExtra = ""
        eDFormChangedEvents()
        Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click

        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click

        ' Opens the support help file in the default project directory at a topic named after this
        ' form's Name, for example Name "X" opens "X.htm". sender.owner is bound late at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")

    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is Escape. Close goes through FormClosing, so the unsaved-changes prompt still
        ' applies.
        If e.KeyChar = Chr(27) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDLightningProtectionIECF_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' TextExtra "*" marks unsaved edits. Answering Yes lets the close go ahead with Tag "Close
        ' Without Saving"; any other answer cancels the close and sets Tag "Wait for Saving".
        If TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved marker, a Tag of "Data Modified" becomes "Modified" and any other
            ' Tag becomes "Not Modified", so the form's final Tag always holds one of four
            ' outcomes.
            If Tag = "Data Modified" Then
                Tag = "Modified"
            Else
                Tag = "Not Modified"
            End If
        End If

    End Sub

    Private Sub PLACET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLACET.Click

        ' The fly-out holds eDDGV, the grid of places bound in Load.
        eDFlyOut.Show()

    End Sub

    Private Sub eDFlyClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDFlyClose.Click

        eDFlyOut.Close()

    End Sub

    Private Sub eDDGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eDDGV.CellClick

        ' Copies the location and days from the first selected row without closing the fly-out.
        ' Unlike PLACET_SelectionChangeCommitted, it does not copy the value into TD. CDbl throws
        ' if the DaysT cell holds DBNull.
        If eDDGV.SelectedRows.Count > 0 Then
            PLACET.Text = CStr(eDDGV.SelectedRows(0).Cells("LocationT").Value)
            PLACEVALUET.Value = CDbl(eDDGV.SelectedRows(0).Cells("DaysT").Value)
        End If

    End Sub

    Private Sub eDDGV_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eDDGV.CellDoubleClick

        ' Same copy as a single click, but the fly-out closes even when no row is selected.
        If eDDGV.SelectedRows.Count > 0 Then
            PLACET.Text = CStr(eDDGV.SelectedRows(0).Cells("LocationT").Value)
            PLACEVALUET.Value = CDbl(eDDGV.SelectedRows(0).Cells("DaysT").Value)
        End If
        eDFlyOut.Close()

    End Sub

    ''' <summary>
    ''' Shared by every combo box: it widens the drop-down to fit the widest item text and never
    ''' narrows it below the current DropDownWidth. When the items exceed MaxDropDownItems, the
    ''' scroll bar width is added to each measurement. For example, width 120, widest text 150 px,
    ''' 20 items with MaxDropDownItems 8 and a 17 px scroll bar gives 167.
    ''' </summary>
    Private Sub All_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTOLT.DropDown, PLACET.DropDown, CET.DropDown, CTT.DropDown, CIT.DropDown, CDT.DropDown, CLIT.DropDown, PLIT.DropDown, PLDT.DropDown, PEBT.DropDown, PTUT.DropDown, KS3T.DropDown, CLDT.DropDown, PSPDT.DropDown, PBT.DropDown, PTAT.DropDown, LO4T.DropDown, LF4T.DropDown, LT4T.DropDown, LF3T.DropDown, LO2T.DropDown, LF2T.DropDown, HZT.DropDown, RFT.DropDown, RPT.DropDown, RTT.DropDown, LO1T.DropDown, LF1T.DropDown, LT1T.DropDown
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For i As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next i
        ' The Graphics from CreateGraphics is disposed once measuring is done. Its working values
        ' sit in shared variables, so they only stay meaningful within one call.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    Private Sub PLACET_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLACET.SelectionChangeCommitted
        ' A linear search matches "Name Of Place" against the combo text, and the first match
        ' wins. With no match, PLACEVALUET and TD keep their previous values.
        For i As Integer = 0 To dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows.Count - 1
            If dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows.Item(i).Item("Name Of Place") = PLACET.Text Then
                PLACEVALUET.Value = CDbl(dradaRioLibraryDataSet.Tables("No Of ThunderStorm Days").Rows.Item(i).Item("Annual Thunder-Storm Days"))
                TD.Value = PLACEVALUET.Value
                Exit For
            End If
        Next
    End Sub

    Private Sub RTOLT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTOLT.SelectionChangeCommitted
        ' Every dependent combo is first enabled and every factor set to 1. The chosen case then
        ' disables the groups it does not use and holds their factors at 1.
        LT1T.Enabled = True
        LF1T.Enabled = True
        LO1T.Enabled = True
        RTT.Enabled = True
        RPT.Enabled = True
        RFT.Enabled = True
        HZT.Enabled = True
        LF2T.Enabled = True
        LO2T.Enabled = True
        LF3T.Enabled = True
        LT4T.Enabled = True
        LF4T.Enabled = True
        LO4T.Enabled = True
        LT1.Value = 1
        LF1.Value = 1
        LO1.Value = 1
        RT.Value = 1
        RP.Value = 1
        RF.Value = 1
        HZ.Value = 1
        LF2.Value = 1
        LO2.Value = 1
        LF3.Value = 1
        LT4.Value = 1
        LF4.Value = 1
        LO4.Value = 1
        ' Index 0 gives RTOL 0.00001 and keeps LT1T, LF1T, LO1T, RTT, RPT, RFT and HZT. Index 1
        ' gives 0.001 and keeps LF2T and LO2T. Index 2 gives 0.0001 and keeps LF3T only. Any other
        ' index, such as -1 with nothing selected, leaves everything enabled and RTOL unchanged.
        Select Case RTOLT.SelectedIndex
            Case 0
                RTOL.Value = 0.00001
                LF2T.Enabled = False
                LO2T.Enabled = False
                LF3T.Enabled = False
                LT4T.Enabled = False
                LF4T.Enabled = False
                LO4T.Enabled = False
                LF2.Value = 1
                LO2.Value = 1
                LF3.Value = 1
                LT4.Value = 1
                LF4.Value = 1
                LO4.Value = 1
            Case 1
                RTOL.Value = 0.001
                LT1T.Enabled = False
                LF1T.Enabled = False
                LO1T.Enabled = False
                RTT.Enabled = False
                RPT.Enabled = False
                RFT.Enabled = False
                HZT.Enabled = False
                LF3T.Enabled = False
                LT4T.Enabled = False
                LF4T.Enabled = False
                LO4T.Enabled = False
                LT1.Value = 1
                LF1.Value = 1
                LO1.Value = 1
                RT.Value = 1
                RP.Value = 1
                RF.Value = 1
                HZ.Value = 1
                LF3.Value = 1
                LT4.Value = 1
                LF4.Value = 1
                LO4.Value = 1
            Case 2
                RTOL.Value = 0.0001
                LT1T.Enabled = False
                LF1T.Enabled = False
                LO1T.Enabled = False
                RTT.Enabled = False
                RPT.Enabled = False
                RFT.Enabled = False
                HZT.Enabled = False
                LF2T.Enabled = False
                LO2T.Enabled = False
                LT4T.Enabled = False
                LF4T.Enabled = False
                LO4T.Enabled = False
                LT1.Value = 1
                LF1.Value = 1
                LO1.Value = 1
                RT.Value = 1
                RP.Value = 1
                RF.Value = 1
                HZ.Value = 1
                LF2.Value = 1
                LO2.Value = 1
                LT4.Value = 1
                LF4.Value = 1
                LO4.Value = 1

        End Select
    End Sub

    Private Sub CDT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDT.SelectionChangeCommitted
        ' Only index 0 (CD 0.25) enables CDJT and the adjacent dimensions LADJ, HADJ and WADJ. The
        ' other choices disable them but leave their values as they are.
        Select Case CDT.SelectedIndex
            Case 0
                CD.Value = 0.25
                CDJT.Enabled = True
                LADJ.Enabled = True
                HADJ.Enabled = True
                WADJ.Enabled = True
            Case 1
                CD.Value = 0.5
                CDJT.Enabled = False
                LADJ.Enabled = False
                HADJ.Enabled = False
                WADJ.Enabled = False
            Case 2
                CD.Value = 1
                CDJT.Enabled = False
                LADJ.Enabled = False
                HADJ.Enabled = False
                WADJ.Enabled = False
            Case 3
                CD.Value = 2
                CDJT.Enabled = False
                LADJ.Enabled = False
                HADJ.Enabled = False
                WADJ.Enabled = False
        End Select
    End Sub

    Private Sub CIT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CIT.SelectionChangeCommitted
        ' As in each lookup handler below, an index with no matching case, including -1, leaves
        ' the factor at its previous value.
        Select Case CIT.SelectedIndex
            Case 0
                CI.Value = 1
            Case 1
                CI.Value = 0.5
            Case 2
                CI.Value = 0.1
        End Select
    End Sub

    Private Sub CTT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CTT.SelectionChangeCommitted
        ' Indexes 0 and 1 both give 1, and the Load default of index 2 gives CT 0.2.
        Select Case CTT.SelectedIndex
            Case 0
                CT.Value = 1
            Case 1
                CT.Value = 1
            Case 2
                CT.Value = 0.2
        End Select
    End Sub

    Private Sub CET_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CET.SelectionChangeCommitted
        ' The Load default of index 2 gives CE 0.1.
        Select Case CET.SelectedIndex
            Case 0
                CE.Value = 1
            Case 1
                CE.Value = 0.5
            Case 2
                CE.Value = 0.1
            Case 3
                CE.Value = 0.01
        End Select
    End Sub

    Private Sub CDJT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDJT.SelectionChangeCommitted
        ' Uses the same index-to-value table as CDT: 0.25, 0.5, 1 and 2.
        Select Case CDJT.SelectedIndex
            Case 0
                CDJ.Value = 0.25
            Case 1
                CDJ.Value = 0.5
            Case 2
                CDJ.Value = 1
            Case 3
                CDJ.Value = 2
        End Select
    End Sub

    Private Sub PTAT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTAT.SelectionChangeCommitted
        ' Indexes 2 and 3 both give 0.01 and index 4 gives 0. The Load default of index 1 gives
        ' PTA 0.1.
        Select Case PTAT.SelectedIndex
            Case 0
                PTA.Value = 1
            Case 1
                PTA.Value = 0.1
            Case 2
                PTA.Value = 0.01
            Case 3
                PTA.Value = 0.01
            Case 4
                PTA.Value = 0
        End Select
    End Sub

    Private Sub PBT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBT.SelectionChangeCommitted
        ' The values are not in sorted order: index 1 gives 0.1 and index 2 gives 0.2. The Load
        ' default of index 4 gives PB 0.02.
        Select Case PBT.SelectedIndex
            Case 0
                PB.Value = 1
            Case 1
                PB.Value = 0.1
            Case 2
                PB.Value = 0.2
            Case 3
                PB.Value = 0.05
            Case 4
                PB.Value = 0.02
            Case 5
                PB.Value = 0.01
            Case 6
                PB.Value = 0.001
        End Select
    End Sub

    Private Sub PSPDT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PSPDT.SelectionChangeCommitted
        ' The Load default of index 4 gives PSPD 0.001.
        Select Case PSPDT.SelectedIndex
            Case 0
                PSPD.Value = 1
            Case 1
                PSPD.Value = 0.05
            Case 2
                PSPD.Value = 0.02
            Case 3
                PSPD.Value = 0.01
            Case 4
                PSPD.Value = 0.001
        End Select
    End Sub

    Private Sub CLDT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CLDT.SelectionChangeCommitted
        ' Indexes 0 through 6 give 1 and indexes 7 through 9 give 0, so CLD is always either 0 or
        ' 1.
        Select Case CLDT.SelectedIndex
            Case 0
                CLD.Value = 1
            Case 1
                CLD.Value = 1
            Case 2
                CLD.Value = 1
            Case 3
                CLD.Value = 1
            Case 4
                CLD.Value = 1
            Case 5
                CLD.Value = 1
            Case 6
                CLD.Value = 1
            Case 7
                CLD.Value = 0
            Case 8
                CLD.Value = 0
            Case 9
                CLD.Value = 0
        End Select
    End Sub

    Private Sub CLIT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CLIT.SelectionChangeCommitted
        ' Indexes 0 and 1 give 1, indexes 2 to 4 give 0.2, 0.3 and 0.1, and indexes 5 to 9 all
        ' give 0.
        Select Case CLIT.SelectedIndex
            Case 0
                CLI.Value = 1
            Case 1
                CLI.Value = 1
            Case 2
                CLI.Value = 0.2
            Case 3
                CLI.Value = 0.3
            Case 4
                CLI.Value = 0.1
            Case 5
                CLI.Value = 0
            Case 6
                CLI.Value = 0
            Case 7
                CLI.Value = 0
            Case 8
                CLI.Value = 0
            Case 9
                CLI.Value = 0
        End Select
    End Sub

    Private Sub KS3T_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles KS3T.SelectionChangeCommitted
        ' Each step down the list gives a smaller factor, from 1 at index 0 to 0.0001 at index 3.
        Select Case KS3T.SelectedIndex
            Case 0
                KS3.Value = 1
            Case 1
                KS3.Value = 0.2
            Case 2
                KS3.Value = 0.01
            Case 3
                KS3.Value = 0.0001
        End Select
    End Sub

    ''' <summary>
    ''' Handles KS4T.ValueChanged only, so KS1 and KS2 follow KS1T and KS2T only when KS4T changes
    ''' or Load calls this method.
    ''' </summary>
    Private Sub KS4T_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles KS4T.ValueChanged
        KS1.Value = KS1T.Value
        KS2.Value = KS2T.Value
        If KS4T.ToString = "" Then
        Else
            ' KS4 is the reciprocal of KS4T; for example, KS4T 2 gives KS4 0.5.
            KS4.Value = 1 / KS4T.Value
        End If
    End Sub

    Private Sub PTUT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTUT.SelectionChangeCommitted
        ' Index 3 gives 0, and the Load default of index 2 gives PTU 0.01.
        Select Case PTUT.SelectedIndex
            Case 0
                PTU.Value = 1
            Case 1
                PTU.Value = 0.1
            Case 2
                PTU.Value = 0.01
            Case 3
                PTU.Value = 0
        End Select
    End Sub

    Private Sub PEBT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PEBT.SelectionChangeCommitted
        ' Uses the same values as PSPDT; the Load default of index 1 gives PEB 0.05.
        Select Case PEBT.SelectedIndex
            Case 0
                PEB.Value = 1
            Case 1
                PEB.Value = 0.05
            Case 2
                PEB.Value = 0.02
            Case 3
                PEB.Value = 0.01
            Case 4
                PEB.Value = 0.001
        End Select
    End Sub

    Private Sub PLDT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLDT.SelectionChangeCommitted
        ' Indexes 0 to 2 give 1. The later values fall in separate runs: 0.95 to 0.8, 0.9 to 0.1,
        ' and 0.6 to 0.02.
        Select Case PLDT.SelectedIndex
            Case 0
                PLD.Value = 1
            Case 1
                PLD.Value = 1
            Case 2
                PLD.Value = 1
            Case 3
                PLD.Value = 0.95
            Case 4
                PLD.Value = 0.9
            Case 5
                PLD.Value = 0.8
            Case 6
                PLD.Value = 0.9
            Case 7
                PLD.Value = 0.8
            Case 8
                PLD.Value = 0.6
            Case 9
                PLD.Value = 0.3
            Case 10
                PLD.Value = 0.1
            Case 11
                PLD.Value = 0.6
            Case 12
                PLD.Value = 0.4
            Case 13
                PLD.Value = 0.2
            Case 14
                PLD.Value = 0.04
            Case 15
                PLD.Value = 0.02
        End Select
    End Sub

    Private Sub PLIT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLIT.SelectionChangeCommitted
        ' Two descending runs: indexes 0 to 4 go from 1 to 0.1, and indexes 5 to 9 go from 1 to
        ' 0.04.
        Select Case PLIT.SelectedIndex
            Case 0
                PLI.Value = 1
            Case 1
                PLI.Value = 0.6
            Case 2
                PLI.Value = 0.3
            Case 3
                PLI.Value = 0.16
            Case 4
                PLI.Value = 0.1
            Case 5
                PLI.Value = 1
            Case 6
                PLI.Value = 0.5
            Case 7
                PLI.Value = 0.2
            Case 8
                PLI.Value = 0.08
            Case 9
                PLI.Value = 0.04
        End Select
    End Sub

End Class
