' Runs a lightning risk assessment on a form. Each combo-box handler writes a preset factor into
' its paired numeric input. An edit tracker marks results as stale, and ResultB_Click turns the
' inputs into collection areas, event counts, probabilities and risk components, then compares the
' total with RTOL. Intermediate results are written to output controls and read back by later
' formulas, so the order of those assignments matters. The RTOLT index picks one of three loss
' categories: only that one is computed, and the other two are blanked. eDSaveProjectParameters
' copies inputs and displayed results into a DataRow, so it reflects the last calculation shown.
Partial Public Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Maps the LT1T choice to a factor in LT1, which ResultB_Click uses in D1Life; any index not
    ''' listed leaves LT1 as it was.
    ''' </summary>
    Private Sub LT1T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LT1T.SelectionChangeCommitted
        Select Case LT1T.SelectedIndex
            Case 0
                LT1.Value = 0.01
            Case 1

            Case 2

        End Select

    End Sub

    ''' <summary>
    ''' Indices 0 and 1 both give 0.1, so those two choices give the same result; the factor feeds
    ''' D2Life through LF1.
    ''' </summary>
    Private Sub LF1T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LF1T.SelectionChangeCommitted
        Select Case LF1T.SelectedIndex
            Case 0
                LF1.Value = 0.1
            Case 1
                LF1.Value = 0.1
            Case 2
                LF1.Value = 0.05
            Case 3
                LF1.Value = 0.02
            Case 4
                LF1.Value = 0.01
        End Select

    End Sub

    ''' <summary>
    ''' Each step down the list divides the factor by ten (0.1, 0.01, 0.001); LO1 scales D3Life and
    ''' so RC, RM, RW and RZ for the life category.
    ''' </summary>
    Private Sub LO1T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LO1T.SelectionChangeCommitted
        Select Case LO1T.SelectedIndex
            Case 0
                LO1.Value = 0.1
            Case 1
                LO1.Value = 0.01
            Case 2
                LO1.Value = 0.001
        End Select

    End Sub

    ''' <summary>
    ''' RT drops tenfold per index, from 0.01 to 0.00001, and multiplies D1Life, so it scales RA and
    ''' RU for the life category.
    ''' </summary>
    Private Sub RTT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTT.SelectionChangeCommitted
        Select Case RTT.SelectedIndex
            Case 0
                RT.Value = 0.01
            Case 1
                RT.Value = 0.001
            Case 2
                RT.Value = 0.0001
            Case 3
                RT.Value = 0.00001
        End Select

    End Sub

    ''' <summary>
    ''' RP multiplies D2 in all three loss categories, so moving from index 0 (1.0) to index 2 (0.2)
    ''' cuts every RB and RV term to a fifth.
    ''' </summary>
    Private Sub RPT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPT.SelectionChangeCommitted
        Select Case RPT.SelectedIndex
            Case 0
                RP.Value = 1.0
            Case 1
                RP.Value = 0.5
            Case 2
                RP.Value = 0.2
        End Select

    End Sub

    ''' <summary>
    ''' Indices 0 and 3 both set 1.0, and indices 2 and 5 both set 0.001. Index 6 sets 0, which
    ''' zeroes D2 in every category and with it RB and RV, leaving R1 to the other components.
    ''' </summary>
    Private Sub RFT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RFT.SelectionChangeCommitted
        Select Case RFT.SelectedIndex
            Case 0
                RF.Value = 1.0
            Case 1
                RF.Value = 0.1
            Case 2
                RF.Value = 0.001
            Case 3
                RF.Value = 1.0
            Case 4
                RF.Value = 0.01
            Case 5
                RF.Value = 0.001
            Case 6
                RF.Value = 0.0
        End Select

    End Sub

    ''' <summary>
    ''' HZ only enters D2Life, so it affects just the life category. Indices 2 and 3 both give 5.0.
    ''' </summary>
    Private Sub HZT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HZT.SelectionChangeCommitted
        Select Case HZT.SelectedIndex
            Case 0
                HZ.Value = 1.0
            Case 1
                HZ.Value = 2.0
            Case 2
                HZ.Value = 5.0
            Case 3
                HZ.Value = 5.0
            Case 4
                HZ.Value = 10.0
        End Select

    End Sub

    ''' <summary>
    ''' LF2 is used only in D2Service, so it matters only when RTOLT index 1 is selected.
    ''' </summary>
    Private Sub LF2T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LF2T.SelectionChangeCommitted
        Select Case LF2T.SelectedIndex
            Case 0
                LF2.Value = 0.1
            Case 1
                LF2.Value = 0.01
        End Select

    End Sub

    ''' <summary>
    ''' LO2 feeds D3Service, which multiplies RC, RM, RW and RZ for the service category.
    ''' </summary>
    Private Sub LO2T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LO2T.SelectionChangeCommitted
        Select Case LO2T.SelectedIndex
            Case 0
                LO2.Value = 0.01
            Case 1
                LO2.Value = 0.001
        End Select

    End Sub

    ''' <summary>
    ''' LF3 is used only in D2Heritage, so it matters only for RTOLT index 2.
    ''' </summary>
    Private Sub LF3T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LF3T.SelectionChangeCommitted
        Select Case LF3T.SelectedIndex
            Case 0
                LF3.Value = 1.0
            Case 1
                LF3.Value = 0.1
        End Select

    End Sub

    ''' <summary>
    ''' LT4 is stored by eDSaveProjectParameters but not read by ResultB_Click.
    ''' </summary>
    Private Sub LT4T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LT4T.SelectionChangeCommitted
        Select Case LT4T.SelectedIndex
            Case 0
                LT4.Value = 0.01
            Case 1

            Case 2

        End Select

    End Sub

    ''' <summary>
    ''' LF4, like LT4 and LO4, is saved with the project but takes no part in the calculation.
    ''' </summary>
    Private Sub LF4T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LF4T.SelectionChangeCommitted
        Select Case LF4T.SelectedIndex
            Case 0
                LF4.Value = 1.0
            Case 1
                LF4.Value = 0.5
            Case 2
                LF4.Value = 0.2
            Case 3
                LF4.Value = 0.1
        End Select

    End Sub

    ''' <summary>
    ''' The factor falls tenfold per index, from 0.1 to 0.0001; it is written to LO4 and saved.
    ''' </summary>
    Private Sub LO4T_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LO4T.SelectionChangeCommitted
        Select Case LO4T.SelectedIndex
            Case 0
                LO4.Value = 0.1
            Case 1
                LO4.Value = 0.01
            Case 2
                LO4.Value = 0.001
            Case 3
                LO4.Value = 0.0001
        End Select

    End Sub

    ''' <summary>
    ''' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx controls under InputTabT are
    ''' watched; edits to other control types do not invalidate results. Handlers are added on every
    ''' call, so a second call makes eDFormChanged run twice per edit.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' The type tests run in ElseIf order, so each control gets at most one handler: the first
        ' matching type wins.
        Dim eDCntrls As List(Of Control)
        eDCntrls = dradaRioPopulateChildControlList(InputTabT)
        For Each eDCntrl As Control In eDCntrls
            If TypeOf eDCntrl Is CheckBox Then
                AddHandler DirectCast(eDCntrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is RadioButton Then
                AddHandler DirectCast(eDCntrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is TextBox Then
                AddHandler DirectCast(eDCntrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(eDCntrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(eDCntrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' ResultB is shown so that the user can recalculate. Both result tabs stay disabled until
    ''' ResultB_Click finishes, so figures that no longer match the inputs cannot be viewed or
    ''' saved.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    ''' <summary>
    ''' Both tabs are disabled before validation. A failed check returns early, so the tabs stay
    ''' disabled until a run succeeds.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False


        ' Only these sixteen controls go through the null check; the other inputs read below are
        ' used as they stand.
        Dim eDInputControlsCheck As New List(Of Control)({W, TZ, NZ, NT, L, H, BLDGNO, BLDGNAME, WADJ, TD, LL, LADJ, KS2, KS1, HADJ, KS4})
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", eDInputControlsCheck.ToArray) = False Then
            Exit Sub
        End If
        ' Every input is read once into a local, so the formulas below work from one consistent
        ' snapshot of the form.
        Dim eDInput_BLDGNAME As String = BLDGNAME.Text
        Dim eDInput_BLDGNO As String = BLDGNO.Text
        Dim eDInput_PLACET As String = PLACET.Text
        Dim eDInput_RTOLT As String = RTOL.Text
        Dim eDInput_L As Double = L.Value
        Dim eDInput_W As Double = W.Value
        Dim eDInput_H As Double = H.Value
        Dim eDInput_NZ As Double = NZ.Value
        Dim eDInput_NT As Double = NT.Value
        Dim eDInput_TZ As Double = TZ.Value
        Dim eDInput_PTA As Double = PTA.Value
        Dim eDInput_PB As Double = PB.Value
        Dim eDInput_PSPD As Double = PSPD.Value
        Dim eDInput_CLD As Double = CLD.Value
        Dim eDInput_KS3 As Double = KS3.Value
        Dim eDInput_KS4 As Double = KS4.Value
        Dim eDInput_PTU As Double = PTU.Value
        Dim eDInput_PEB As Double = PEB.Value
        Dim eDInput_PLD As Double = PLD.Value
        Dim eDInput_PLI As Double = PLI.Value
        Dim eDInput_CLI As Double = CLI.Value
        Dim eDInput_RF As Double = RF.Value
        Dim eDInput_LT1 As Double = LT1.Value
        Dim eDInput_LF1 As Double = LF1.Value
        Dim eDInput_HZ As Double = HZ.Value
        Dim eDInput_RP As Double = RP.Value
        Dim eDInput_LO1 As Double = LO1.Value
        Dim eDInput_LF2 As Double = LF2.Value
        Dim eDInput_LO2 As Double = LO2.Value
        Dim eDInput_LF3 As Double = LF3.Value
        Dim eDInput_RT As Double = RT.Value
        Dim eDInput_KS1 As Double = KS1.Value
        Dim eDInput_KS2 As Double = KS2.Value
        Dim eDInput_CT As Double = CT.Value
        Dim eDInput_LL As Double = LL.Value
        Dim eDInput_CI As Double = CI.Value
        Dim eDInput_CE As Double = CE.Value
        Dim eDInput_TD As Double = TD.Value
        Dim eDInput_CD As Double = CD.Value
        Dim eDInput_CDJ As Double = CDJ.Value
        Dim eDInput_LADJ As Double = LADJ.Value
        Dim eDInput_WADJ As Double = WADJ.Value
        Dim eDInput_HADJ As Double = HADJ.Value

        'frequency of lightning flashes
        NGTT.Value = 0.1 * eDInput_TD
        'area of structure
        ADTT.Value = eDInput_L * eDInput_W + (2 * (3 * eDInput_H) * (eDInput_L + eDInput_W)) + (Math.PI * (3 * eDInput_H) ^ 2)
        'area of structure
        If STRUCTURETYPET.Text = "Flat Roof" Then
            ' A flat roof takes no separate area, so ND uses AD alone. Example: NG = 4, AD ≈
            ' 1806.86, CD = 1 gives ND ≈ 0.00723.
            ADDASHTT.Value = 0
            NDTT.Value = NGTT.Value * ADTT.Value * eDInput_CD * 0.000001
        Else
            ' For other roofs, the area comes from HPT instead of H, and ND uses whichever of AD
            ' and ADDASH is larger.
            ADDASHTT.Value = Math.PI * (3 * HPT.Value) ^ 2
            NDTT.Value = NGTT.Value * Math.Max(ADTT.Value, ADDASHTT.Value) * eDInput_CD * 0.000001
        End If
        'area of adjacent building
        ADJTT.Value = eDInput_LADJ * eDInput_WADJ + (2 * (3 * eDInput_HADJ) * (eDInput_LADJ + eDInput_WADJ)) + (Math.PI * (3 * eDInput_HADJ) ^ 2)
        ' Reads CDJ and CT straight from their controls instead of the locals; both hold the same
        ' values at this point.
        NDJTT.Value = NGTT.Value * ADJTT.Value * CDJ.Value * CT.Value * 0.000001
        'for underground lines
        AMTT.Value = 1000 * (eDInput_L + eDInput_W) + 785398.1633974483
        NMTT.Value = NGTT.Value * AMTT.Value * 0.000001
        'for overhead power supply
        ALTT.Value = 40 * eDInput_LL
        ' Example: LL = 1000 gives AL = 40000. With NG = 4 and CI, CE and CT all 1, NL = 4 · 40000
        ' · 1e-6 = 0.16.
        NLTT.Value = NGTT.Value * ALTT.Value * CI.Value * CE.Value * CT.Value * 0.000001
        'for overhead communication lines
        AITT.Value = 4000 * eDInput_LL
        ' AI uses 4000 per unit of LL against 40 for AL, so NI is one hundred times NL for the
        ' same factors.
        NITT.Value = NGTT.Value * AITT.Value * CI.Value * CE.Value * CT.Value * 0.000001
        PATT.Value = eDInput_PTA * eDInput_PB
        PCTT.Value = eDInput_PSPD * eDInput_CLD
        ' The four factors are multiplied and then squared. Example: KS1 = 0.5 with the others at
        ' 1 gives PMS = 0.25, and PM = PSPD · 0.25.
        PMSTT.Value = ((eDInput_KS1 * eDInput_KS2 * eDInput_KS3 * eDInput_KS4) ^ 2)
        PMTT.Value = eDInput_PSPD * PMSTT.Value
        PUTT.Value = eDInput_PTU * eDInput_PEB * eDInput_PLD * eDInput_CLD
        PVTT.Value = eDInput_PEB * eDInput_PLD * eDInput_CLD
        PWTT.Value = eDInput_PSPD * eDInput_PLD * eDInput_CLD
        PZTT.Value = eDInput_PSPD * eDInput_PLI * eDInput_CLI
        ' RTOLT index 0 computes the life category. An index outside 0 to 2 runs none of the three
        ' branches and leaves every result control as it was.
        If RTOLT.SelectedIndex = 0 Then

            ' NZ/NT and TZ/8760 are both ratios: NZ = NT and TZ = 8760 make each 1, while TZ =
            ' 2190 makes the second 0.25. NT = 0 makes the Double division give Infinity or NaN
            ' rather than throw.
            D1LifeTT.Value = eDInput_RT * eDInput_LT1 * (eDInput_NZ / eDInput_NT) * (eDInput_TZ / 8760)
            D2LifeTT.Value = eDInput_RP * eDInput_RF * eDInput_HZ * eDInput_LF1 * (eDInput_NZ / eDInput_NT) * (eDInput_TZ / 8760)
            D3LifeTT.Value = eDInput_LO1 * (eDInput_NZ / eDInput_NT) * (eDInput_TZ / 8760)

            ' Each component multiplies an event count (ND, NM, NL + NDJ or NI) by a probability
            ' and a loss factor. The formulas read NDTT, PATT and the others back from the
            ' controls set above, so those assignments must come first.
            RALifeTT.Value = NDTT.Value * PATT.Value * D1LifeTT.Value
            RBLifeTT.Value = NDTT.Value * eDInput_PB * D2LifeTT.Value
            RCLifeTT.Value = NDTT.Value * PCTT.Value * D3LifeTT.Value
            RMLifeTT.Value = NMTT.Value * PMTT.Value * D3LifeTT.Value
            RULifeTT.Value = (NLTT.Value + NDJTT.Value) * PUTT.Value * D1LifeTT.Value
            RVLifeTT.Value = (NLTT.Value + NDJTT.Value) * PVTT.Value * D2LifeTT.Value
            RWLifeTT.Value = (NLTT.Value + NDJTT.Value) * PWTT.Value * D3LifeTT.Value
            RZLifeTT.Value = NITT.Value * PZTT.Value * D3LifeTT.Value
            ' R1 is the sum of all eight components.
            R1LifeTT.Value = RALifeTT.Value + RBLifeTT.Value + RCLifeTT.Value + RMLifeTT.Value + RULifeTT.Value + RVLifeTT.Value + RWLifeTT.Value + RZLifeTT.Value
            RTLifeTT.Value = RTOL.Value
            ' The comparison is strict, so R1 exactly equal to RTOL reports that protection is
            ' required.
            If R1LifeTT.Value < RTOL.Value Then
                RTOLLifeTT.Text = "R1<RT"
                CONCLUSIONLifeTT.Text = "STRUCTURE IS PROTECTED"
            Else
                RTOLLifeTT.Text = "R1>RT"
                CONCLUSIONLifeTT.Text = "PROTECTION IS REQUIRED"
            End If

            ' The service and heritage outputs are blanked so that results from an earlier run in
            ' another category are not shown or saved next to these.
            D2ServiceTT.ValueObject = Nothing
            D3ServiceTT.ValueObject = Nothing
            RBServiceTT.ValueObject = Nothing
            RCServiceTT.ValueObject = Nothing
            RMServiceTT.ValueObject = Nothing
            RVServiceTT.ValueObject = Nothing
            RWServiceTT.ValueObject = Nothing
            RZServiceTT.ValueObject = Nothing
            R1ServiceTT.ValueObject = Nothing
            RTServiceTT.ValueObject = Nothing
            RTOLServiceTT.Text = "N.A."
            CONCLUSIONServiceTT.Text = "N.A."

            D2HeritageTT.ValueObject = Nothing
            RBHeritageTT.ValueObject = Nothing
            RVHeritageTT.ValueObject = Nothing
            R1HeritageTT.ValueObject = Nothing
            RTHeritageTT.ValueObject = Nothing
            RTOLHeritageTT.Text = "N.A."
            CONCLUSIONHeritageTT.Text = "N.A."
        End If
        ' RTOLT index 1 computes the service category. Its D2 and D3 have no TZ/8760 term, and it
        ' has no RA or RU components.
        If RTOLT.SelectedIndex = 1 Then
            RTServiceTT.Value = RTOL.Value
            D2ServiceTT.Value = eDInput_RP * eDInput_RF * eDInput_LF2 * eDInput_NZ / eDInput_NT
            D3ServiceTT.Value = eDInput_LO2 * eDInput_NZ / eDInput_NT

            ' CF5 and CF7 hold the D2 and D3 values as read back from their controls, and every
            ' service component below uses them.
            Dim CF5 As Double = D2ServiceTT.Value
            Dim CF7 As Double = D3ServiceTT.Value
            'RB
            RBServiceTT.Value = NDTT.Value * eDInput_PB * CF5
            'RC
            RCServiceTT.Value = NDTT.Value * PCTT.Value * CF7
            'RM
            RMServiceTT.Value = NMTT.Value * PMTT.Value * CF7
            'RV
            RVServiceTT.Value = (NLTT.Value + NDJTT.Value) * (PVTT.Value * CF5)
            'RW
            RWServiceTT.Value = (NLTT.Value + NDJTT.Value) * PWTT.Value * CF7
            'RZ
            RZServiceTT.Value = NITT.Value * PZTT.Value * CF7
            'R1
            R1ServiceTT.Value = RBServiceTT.Value + RCServiceTT.Value + RMServiceTT.Value + RVServiceTT.Value + RWServiceTT.Value + RZServiceTT.Value
            RTServiceTT.Value = RTOL.Value
            ' Same strict comparison as the life branch: a tie gives "PROTECTION IS REQUIRED".
            If R1ServiceTT.Value < RTOL.Value Then
                RTOLServiceTT.Text = "R1<RT"
                CONCLUSIONServiceTT.Text = "STRUCTURE IS PROTECTED"
            Else
                RTOLServiceTT.Text = "R1>RT"
                CONCLUSIONServiceTT.Text = "PROTECTION IS REQUIRED"
            End If

            ' The life and heritage outputs are blanked so that only the service results stay
            ' populated for display and saving.
            D1LifeTT.ValueObject = Nothing
            D2LifeTT.ValueObject = Nothing
            D3LifeTT.ValueObject = Nothing
            RALifeTT.ValueObject = Nothing
            RBLifeTT.ValueObject = Nothing
            RCLifeTT.ValueObject = Nothing
            RMLifeTT.ValueObject = Nothing
            RULifeTT.ValueObject = Nothing
            RVLifeTT.ValueObject = Nothing
            RWLifeTT.ValueObject = Nothing
            RZLifeTT.ValueObject = Nothing
            R1LifeTT.ValueObject = Nothing
            RTLifeTT.ValueObject = Nothing
            RTOLLifeTT.Text = "N.A."
            CONCLUSIONLifeTT.Text = "N.A."

            D2HeritageTT.ValueObject = Nothing
            RBHeritageTT.ValueObject = Nothing
            RVHeritageTT.ValueObject = Nothing
            R1HeritageTT.ValueObject = Nothing
            RTHeritageTT.ValueObject = Nothing
            RTOLHeritageTT.Text = "N.A."
            CONCLUSIONHeritageTT.Text = "N.A."
        End If
        ' RTOLT index 2 computes the heritage category, where R1 is only RB + RV, both driven by
        ' D2.
        If RTOLT.SelectedIndex = 2 Then
            D2HeritageTT.Value = eDInput_RP * eDInput_RF * eDInput_LF3 * eDInput_NZ / eDInput_NT

            Dim CF5 As Double = D2HeritageTT.Value
            'RB
            RBHeritageTT.Value = NDTT.Value * eDInput_PB * CF5
            'RV
            RVHeritageTT.Value = (NLTT.Value + NDJTT.Value) * PVTT.Value * CF5
            'R1
            R1HeritageTT.Value = RBHeritageTT.Value + RVHeritageTT.Value
            RTHeritageTT.Value = RTOL.Value
            ' A tie with RTOL again falls to the "R1>RT" branch.
            If R1HeritageTT.Value < RTOL.Value Then
                RTOLHeritageTT.Text = "R1<RT"
                CONCLUSIONHeritageTT.Text = "STRUCTURE IS PROTECTED"
            Else
                RTOLHeritageTT.Text = "R1>RT"
                CONCLUSIONHeritageTT.Text = "PROTECTION IS REQUIRED"
            End If

            ' The life and service outputs are blanked, leaving only the heritage figures.
            D1LifeTT.ValueObject = Nothing
            D2LifeTT.ValueObject = Nothing
            D3LifeTT.ValueObject = Nothing
            RALifeTT.ValueObject = Nothing
            RBLifeTT.ValueObject = Nothing
            RCLifeTT.ValueObject = Nothing
            RMLifeTT.ValueObject = Nothing
            RULifeTT.ValueObject = Nothing
            RVLifeTT.ValueObject = Nothing
            RWLifeTT.ValueObject = Nothing
            RZLifeTT.ValueObject = Nothing
            R1LifeTT.ValueObject = Nothing
            RTLifeTT.ValueObject = Nothing
            RTOLLifeTT.Text = "N.A."
            CONCLUSIONLifeTT.Text = "N.A."

            D2ServiceTT.ValueObject = Nothing
            D3ServiceTT.ValueObject = Nothing
            RBServiceTT.ValueObject = Nothing
            RCServiceTT.ValueObject = Nothing
            RMServiceTT.ValueObject = Nothing
            RVServiceTT.ValueObject = Nothing
            RWServiceTT.ValueObject = Nothing
            RZServiceTT.ValueObject = Nothing
            R1ServiceTT.ValueObject = Nothing
            RTServiceTT.ValueObject = Nothing
            RTOLServiceTT.Text = "N.A."
            CONCLUSIONServiceTT.Text = "N.A."
        End If
        ' Shows only the loss tab that matches the computed category; an index not listed leaves
        ' tab visibility unchanged.
        Select Case RTOLT.SelectedIndex
            Case 0
                LosAssessmentLifeTabTT.Visible = True
                LosAssessmentServiceTabTT.Visible = False
                LosAssessmentHeritageTabTT.Visible = False
            Case 1
                LosAssessmentLifeTabTT.Visible = False
                LosAssessmentServiceTabTT.Visible = True
                LosAssessmentHeritageTabTT.Visible = False
            Case 2
                LosAssessmentLifeTabTT.Visible = False
                LosAssessmentServiceTabTT.Visible = False
                LosAssessmentHeritageTabTT.Visible = True
        End Select
        ' The result and saved tabs are enabled again only here, after a full run; the results
        ' page is then brought to the front.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        TextExtra = "*"
        ResultsTabT.Enabled = True
        eDTabControl.SelectedPage = ResultsTabT

    End Sub

    ''' <summary>
    ''' Copies each input and result into a DataRow column of the same or a related name. The row's
    ''' table must define every column used here, or the DataRow indexer throws ArgumentException.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        ' Stamps the row with the program's version number and date.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("BLDGNAME") = BLDGNAME.Text
        eDRow("BLDGNO") = BLDGNO.Text
        eDRow("PLACET") = PLACET.Text
        eDRow("PLACEVALUE") = PLACEVALUET.Value
        eDRow("STRUCTURETYPE") = STRUCTURETYPET.Text
        ' Most factors are stored twice: the combo text (the …T column) and the numeric value, so
        ' both the choice and the number used can be restored.
        eDRow("L") = L.Value
        eDRow("W") = W.Value
        eDRow("H") = H.Value
        eDRow("HMax") = HPT.Value
        eDRow("RTOLT") = RTOLT.Text
        eDRow("RTOL") = RTOL.Value
        eDRow("LT") = LTT.Value
        eDRow("NZ") = NZ.Value
        eDRow("NT") = NT.Value
        eDRow("TZ") = TZ.Value
        eDRow("CDT") = CDT.Text
        eDRow("CD") = CD.Value
        eDRow("CIT") = CIT.Text
        eDRow("CI") = CI.Value
        eDRow("CTT") = CTT.Text
        eDRow("CT") = CT.Value
        eDRow("CET") = CET.Text
        eDRow("CE") = CE.Value
        eDRow("TD") = TD.Value
        eDRow("LL") = LL.Value
        eDRow("LADJ") = LADJ.Value
        eDRow("WADJ") = WADJ.Value
        eDRow("HADJ") = HADJ.Value
        eDRow("CDJT") = CDJT.Text
        eDRow("CDJ") = CDJ.Value
        eDRow("KS1") = KS1.Value
        eDRow("KS2") = KS2.Value
        ' KS1T, KS2T and KS4T are written from .Value, while the other paired controls are written
        ' from .Text.
        eDRow("KS1T") = KS1T.Value
        eDRow("KS2T") = KS2T.Value
        eDRow("PTAT") = PTAT.Text
        eDRow("PTA") = PTA.Value
        eDRow("PBT") = PBT.Text
        eDRow("PB") = PB.Value
        eDRow("PSPDT") = PSPDT.Text
        eDRow("PSPD") = PSPD.Value
        eDRow("CLDT") = CLDT.Text
        eDRow("CLD") = CLD.Value
        eDRow("CLIT") = CLIT.Text
        eDRow("CLI") = CLI.Value
        eDRow("KS3T") = KS3T.Text
        eDRow("KS3") = KS3.Value
        eDRow("KS4T") = KS4T.Value
        eDRow("KS4") = KS4.Value
        eDRow("PTUT") = PTUT.Text
        eDRow("PTU") = PTU.Value
        eDRow("PEBT") = PEBT.Text
        eDRow("PEB") = PEB.Value
        eDRow("PLDT") = PLDT.Text
        eDRow("PLD") = PLD.Value
        eDRow("PLIT") = PLIT.Text
        eDRow("PLI") = PLI.Value
        eDRow("LT1T") = LT1T.Text
        eDRow("LT1") = LT1.Value
        eDRow("LF1T") = LF1T.Text
        eDRow("LF1") = LF1.Value
        eDRow("LO1T") = LO1T.Text
        eDRow("LO1") = LO1.Value
        eDRow("RTT") = RTT.Text
        eDRow("RT") = RT.Value
        eDRow("RPT") = RPT.Text
        eDRow("RP") = RP.Value
        eDRow("RFT") = RFT.Text
        eDRow("RF") = RF.Value
        eDRow("HZT") = HZT.Text
        eDRow("HZ") = HZ.Value
        eDRow("LF2T") = LF2T.Text
        eDRow("LF2") = LF2.Value
        eDRow("LO2T") = LO2T.Text
        eDRow("LO2") = LO2.Value
        eDRow("LF3T") = LF3T.Text
        eDRow("LF3") = LF3.Value
        eDRow("LT4T") = LT4T.Text
        eDRow("LT4") = LT4.Value
        eDRow("LF4T") = LF4T.Text
        eDRow("LF4") = LF4.Value
        eDRow("LO4T") = LO4T.Text
        eDRow("LO4") = LO4.Value
        ' Results are read from the output controls, so they match the last ResultB_Click. In the
        ' two categories not computed, those controls were blanked by setting ValueObject to
        ' Nothing.
        eDRow("NG") = NGTT.Value
        eDRow("AD") = ADTT.Value
        eDRow("ADDASH") = ADDASHTT.Value
        eDRow("ND") = NDTT.Value
        eDRow("ADJ") = ADJTT.Value
        eDRow("NDJ") = NDJTT.Value
        eDRow("AM") = AMTT.Value
        eDRow("NM") = NMTT.Value
        eDRow("AL") = ALTT.Value
        eDRow("NL") = NLTT.Value
        eDRow("AI") = AITT.Value
        eDRow("NI") = NITT.Value
        eDRow("PA") = PATT.Value
        eDRow("PC") = PCTT.Value
        eDRow("PMS") = PMSTT.Value
        eDRow("PM") = PMTT.Value
        eDRow("PU") = PUTT.Value
        eDRow("PV") = PVTT.Value
        eDRow("PW") = PWTT.Value
        eDRow("PZ") = PZTT.Value
        eDRow("D1Life") = D1LifeTT.Value
        eDRow("D2Life") = D2LifeTT.Value
        eDRow("D3Life") = D3LifeTT.Value
        eDRow("RALife") = RALifeTT.Value
        eDRow("RBLife") = RBLifeTT.Value
        eDRow("RCLife") = RCLifeTT.Value
        eDRow("RMLife") = RMLifeTT.Value
        eDRow("RULife") = RULifeTT.Value
        eDRow("RVLife") = RVLifeTT.Value
        eDRow("RWLife") = RWLifeTT.Value
        eDRow("RZLife") = RZLifeTT.Value
        eDRow("R1Life") = R1LifeTT.Value
        eDRow("RTLife") = RTLifeTT.Value
        ' Verdict strings are stored as displayed, including "N.A." for categories that were not
        ' computed.
        eDRow("RTOLLife") = RTOLLifeTT.Text
        eDRow("CONCLUSIONLife") = CONCLUSIONLifeTT.Text
        eDRow("D2Service") = D2ServiceTT.Value
        eDRow("D3Service") = D3ServiceTT.Value
        eDRow("RBService") = RBServiceTT.Value
        eDRow("RCService") = RCServiceTT.Value
        eDRow("RMService") = RMServiceTT.Value
        eDRow("RVService") = RVServiceTT.Value
        eDRow("RWService") = RWServiceTT.Value
        eDRow("RZService") = RZServiceTT.Value
        eDRow("R1Service") = R1ServiceTT.Value
        eDRow("RTService") = RTServiceTT.Value
        eDRow("RTOLService") = RTOLServiceTT.Text
        eDRow("CONCLUSIONService") = CONCLUSIONServiceTT.Text
        eDRow("D2Heritage") = D2HeritageTT.Value
        eDRow("RBHeritage") = RBHeritageTT.Value
        eDRow("RVHeritage") = RVHeritageTT.Value
        eDRow("R1Heritage") = R1HeritageTT.Value
        eDRow("RTHeritage") = RTHeritageTT.Value
        eDRow("RTOLHeritage") = RTOLHeritageTT.Text
        eDRow("CONCLUSIONHeritage") = CONCLUSIONHeritageTT.Text
        eDRow("Remarks") = RemarksT.Text
    End Sub

End Class
