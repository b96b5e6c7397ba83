' Saves and reloads lightning risk assessment calculations as rows of the shared "Lightning
' Protection Risk Assessment IEC:62305" table, keyed by Design ID. Saving first validates the
' project details. It may replace rows that have the same Design ID after the user confirms, then
' adds a new row filled by eDSaveProjectParameters and refreshes the saved-calculations grid. The
' grid lists each distinct Design ID, name, revision and date combination. Opening takes the
' Design ID of the grid's current row, finds the matching table row and copies its columns back
' into the form controls. The shared field dradaRioRecordRow carries the row between lookup and
' load or save.
Imports dradaRio.dradaRioGlobals
Imports eDControlLibrary
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Partial Public Class eDLightningProtectionIECF
    Inherits KryptonForm
#Region "Project Saving & Opening"

    ''' <summary>
    ''' Copies one saved row back into the form by column name, using Text for descriptive fields
    ''' and Value for numeric ones; some controls read a column under a different name, such as HPT
    ''' from "HMax" and NGTT from "NG". Every column except Remarks is assigned directly, so the row
    ''' must hold a value convertible to each control's property.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        BLDGNAME.Text = eDRow.Item("BLDGNAME")
        BLDGNO.Text = eDRow.Item("BLDGNO")
        PLACEVALUET.Value = eDRow.Item("PLACEVALUE")
        STRUCTURETYPET.Text = eDRow.Item("STRUCTURETYPE")
        L.Value = eDRow.Item("L")
        W.Value = eDRow.Item("W")
        H.Value = eDRow.Item("H")
        HPT.Value = eDRow.Item("HMax")
        RTOLT.Text = eDRow.Item("RTOLT")
        RTOL.Value = eDRow.Item("RTOL")
        LTT.Value = eDRow.Item("LT")
        NZ.Value = eDRow.Item("NZ")
        NT.Value = eDRow.Item("NT")
        TZ.Value = eDRow.Item("TZ")
        CDT.Text = eDRow.Item("CDT")
        CD.Value = eDRow.Item("CD")
        CIT.Text = eDRow.Item("CIT")
        CI.Value = eDRow.Item("CI")
        CTT.Text = eDRow.Item("CTT")
        CT.Value = eDRow.Item("CT")
        CET.Text = eDRow.Item("CET")
        CE.Value = eDRow.Item("CE")
        TD.Value = eDRow.Item("TD")
        LL.Value = eDRow.Item("LL")
        LADJ.Value = eDRow.Item("LADJ")
        WADJ.Value = eDRow.Item("WADJ")
        HADJ.Value = eDRow.Item("HADJ")
        CDJT.Text = eDRow.Item("CDJT")
        CDJ.Value = eDRow.Item("CDJ")
        KS1.Value = eDRow.Item("KS1")
        KS2.Value = eDRow.Item("KS2")
        KS1T.Value = eDRow.Item("KS1T")
        KS2T.Value = eDRow.Item("KS2T")
        PTAT.Text = eDRow.Item("PTAT")
        PTA.Value = eDRow.Item("PTA")
        PBT.Text = eDRow.Item("PBT")
        PB.Value = eDRow.Item("PB")
        PSPDT.Text = eDRow.Item("PSPDT")
        PSPD.Value = eDRow.Item("PSPD")
        CLDT.Text = eDRow.Item("CLDT")
        CLD.Value = eDRow.Item("CLD")
        CLIT.Text = eDRow.Item("CLIT")
        CLI.Value = eDRow.Item("CLI")
        KS3T.Text = eDRow.Item("KS3T")
        KS3.Value = eDRow.Item("KS3")
        KS4T.Value = eDRow.Item("KS4T")
        KS4.Value = eDRow.Item("KS4")
        PTUT.Text = eDRow.Item("PTUT")
        PTU.Value = eDRow.Item("PTU")
        PEBT.Text = eDRow.Item("PEBT")
        PEB.Value = eDRow.Item("PEB")
        PLDT.Text = eDRow.Item("PLDT")
        PLD.Value = eDRow.Item("PLD")
        PLIT.Text = eDRow.Item("PLIT")
        PLI.Value = eDRow.Item("PLI")
        LT1T.Text = eDRow.Item("LT1T")
        LT1.Value = eDRow.Item("LT1")
        LF1T.Text = eDRow.Item("LF1T")
        LF1.Value = eDRow.Item("LF1")
        LO1T.Text = eDRow.Item("LO1T")
        LO1.Value = eDRow.Item("LO1")
        RTT.Text = eDRow.Item("RTT")
        RT.Value = eDRow.Item("RT")
        RPT.Text = eDRow.Item("RPT")
        RP.Value = eDRow.Item("RP")
        RFT.Text = eDRow.Item("RFT")
        RF.Value = eDRow.Item("RF")
        HZT.Text = eDRow.Item("HZT")
        HZ.Value = eDRow.Item("HZ")
        LF2T.Text = eDRow.Item("LF2T")
        LF2.Value = eDRow.Item("LF2")
        LO2T.Text = eDRow.Item("LO2T")
        LO2.Value = eDRow.Item("LO2")
        LF3T.Text = eDRow.Item("LF3T")
        LF3.Value = eDRow.Item("LF3")
        LT4T.Text = eDRow.Item("LT4T")
        LT4.Value = eDRow.Item("LT4")
        LF4T.Text = eDRow.Item("LF4T")
        LF4.Value = eDRow.Item("LF4")
        LO4T.Text = eDRow.Item("LO4T")
        LO4.Value = eDRow.Item("LO4")
        NGTT.Value = eDRow.Item("NG")
        ADTT.Value = eDRow.Item("AD")
        ADDASHTT.Value = eDRow.Item("ADDASH")
        NDTT.Value = eDRow.Item("ND")
        ADJTT.Value = eDRow.Item("ADJ")
        NDJTT.Value = eDRow.Item("NDJ")
        AMTT.Value = eDRow.Item("AM")
        NMTT.Value = eDRow.Item("NM")
        ALTT.Value = eDRow.Item("AL")
        NLTT.Value = eDRow.Item("NL")
        AITT.Value = eDRow.Item("AI")
        NITT.Value = eDRow.Item("NI")
        PATT.Value = eDRow.Item("PA")
        PCTT.Value = eDRow.Item("PC")
        PMSTT.Value = eDRow.Item("PMS")
        PMTT.Value = eDRow.Item("PM")
        PUTT.Value = eDRow.Item("PU")
        PVTT.Value = eDRow.Item("PV")
        PWTT.Value = eDRow.Item("PW")
        PZTT.Value = eDRow.Item("PZ")
        D1LifeTT.Value = eDRow.Item("D1Life")
        D2LifeTT.Value = eDRow.Item("D2Life")
        D3LifeTT.Value = eDRow.Item("D3Life")
        RALifeTT.Value = eDRow.Item("RALife")
        RBLifeTT.Value = eDRow.Item("RBLife")
        RCLifeTT.Value = eDRow.Item("RCLife")
        RMLifeTT.Value = eDRow.Item("RMLife")
        RULifeTT.Value = eDRow.Item("RULife")
        RVLifeTT.Value = eDRow.Item("RVLife")
        RWLifeTT.Value = eDRow.Item("RWLife")
        RZLifeTT.Value = eDRow.Item("RZLife")
        R1LifeTT.Value = eDRow.Item("R1Life")
        RTLifeTT.Value = eDRow.Item("RTLife")
        RTOLLifeTT.Text = eDRow.Item("RTOLLife")
        CONCLUSIONLifeTT.Text = eDRow.Item("CONCLUSIONLife")
        D2ServiceTT.Value = eDRow.Item("D2Service")
        D3ServiceTT.Value = eDRow.Item("D3Service")
        RBServiceTT.Value = eDRow.Item("RBService")
        RCServiceTT.Value = eDRow.Item("RCService")
        RMServiceTT.Value = eDRow.Item("RMService")
        RVServiceTT.Value = eDRow.Item("RVService")
        RWServiceTT.Value = eDRow.Item("RWService")
        RZServiceTT.Value = eDRow.Item("RZService")
        R1ServiceTT.Value = eDRow.Item("R1Service")
        RTServiceTT.Value = eDRow.Item("RTService")
        RTOLServiceTT.Text = eDRow.Item("RTOLService")
        CONCLUSIONServiceTT.Text = eDRow.Item("CONCLUSIONService")
        D2HeritageTT.Value = eDRow.Item("D2Heritage")
        RBHeritageTT.Value = eDRow.Item("RBHeritage")
        RVHeritageTT.Value = eDRow.Item("RVHeritage")
        R1HeritageTT.Value = eDRow.Item("R1Heritage")
        RTHeritageTT.Value = eDRow.Item("RTHeritage")
        RTOLHeritageTT.Text = eDRow.Item("RTOLHeritage")
        CONCLUSIONHeritageTT.Text = eDRow.Item("CONCLUSIONHeritage")
        ' Remarks is the only column guarded here: Nothing or DBNull becomes an empty string
        ' instead of being assigned to Text.
        If IsNothing(eDRow.Item("Remarks")) OrElse IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table's current rows. The grid is cleared
    ''' first, so grid row q always lines up with row q of the distinct table.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305")
            If .Rows.Count > 0 Then


                ' Passing True makes ToTable keep only distinct combinations of the four columns.
                ' For example, two stored rows sharing all four values produce one grid line.
                ' DefaultView excludes rows already marked deleted, so an overwritten design is
                ' not listed twice.
                eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", _
                                                                "Revision No", "Revision Date")


                For q As Integer = 0 To eDDataTable.Rows.Count - 1
                    SavedDataGridT.Rows.Add()
                    ' Headers count from 1 for the user. With three distinct entries, q runs 0 to
                    ' 2 and the headers read "1", "2", "3".
                    SavedDataGridT.Rows(q).HeaderCell.Value = Convert.ToString(q + 1)
                    SavedDataGridT.Rows(q).Height = 20
                    SavedDataGridT.Rows(q).Cells("ProjectName").Value = eDDataTable.Rows(q).Item("Project Name")
                    SavedDataGridT.Rows(q).Cells("DesignID").Value = eDDataTable.Rows(q).Item("Design ID")
                    SavedDataGridT.Rows(q).Cells("RevisionNo").Value = eDDataTable.Rows(q).Item("Revision No")
                    SavedDataGridT.Rows(q).Cells("RevisionDate").Value = eDDataTable.Rows(q).Item("Revision Date")
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Runs validation, the duplicate check with optional overwrite, row creation, and the grid
    ''' refresh, in that order. Any early Return leaves the table unchanged.
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
                                     ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, _
                                       DesignByT, EquipmentIDT) = False Then Return
        ' The Design ID is uppercased before the duplicate lookup, so the lookup compares against
        ' the uppercased form in the text box.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        With dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305")
            ' Doubling single quotes keeps the filter literal intact. For example, O'B becomes
            ' '[Design ID]='O''B''.
            If .Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & _
                                  "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, _
                                  "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                                  "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", _
                                  Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then

                    ' A separate DataView filtered on the same ID marks every existing row for
                    ' this design as deleted before the new row is added, so the table ends up
                    ' with one current row per Design ID.
                    eDDataView = New DataView(dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305"))
                    eDDataView.RowFilter = "[Design ID] ='" & DesignIDT.Text.Replace("'", "''") & "'"
                    For Each itemView As DataRowView In eDDataView
                        itemView.Delete()
                    Next
                Else
                    ' Declining the overwrite ends the save with nothing deleted or added.
                    Return
                End If
            End If
            ' Rows.Add with no values appends a row holding column defaults. The row is wrapped in
            ' an array because dradaRioRecordRow has the same array type that Select returns in
            ' OpenB_Click.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0))
            TextExtra = ""
            ' Marks the form's Tag with "Data Modified" after a successful save.
            Tag = "Data Modified"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, _
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                           "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            ' Refreshing after the save makes the new or replaced entry appear in the grid
            ' immediately.
            eDProjectCalculationRetrieve()
        End With
    End Sub
    ''' <summary>
    ''' Loads the calculation whose Design ID is in the grid's current row. It warns instead when no
    ''' row is selected.
    ''' </summary>
    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", _
             MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
             "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
        Else
            ' Appending "" turns an empty cell value into an empty string before Replace doubles
            ' any single quotes for the filter.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Lightning Protection Risk Assessment IEC:62305").Select("[Design ID]='" & _
                                                Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' When several rows match, only the first is loaded. With no match the controls keep
            ' their values, but the tabs below are still switched and enabled.
            If dradaRioRecordRow.Count > 0 Then


                eDOpenProjectParameters(dradaRioRecordRow(0))


            End If
            TextExtra = ""
            ' After opening, the form returns to the first tab and enables the results and saved
            ' tabs.
            eDTabControl.SelectedIndex = 0
            ResultsTabT.Enabled = True
            SavedTabT.Enabled = True

        End If
    End Sub
#End Region

End Class
