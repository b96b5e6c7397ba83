' Sizes a generator set from the form inputs and the load grid when Result is clicked. The handler
' validates the inputs, looks up alternator and engine derating factors in the library's DG Data
' DF table, and multiplies each set into an overall factor. It then walks the load grid row by
' row. For each row it derives input kVA and currents, adds them to a running total, and picks the
' first DG Data candidate above the derated total whose voltage drop stays under that row's limit.
' The largest pick becomes the alternator rating, from which engine BHP is derived and then raised
' to a library engine value.
Imports dradaRio.dradaRioGlobals
Imports ComponentFactory.Krypton.Toolkit


Partial Public Class eDDGSizingF
    Inherits KryptonForm

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' The Saved tab is re-enabled only at the very end, so every early Return and the Catch
        ' leave it disabled until a run completes.
        SavedTabT.Enabled = False

        ' When the shared validity check reports a problem with any of the listed inputs, the
        ' handler stops before touching the grid or the library.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), _
                                                          "Null Paramter Is Not Allowed", PhaseT, HumidityT, FrequencyT, FanHPT, CouplingEffT, ALTOverallDFT) Then
            Return
        End If

        ' With an empty grid, eDDGkVARatingA would be sized to -1 and the rating search would have
        ' nothing to total, so the run stops here.
        If LoadDataGT.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), _
                "Enter Load Data To Calculate", _
                MessageBoxIcon.Information, "Ok", , , , , , , , , , "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            Return
        End If

        Try

            ' The text must match an [Ambient Temperature] row exactly. With no match,
            ' dradaRioRecordRow(0) throws and the Catch below shows the message.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Ambient Temperature] =" & TempratureT.Text & "")
            If IsDBNull(dradaRioRecordRow(0)("Ambient Temperature DF")) Then
                ALTAmbientTempDFT.Value = 1.0
            Else
                ALTAmbientTempDFT.Value = dradaRioRecordRow(0)("Ambient Temperature DF")
            End If

            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Altitude] =" & AltitudeT.Text & "")
            If IsDBNull(dradaRioRecordRow(0)("Altitude DF")) Then
                ALTAltitudeDFT.Value = 1.0
            Else
                ALTAltitudeDFT.Value = dradaRioRecordRow(0)("Altitude DF")
            End If

            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Enclosure IP] ='" & EncloserT.Text & "'")
            If IsDBNull(dradaRioRecordRow(0)("Enclosure IP DF")) Then
                ALTEnclosureDFT.Value = 1.0
            Else
                ALTEnclosureDFT.Value = dradaRioRecordRow(0)("Enclosure IP DF")
            End If

            ' Overall alternator derating is the product of the three factors, e.g. 0.95 × 0.9 ×
            ' 1.0 = 0.855; later rating filters divide by it.
            ALTOverallDFT.Value = ALTAmbientTempDFT.Value * ALTAltitudeDFT.Value * ALTEnclosureDFT.Value

            'Variable for Local Loop
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Ambient Temperature] =" & TempratureT.Text & "")
            If IsDBNull(dradaRioRecordRow(0)("Engine Ambient Temperature DF")) Then
                EngineAmbientTempDFMT.Value = 1.0
            Else
                EngineAmbientTempDFMT.Value = dradaRioRecordRow(0)("Engine Ambient Temperature DF")
            End If

            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Altitude] =" & AltitudeT.Text & "")
            If IsDBNull(dradaRioRecordRow(0)("Engine Altitude DF")) Then
                EngineAltitudeDFMT.Value = 1.0
            Else
                EngineAltitudeDFMT.Value = dradaRioRecordRow(0)("Engine Altitude DF")
            End If

            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data DF").Select("[Engine Enclosure IP] ='" & EncloserT.Text & "'")
            If IsDBNull(dradaRioRecordRow(0)("Engine Enclosure IP DF")) Then
                EngineEnclosureDFMT.Value = 1.0
            Else
                EngineEnclosureDFMT.Value = dradaRioRecordRow(0)("Engine Enclosure IP DF")
            End If

            EngineOverallDFMT.Value = EngineAmbientTempDFMT.Value * EngineAltitudeDFMT.Value * EngineEnclosureDFMT.Value
            ' The total is cumulative over rows, so each row is sized against itself plus all
            ' earlier rows.
            eDTotaLRatedInputkW = 0
            ReDim eDDGkVARatingA(LoadDataGT.RowCount - 1)
            For Index As Integer = 0 To LoadDataGT.RowCount - 1

                ' Cleared first so a row never keeps an input kVA from a previous run.
                LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = 0

                Select Case LoadDataGT.Rows(Index).Cells("UnitGT").Value

                    Case "KW"
                        LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatingGT").Value

                    Case "HP"
                        ' HP is converted to kW at 0.746 kW per HP; KVA ratings are multiplied by
                        ' PF to reach kW, so the PF division that follows turns every unit back
                        ' into kVA.
                        LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatingGT").Value * 0.746

                    Case "KVA"
                        LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatingGT").Value * LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value

                    ' Any other unit text is rewritten to KW in the grid and treated as kW.
                    Case Else
                        LoadDataGT.Rows(Index).Cells("UnitGT").Value = "KW"
                        LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatingGT").Value

                End Select

                ' Rated kW / PF * load factor % * quantity, e.g. 10 / 0.8 * 0.8 * 2 = 20.
                LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value = _
                    LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value * _
                    (1 / LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value) * _
                    (LoadDataGT.Rows(Index).Cells("LoadFactorGT").Value / 100) * _
                    LoadDataGT.Rows(Index).Cells("QuantityGT").Value

                Select Case LoadDataGT.Rows(Index).Cells("LoadTypeGT").Value
                    Case "MOTORISED LOAD"

                        LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value / (LoadDataGT.Rows(Index).Cells("EfficiencyPerGT").Value * 0.01)
                        LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value = LoadDataGT.Rows(Index).Cells("StartingCurrentnIflGT").Value * _
                             dradaRioACCurrent("KVA", LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value, _
                                              PhaseT.Value, OperatingVoltageT.Text, LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value)
                        LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value = LoadDataGT.Rows(Index).Cells("StartingCurrentnIflGT").Value * LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value

                    Case "LIGHTING LOAD"

                        LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value
                        LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value = 0.0
                        LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value = 0.0

                    Case "LUMP LOAD"

                        LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value
                        LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value = 0.0
                        LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value = 0.0

                    Case "NON-LINEAR LOAD"

                        LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value
                        LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value = 0.0
                        LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value = 0.0

                    Case Else
                        ' An unknown load type is rewritten to LUMP LOAD and handled the same way,
                        ' with input equal to output and no starting values.
                        LoadDataGT.Rows(Index).Cells("LoadTypeGT").Value = "LUMP LOAD"
                        LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value = LoadDataGT.Rows(Index).Cells("RatedOutputkVAGT").Value
                        LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value = 0.0
                        LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value = 0.0


                End Select

                ' Full-load current is computed for every row from input kVA, phase, voltage and
                ' PF, after the load-type branch has set input kVA.
                LoadDataGT.Rows(Index).Cells("FullLoadCurrentGT").Value = dradaRioACCurrent("KVA", LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value, _
                                                                                                PhaseT.Value, OperatingVoltageT.Text, LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value)

                ' Only when the last grid row is motorised does its starting kVA enter the total
                ' instead of its running kVA, e.g. earlier rows 50 plus a final motor starting at
                ' 120 gives 170.
                If Index = LoadDataGT.RowCount - 1 And LoadDataGT.Rows(Index).Cells("LoadTypeGT").Value = "MOTORISED LOAD" Then
                    eDTotaLRatedInputkW = eDTotaLRatedInputkW + LoadDataGT.Rows(Index).Cells("StartingkVAGT").Value
                Else
                    eDTotaLRatedInputkW = eDTotaLRatedInputkW + LoadDataGT.Rows(Index).Cells("RatedInputkVAGT").Value
                End If
                'Check Rating
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("DG Data"))
                ' Candidates must exceed the total divided by the overall factor, e.g. 100 / 0.855
                ' ≈ 116.96 kVA; the invariant culture keeps the decimal point in the filter text.
                dradaRioDataTableView.RowFilter = "[Rating (kVA)] >" & (eDTotaLRatedInputkW / ALTOverallDFT.Value).ToString(System.Globalization.CultureInfo.InvariantCulture)
                If dradaRioDataTableView.Count <= 0 Then 'Show Warning Data
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "DG Set kVA Rating Is Not Available In Library", MessageBoxIcon.Information, "Ok", , , , , , , , , , "Update Library", Nothing, MessageBoxIcon.Information)
                    Return
                End If

                'View Data Only Sizing
                dradaRioDataTableView.Sort = "[Rating (kVA)]"

                'Inital Check Rating
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("DG Data").Select("[Rating (kVA)] >" & (eDTotaLRatedInputkW / ALTOverallDFT.Value).ToString(System.Globalization.CultureInfo.InvariantCulture) & "")

                ' Candidates are tried in the order Select returns them, and the first that passes
                ' the voltage-drop test is taken for this row.
                For Ind As Integer = 0 To dradaRioRecordRow.Count - 1
                    ' A candidate with a null XD'' is skipped.
                    If Not IsDBNull(dradaRioRecordRow(Ind)("XD'' (pu)")) Then
                        LoadDataGT.Rows(Index).Cells("XddGT").Value = dradaRioRecordRow(Ind)("XD'' (pu)")
                    Else
                        Continue For
                    End If
                    ' kV² × 1000 / kVA is the base impedance in ohms, so this turns Xd'' in pu
                    ' into ohms on the derated rating, e.g. 415 V, 0.15 pu, 125 kVA × 0.855 gives
                    ' 172.225 × 0.15 / 106.875 ≈ 0.2417.
                    LoadDataGT.Rows(Index).Cells("XddPUGT").Value = OperatingVoltageT.Text * OperatingVoltageT.Text * 10 ^ -6 * 1000 * LoadDataGT.Rows(Index).Cells("XddGT").Value / (dradaRioRecordRow(Ind)("Rating (kVA)") * ALTOverallDFT.Value)

                    LoadDataGT.Rows(Index).Cells("FullLoadVDGT").Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, LoadDataGT.Rows(Index).Cells("FullLoadCurrentGT").Value, _
                                                                                              LoadDataGT.Rows(Index).Cells("XddPUGT").Value, _
                        LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value, 0, PhaseT.Value)

                    ' The drop is expressed as a percentage of the operating voltage so it can be
                    ' compared with the row's VDPerGT limit.
                    LoadDataGT.Rows(Index).Cells("FullLoadVDPercGT").Value = (LoadDataGT.Rows(Index).Cells("FullLoadVDGT").Value / OperatingVoltageT.Text) * 100

                    If LoadDataGT.Rows(Index).Cells("LoadTypeGT").Value = "MOTORISED LOAD" Then
                        LoadDataGT.Rows(Index).Cells("StartingVDGT").Value = dradaRioACVoltageDrop(OperatingVoltageT.Text, LoadDataGT.Rows(Index).Cells("StartingCurrentGT").Value, _
                                                                                              LoadDataGT.Rows(Index).Cells("XddPUGT").Value, _
                            LoadDataGT.Rows(Index).Cells("FullLoadPFGT").Value, 0, PhaseT.Value)

                        LoadDataGT.Rows(Index).Cells("StartingVDPercGT").Value = (LoadDataGT.Rows(Index).Cells("StartingVDGT").Value / OperatingVoltageT.Text) * 100

                        ' For a motorised row, both the full-load and the starting drop must be
                        ' strictly below the limit for the candidate to be accepted.
                        If LoadDataGT.Rows(Index).Cells("FullLoadVDPercGT").Value < LoadDataGT.Rows(Index).Cells("VDPerGT").Value And _
                            LoadDataGT.Rows(Index).Cells("StartingVDPercGT").Value < LoadDataGT.Rows(Index).Cells("VDPerGT").Value Then
                            LoadDataGT.Rows(Index).Cells("RecordNoGT").Value = dradaRioRecordRow(Ind)("PID")
                            eDDGkVARatingA(Index) = dradaRioRecordRow(Ind)("Rating (kVA)")
                            ' On a pass, control jumps to the label just before Next, so the
                            ' remaining candidates are skipped and the next grid row starts.
                            GoTo EndPoint
                        Else
                            ' A failing candidate zeroes the record and rating, so if no candidate
                            ' passes, the row shows 0.
                            LoadDataGT.Rows(Index).Cells("RecordNoGT").Value = 0
                            eDDGkVARatingA(Index) = 0

                        End If
                    Else
                        ' Non-motorised rows have no starting drop, so only the full-load drop is
                        ' checked against the limit.
                        LoadDataGT.Rows(Index).Cells("StartingVDGT").Value = 0.0
                        LoadDataGT.Rows(Index).Cells("StartingVDPercGT").Value = 0.0
                        If LoadDataGT.Rows(Index).Cells("FullLoadVDPercGT").Value < LoadDataGT.Rows(Index).Cells("VDPerGT").Value Then
                            LoadDataGT.Rows(Index).Cells("RecordNoGT").Value = dradaRioRecordRow(Ind)("PID")
                            eDDGkVARatingA(Index) = dradaRioRecordRow(Ind)("Rating (kVA)")
                            GoTo EndPoint
                        Else
                            LoadDataGT.Rows(Index).Cells("RecordNoGT").Value = 0
                            eDDGkVARatingA(Index) = 0

                        End If
                    End If
                Next

                ' Reached only when no candidate passed; the number shown is the zero-based grid
                ' row index, and the run stops with no alternator rating set.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), _
                              "Size Is Not Suitable For Motor No :" & LoadDataGT.Rows(Index).Index, _
                              MessageBoxIcon.Information, "Ok", , , , , , , , , , Nothing, Nothing, MessageBoxIcon.None)
                Return
EndPoint:
            Next


            ' The alternator rating is the largest kVA chosen across all rows.
            AlternatorRatingTT.Value = eDDGkVARatingA.Max


        Catch ex As Exception
            ' The run stops after this, so the engine calculation below is not done.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), _
                            ex.Message, _
                            MessageBoxIcon.Error, "Ok", , , , , , , , , , "", "", MessageBoxIcon.Information)
            ' Returning here skips the engine calculation and leaves the Saved tab disabled.
            Return
        End Try

        'Mechanical kVA
        MechanicalkWMT.Value = AlternatorRatingTT.Value * 0.8 / (ALTEfficiencyMT.Value / 100)

        ' kW is turned into shaft HP through coupling efficiency, e.g. 105.26 / (0.746 × 0.98) ≈
        ' 143.98. The next line divides by the engine derating factor and then adds fan HP, so fan
        ' HP itself is not derated.
        EngineBHPTT.Value = MechanicalkWMT.Value / (0.746 * (CouplingEffT.Value / 100))
        EngineBHPTT.Value = (EngineBHPTT.Value / EngineOverallDFMT.Value) + FanHPT.Value
        'Derating Factor for Duty
        Select Case DutyT.Text
            ' Duty divisors raise the BHP, e.g. PRIME turns 150 into 150 / 0.8 = 187.5; any other
            ' duty text leaves it unchanged.
            Case "STANDBY"
                EngineBHPTT.Value = EngineBHPTT.Value / 0.9  '90% Derating Factor
            Case "PRIME"
                EngineBHPTT.Value = EngineBHPTT.Value / 0.8  '80% Derating Factor
            Case "BASE LOAD"
                EngineBHPTT.Value = EngineBHPTT.Value / 0.7  '70% Derating Factor
        End Select

        'Check And Replace By Library Value
        For Ind As Integer = 0 To dradaRioLibraryDataSet.Tables("DG Data").Rows.Count - 1
            ' BHP is replaced by the first non-null library Engine BHP in table order that exceeds
            ' it. If none exceeds it, the computed value stays.
            If Not IsDBNull(dradaRioLibraryDataSet.Tables("DG Data").Rows(Ind)("Engine BHP")) Then
                If dradaRioLibraryDataSet.Tables("DG Data").Rows(Ind)("Engine BHP") > EngineBHPTT.Value Then
                    EngineBHPTT.Value = dradaRioLibraryDataSet.Tables("DG Data").Rows(Ind)("Engine BHP")
                    Exit For
                End If
            End If
        Next


        TextExtra = "*"
        '3. Saved tab is accessible
        SavedTabT.Enabled = True

    End Sub

End Class
