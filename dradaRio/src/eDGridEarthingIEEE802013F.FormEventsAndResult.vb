' Handles the events and the calculation for an earthing grid design window. Edits to any input
' control mark the form unsaved and disable the result tabs until ResultB recalculates.
' ResultB_Click validates the inputs and sizes the conductor from the library table "ES Earthing
' Data". It then steps the mesh spacing down until the touch and step voltages both fall below
' their tolerable limits, and copies the final pass into the result controls. Other handlers widen
' combo drop-downs, fill conductor sizes for the chosen shape and load material constants, all
' reading the shared library dataset.
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.Editors
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class eDGridEarthingIEEE802013F
    Inherits KryptonForm

    ''' <summary>
    ''' Both radio buttons share this handler. Automatic spacing enables the iteration start and
    ''' step inputs and locks the fixed spacing. Manual spacing does the reverse, so only the inputs
    ''' that ResultB_Click will read stay editable.
    ''' </summary>
    Private Sub AutoCondSpacingB_CheckedChanged(sender As Object, e As EventArgs) Handles AutoCondSpacingB.CheckedChanged, ManualCondSpacingB.CheckedChanged
        If AutoCondSpacingB.Checked = True Then
            Me.OConductorSpacingT.Enabled = False
            Me.OIterationDistanceStartT.Enabled = True
            Me.OIterationStepT.Enabled = True
        End If

        If ManualCondSpacingB.Checked = True Then
            Me.OConductorSpacingT.Enabled = True
            Me.OIterationDistanceStartT.Enabled = False
            Me.OIterationStepT.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' TextExtra is "*" only after eDFormChanged has run, so the prompt appears only when inputs
    ''' changed since the last calculation. Tag records the outcome on every close path. "Wait for
    ''' Saving" cancels the close.
    ''' </summary>
    Private Sub eDGridEarthingIEEE802013F_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
                Return
            End If

        Else
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If

        End If

    End Sub
    ''' <summary>
    ''' Widens the drop-down of each listed combo to fit its longest item text. It starts from the
    ''' current DropDownWidth, so the width can grow but never shrinks. The shared dradaRioCombo
    ''' fields carry the working state.
    ''' </summary>
    Private Sub AllCombo_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles SystemGroundingT.DropDown, RiserMaterialT.DropDown, RiserConductorSizeT.DropDown, RiserConductorShapeT.DropDown, MTypeOfJointT.DropDown, MTypeT.DropDown, OIterationDistanceStartT.DropDown, SelectedConductorSizeT.DropDown, GridConductorShapeT.DropDown, GroundRodSelectionT.DropDown
        dradaRioComboBox = CType(sender, ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        'Checks if a scroll bar for the combo box is present. If an object belongs to 
        'the ComboBox.ObjectCollection an object that has no visible roll bar  _
        'will have the width of  Me.DropDownWidth.             
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
        SystemInformation.VerticalScrollBarWidth, 0)
        'Loops through all the items in the Combo List. For each item, creates a  _
        'Size and gets the width from the text. 
        For dradaRioComboNum As Integer = 0 To dradaRioComboBox.Items.Count - 1
            ' Each measured width includes the scroll bar width only when the list holds more
            ' items than MaxDropDownItems, because only then does a scroll bar eat into the text
            ' area.
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(dradaRioComboNum).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next dradaRioComboNum
        ' Disposes the Graphics made by CreateGraphics once all items are measured.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    Private Sub GridConductorShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles GridConductorShapeT.SelectionChangeCommitted
        ' Refills the conductor size list with the distinct sizes for the committed shape and
        ' selects the first one. If no library row has that shape, the old size list stays
        ' unchanged.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & GridConductorShapeT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            SelectedConductorSizeT.Items.Clear()
            dradaRioGetDistinctTableColumnData(SelectedConductorSizeT, dradaRioRecordRow.CopyToDataTable, "Conductor size")
            SelectedConductorSizeT.SelectedIndex = 0
        End If
    End Sub


    '***************************************************************************
    'Changed Event Handlers of all input controls 

    Private Sub eDFormChangedEvents()

        ' Attaches eDFormChanged to the change event of every checkbox, radio button, text box,
        ' DoubleInput and ComboBoxEx in InputTabT. Any edit then invalidates the current results.
        ' Each call adds the handlers again.
        Dim eDCntrl As Control
        For Each eDCntrl In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDCntrl Is CheckBox Then
                AddHandler CType(eDCntrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is RadioButton Then
                AddHandler CType(eDCntrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is TextBox Then
                AddHandler CType(eDCntrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is DoubleInput Then
                AddHandler CType(eDCntrl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDCntrl Is ComboBoxEx Then
                AddHandler CType(eDCntrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If

        Next

    End Sub

    ''' <summary>
    ''' Marks the window unsaved with "*" and disables the Results and Saved tabs. Stale results
    ''' stay hidden until ResultB recalculates.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not ResultB.Visible Then ResultB.Visible = True
        Me.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

    End Sub

    ''' <summary>
    ''' Both tabs are disabled first, so every early Return below leaves them disabled. They are
    ''' re-enabled only after a complete calculation at the end.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        Me.SavedTabT.Enabled = False
        Me.ResultsTabT.Enabled = False

        ' Stops with the validity dialog if any listed input fails the check. None of the later
        ' formulas then run on missing values.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SystemVoltageT, SymmetricalSCCurrentT, _
                                 SurfaceResistivityT, SurfaceLayerThickT, SoilResistivityT, ShockDurationT, SCCurrentDiversionFactorT, _
                                 SCCurrentClearingTimeT, NoOfEarthingStationT, MThermalCoEffOfResiT, MTempCoEfOfResiT, MTCAPT, _
                                 MSpecificWeightT, MResistivityT, MReferenceTemperatureT, MReciprocalOfTempCoEffT, MMAxMaterialTempT, _
                                 MFT, MCorrosionAllowanceT, GridWidthT, GridResistanceReqdT, GridLengthT, GridConductorDepthT, _
                                 EarthElectrodeDiaT, DepthOfEarthingStationT, CurrentDecrementFactorT, AmbientTempT, OIterationStepT, _
                                 OConductorSpacingT) = False Then Return

        ' The grid area is in square metres, e.g. 70 x 70 gives 4900. It feeds NB inside the loop.
        GridAreaTT.Value = GridLengthT.Value * GridWidthT.Value
        ' The fault current that actually flows is the symmetrical current scaled by both factors,
        ' e.g. 40 x 0.6 x 1 = 24.
        ActualSCCurrentTT.Value = SymmetricalSCCurrentT.Value * SCCurrentDiversionFactorT.Value * CurrentDecrementFactorT.Value

        ' The minimum conductor area comes from the current, the clearing time and the material
        ' constants loaded by MTypeT_SelectionChangeCommitted. TCAP is scaled by 0.0001, and the
        ' log term compares the maximum material temperature with ambient, each offset by the
        ' reciprocal coefficient.
        ConductorAreaReqdTT.Value = ActualSCCurrentTT.Value * (1 / Math.Sqrt(((MTCAPT.Value * 0.0001) / (SCCurrentClearingTimeT.Value * MTempCoEfOfResiT.Value * MResistivityT.Value)) * Math.Log((MReciprocalOfTempCoEffT.Value + MMAxMaterialTempT.Value) / (MReciprocalOfTempCoEffT.Value + AmbientTempT.Value))))
        ' Adds the corrosion allowance as a percentage, e.g. 100 sq mm with 20 gives 120 sq mm.
        ' Automatic sizing searches against this value.
        CorrosionAllowanceTT.Value = ConductorAreaReqdTT.Value * (1 + MCorrosionAllowanceT.Value / 100)

        If AutoCondSizeB.Checked = True Then

            eDDataTableView = New DataView(dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            eDDataTableView.RowFilter = "[Cross Section Area (sq mm)] >" & CorrosionAllowanceTT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Conductor Shape]='" & GridConductorShapeT.Text & "'"
            ' No library conductor of this shape exceeds the required area, so the calculation
            ' stops with the result tabs still disabled.
            If Not eDDataTableView.Count > 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Me.GridConductorShapeT.Text, Nothing, MessageBoxIcon.Information)
                Return
            End If

            ' An ascending sort on area makes row 0 the smallest conductor that is still larger
            ' than the required area.
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
            GridConductorSizeTT.WatermarkText = eDDataTableView(0).Item("Conductor Size")
            ConductorType = eDDataTableView(0).Item("Conductor Shape")
            ConductorArea = eDDataTableView(0).Item("Cross Section Area (sq mm)")
            ConductorWidth = eDDataTableView(0).Item("Width Of Conductor (mm)")
            ConductorThickness = eDDataTableView(0).Item("Thickness Of Conductor (mm)")
            ' The diameter of a circle with the conductor's area, e.g. 100 sq mm gives about 11.28
            ' mm. The weight formulas use it.
            ConductorDia = (Math.Sqrt((ConductorArea * 4) / Math.PI))

        Else
            ' Manual sizing scans the table for the first row that matches both the selected size
            ' and the shape, and stops at the first match.
            For eDRecordNo = 0 To dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1
                If SelectedConductorSizeT.Text = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Conductor Size") And _
                    dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Conductor Shape") = Me.GridConductorShapeT.Text Then
                    GridConductorSizeTT.WatermarkText = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Conductor Size")
                    ConductorType = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Conductor Shape")
                    ConductorArea = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Cross Section Area (sq mm)")
                    ConductorWidth = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Width Of Conductor (mm)")
                    ConductorThickness = dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(eDRecordNo)("Thickness Of Conductor (mm)")
                    ConductorDia = (Math.Sqrt((ConductorArea * 4) / Math.PI))
                    Exit For
                End If
            Next
            ' With no match, the For loop ends with eDRecordNo one past the last row index. That
            ' value is what signals "not found" here.
            If eDRecordNo > dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                Return
            End If
        End If
        ' The same equivalent diameter in metres, e.g. 11.28 mm becomes 0.01128 m, so that Km
        ' mixes it with the spacing and depth in metres.
        ConductorEquDia = (Math.Sqrt((ConductorArea * 4) / Math.PI)) / 1000

        '****************************************************************
        'Determine would you like to select Grid Conductor Spacing Manually or Automatic
        'Automatic Calculation
        IterationStop = 1
        If AutoCondSpacingB.Checked = True Then

            ' Sets the first spacing tried from the smaller grid side, e.g. 80 x 60 with "Half of
            ' Width of Grid" starts at 30.
            Select Case OIterationDistanceStartT.Text

                Case "Width of Grid"
                    IterationStart = Math.Min(GridLengthT.Value, GridWidthT.Value)

                Case "Half of Width of Grid"
                    IterationStart = Math.Min(GridLengthT.Value, GridWidthT.Value) / 2

                Case "1/3 of Width of Grid"
                    IterationStart = Math.Min(GridLengthT.Value, GridWidthT.Value) / 3
                Case "1/4 of Width of Grid"
                    IterationStart = Math.Min(GridLengthT.Value, GridWidthT.Value) / 4
            End Select

            'Manually Entered Value
            If OIterationStepT.Value < GridWidthT.Value Then
                ' The step is negated so that the loop counts down from the start toward the stop
                ' of 1. A step of 2 from 30 tries 30, 28, ... 2.
                IterationStep = -OIterationStepT.Value
            Else

                ' A step that is not below the grid width falls back to 0.5 m.
                IterationStep = -0.5

            End If

            'Manual Calculation
        Else
            '****************************************************************
            If OConductorSpacingT.Value >= 1 Then
                ' With the stop at 1 and a step of minus the grid width, the entered spacing is
                ' tried first. For example, 7 m on a 70 m wide grid gives 7 and then -63, which is
                ' past the stop, so only 7 is evaluated.
                IterationStart = OConductorSpacingT.Value
                IterationStep = -GridWidthT.Value
            Else
                ' A spacing below 1 would skip a downward loop ending at 1, so start and stop are
                ' both set to that spacing with a step of 1, giving exactly one pass.
                IterationStart = OConductorSpacingT.Value
                IterationStop = OConductorSpacingT.Value
                IterationStep = 1
            End If
        End If

        'Starting of auto spacing iteration loop
        For eDGridSpacing As Double = IterationStart To IterationStop Step IterationStep
            ' Each pass writes its spacing and all derived values into the TT controls. After the
            ' loop they hold either the first passing spacing or the last one tried.
            GridConductorSpacingTT.Value = eDGridSpacing

            ' Mesh counts along each side are rounded up, e.g. 70 / 7 = 10 and 70 / 6 = 11.67,
            ' which becomes 12.
            LengthWiseConductorTT.Value = Math.Ceiling(GridLengthT.Value / GridConductorSpacingTT.Value)
            WidthWiseConductorTT.Value = Math.Ceiling(GridWidthT.Value / GridConductorSpacingTT.Value)

            '****************************************************************
            'Total conductor length of grid 
            ' The counts above are meshes, so each side has one inner conductor fewer besides the
            ' perimeter, e.g. 70 m x 70 m at 7 m gives 9 x 70 + 9 x 70 + 280 = 1540 m.
            ConductorLengthTT.Value = (LengthWiseConductorTT.Value - 1) * GridWidthT.Value + (WidthWiseConductorTT.Value - 1) * GridLengthT.Value + (GridLengthT.Value + GridWidthT.Value) * 2

            '****************************************************************
            'Total length of earth rod if used 
            TotalLengthGRTT.Value = NoOfEarthingStationT.Value * DepthOfEarthingStationT.Value

            '****************************************************************
            'Total length of ground conductor and earth rod 
            LSTT.Value = 0.75 * ConductorLengthTT.Value + 0.85 * TotalLengthGRTT.Value

            '****************************************************************
            'Grid conductor length 
            GridConductorTotalLengthTT.Value = TotalLengthGRTT.Value + ConductorLengthTT.Value + AdditionalGridConductorT.Value

            '****************************************************************
            'Grid Resistance calculation
            GridResistanceTT.Value = SoilResistivityT.Value * (1 / GridConductorTotalLengthTT.Value + 1 / Math.Sqrt(20 * GridLengthT.Value * GridWidthT.Value) * (1 + 1 / (1 + GridConductorDepthT.Value / 1000 * Math.Sqrt(20 / (GridLengthT.Value * GridWidthT.Value)))))

            '****************************************************************
            'Actual Ground Potential Rise calculation
            GroundPotentialRiseTT.Value = GridResistanceTT.Value * ActualSCCurrentTT.Value * 1000

            '****************************************************************
            'Permissible touch voltage calculation

            'Surface Layer Derating Factor for additional layers with high resistivity such as gravel can be used
            SurfaceLayerDeratingFactorTT.Value = 1 - 0.09 * ((1 - SoilResistivityT.Value / SurfaceResistivityT.Value) / (2 * (SurfaceLayerThickT.Value / 1000) + 0.09))
            ' When the weight text is "50" the factor is 0.116, and for any other weight it is
            ' 0.157. Touch uses 1.5 and step uses 6 times the derated surface resistivity, both
            ' divided by the square root of the shock duration.
            If WeightofoperatingpersonT.Text = "50" Then
                TouchTolerableVoltageTT.Value = (1000 + 1.5 * SurfaceLayerDeratingFactorTT.Value * SurfaceResistivityT.Value) * 0.116 / Math.Sqrt(ShockDurationT.Value)
                StepTolerableVoltageTT.Value = (1000 + 6 * SurfaceLayerDeratingFactorTT.Value * SurfaceResistivityT.Value) * 0.116 / Math.Sqrt(ShockDurationT.Value)
            Else
                TouchTolerableVoltageTT.Value = (1000 + 1.5 * SurfaceLayerDeratingFactorTT.Value * SurfaceResistivityT.Value) * 0.157 / Math.Sqrt(ShockDurationT.Value)
                StepTolerableVoltageTT.Value = (1000 + 6 * SurfaceLayerDeratingFactorTT.Value * SurfaceResistivityT.Value) * 0.157 / Math.Sqrt(ShockDurationT.Value)
            End If

            '****************************************************************
            'If the Permissible Touch Voltage is less than the GPR then Touch voltage calculation required else the Earth Mate is not required

            If TouchTolerableVoltageTT.Value > GroundPotentialRiseTT.Value Then

                ' The tolerable touch voltage does not depend on spacing, but the GPR does. This
                ' question can therefore return on later passes. Answering No ends the calculation
                ' with the result tabs disabled.
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Earth Mat Not Required As GPR < Etouch-Tolerable!!! Still want to Design? ", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "GPR < Etouch-Tolerable", Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then
                    Return
                End If

            End If

            '****************************************************************
            'Effective buried length ratio calculations to protect person from lethal shock 
            NA = 2 * (ConductorLengthTT.Value / ((GridLengthT.Value + GridWidthT.Value) * 2))
            ' N is the product of NA, which is twice the conductor length over the perimeter, and
            ' NB. NC and ND are fixed at 1. For example, 70 x 70 with 1540 m of conductor gives NA
            ' = 2 x 1540 / 280 = 11, NB = sqrt(280 / 280) = 1, so N = 11.
            NB = Math.Sqrt((GridLengthT.Value + GridWidthT.Value) * 2 / (4 * Math.Sqrt(GridAreaTT.Value)))
            NC = 1
            ND = 1
            N = NA * NB * NC * ND

            '****************************************************************
            'Mesh voltage calculation 
            KiTT.Value = 0.644 + 0.148 * N
            ' Kii is 1 with ground rods at the corners and perimeter, otherwise it depends only on
            ' n. h0 is fixed at 1 m below for Kh.
            kii = If(GroundRodSelectionT.Text = "Ground Rod At Corners & Perimeter", 1, 1 / ((2 * N) ^ (2 / N)))
            ' With h0 at 1, a 500 mm burial depth gives Kh = sqrt(1 + 0.5) ≈ 1.225.
            HOTT.Value = 1
            KhTT.Value = Math.Sqrt(1 + GridConductorDepthT.Value / 1000 / (HOTT.Value))
            ' Km combines spacing, depth converted from mm to metres, and the equivalent diameter
            ' in metres. The second log term is weighted by Kii over Kh.
            KmTT.Value = 1 / (2 * Math.PI) * (Math.Log((GridConductorSpacingTT.Value ^ 2) / (16 * (GridConductorDepthT.Value / 1000) * ConductorEquDia) + ((GridConductorSpacingTT.Value + 2 * (GridConductorDepthT.Value / 1000)) ^ 2) / (8 * GridConductorSpacingTT.Value * ConductorEquDia) - GridConductorDepthT.Value / 1000 / (4 * ConductorEquDia)) + (kii / KhTT.Value) * Math.Log(8 / (Math.PI * (2 * N - 1))))
            ' Ks falls as spacing grows. The term (1 - 0.5^(N - 2)) approaches 1 for large N.
            KsTT.Value = 1 / Math.PI * (1 / (2 * (GridConductorDepthT.Value / 1000)) + 1 / (GridConductorSpacingTT.Value + GridConductorDepthT.Value / 1000) + (1 - 0.5 ^ (N - 2)) / GridConductorSpacingTT.Value)
            '****************************************************************
            'Touch voltage calculation
            If GroundRodSelectionT.Text = "Ground Rod At Corners & Perimeter" Then
                ' With perimeter rods, the rod length counts extra, weighted by 1.55 plus 1.22
                ' times the rod depth over the grid diagonal. Without rods at the corners and
                ' perimeter, conductor and rod lengths are simply added.
                TouchVoltageTT.Value = SoilResistivityT.Value * KmTT.Value * KiTT.Value * ActualSCCurrentTT.Value * 1000 / (ConductorLengthTT.Value + TotalLengthGRTT.Value * (1.55 + 1.22 * (DepthOfEarthingStationT.Value / Math.Sqrt((GridLengthT.Value * GridLengthT.Value) + (GridWidthT.Value * GridWidthT.Value)))))
            Else
                TouchVoltageTT.Value = SoilResistivityT.Value * KmTT.Value * KiTT.Value * ActualSCCurrentTT.Value * 1000 / (TotalLengthGRTT.Value + ConductorLengthTT.Value)
            End If

            ' The step voltage divides by LS, which weights conductor length by 0.75 and rod
            ' length by 0.85.
            StepVoltageTT.Value = SoilResistivityT.Value * KsTT.Value * KiTT.Value * ActualSCCurrentTT.Value * 1000 / LSTT.Value

            ' The first spacing where both voltages are under their limits ends the search. Larger
            ' spacings are tried first, so this is the widest acceptable spacing in the sequence.
            If TouchVoltageTT.Value < TouchTolerableVoltageTT.Value And StepVoltageTT.Value < StepTolerableVoltageTT.Value Then
                Exit For
            End If
        Next
        '****************************************************************************************
        'Coneductor Weight Calculations
        Select Case GridConductorShapeT.Text

            ' Weight per metre: CABLE, ROD and WIRE use the equivalent diameter squared. STRIP
            ' below uses width times thickness. Both convert mm² to m² by 0.000001 and scale the
            ' specific weight by 1000. An unlisted shape leaves the previous value.
            Case "CABLE"
                GridConductorWeightTT.Value = 0.785375 * (ConductorDia ^ 2) * 0.000001 * MSpecificWeightT.Value * 1000

            Case "ROD"
                GridConductorWeightTT.Value = 0.785375 * (ConductorDia ^ 2) * 0.000001 * MSpecificWeightT.Value * 1000

            Case "STRIP"
                GridConductorWeightTT.Value = ConductorWidth * ConductorThickness * 0.000001 * MSpecificWeightT.Value * 1000

            Case "WIRE"
                GridConductorWeightTT.Value = 0.785375 * (ConductorDia ^ 2) * 0.000001 * MSpecificWeightT.Value * 1000

        End Select

        GridConductorWeightTT.Value = GridConductorWeightTT.Value

        '**************************************************************************************

        NoOfEarthPitsTT.Value = NoOfEarthingStationT.Value

        Me.GridConductorShapeTT.WatermarkText = Me.GridConductorShapeT.Text

        ' Copies the final pass values into the matching controls without the TT suffix.
        TouchVoltageT.Value = TouchVoltageTT.Value

        TouchTolerableVoltageT.Value = TouchTolerableVoltageTT.Value

        GridResistanceT.Value = GridResistanceTT.Value

        StepVoltageT.Value = StepVoltageTT.Value

        StepTolerableVoltageT.Value = StepTolerableVoltageTT.Value

        GridConductorSpacingT.Value = GridConductorSpacingTT.Value

        GridConductorAreaTT.Value = ConductorArea
        '****************************************************************************************
        'Check acceptabilty

        If TouchVoltageTT.Value < TouchTolerableVoltageTT.Value And StepVoltageTT.Value < StepTolerableVoltageTT.Value Then
        Else
            ' The results from the last pass are still shown and the tabs still enabled, even
            ' though no tried spacing met both limits.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design Couldn't Set", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If

        ' Enabling the tabs and selecting index 1 shows the results of the completed calculation.
        Me.ResultsTabT.Enabled = True
        Me.SavedTabT.Enabled = True
        Me.SavedTabT.Focus()
        eDTabControl.SelectedIndex = 1

    End Sub

    Private Sub MTypeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles MTypeT.SelectionChangeCommitted
        ' Loads the constants of the chosen conductor material into the inputs used by the
        ' conductor area formula. A failed lookup leaves the earlier values in place.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES IEEE80 Material Constants").Select("[Earthing Conductor Material]='" & MTypeT.SelectedItem.ToString & "'")
        If dradaRioRecordRow.Count > 0 Then
            MReferenceTemperatureT.Value = dradaRioRecordRow(0).Item("Reference temp (°C)")
            MResistivityT.Value = dradaRioRecordRow(0).Item("RAWr 20 Deg C (microOhm-cm)")
            MMAxMaterialTempT.Value = dradaRioRecordRow(0).Item("Fusing Temperature Tm (°C)")
            MTempCoEfOfResiT.Value = dradaRioRecordRow(0).Item("AlphaR Factor At 20 Deg C (1/°C)")
            MReciprocalOfTempCoEffT.Value = dradaRioRecordRow(0).Item("Ko at 0 °C")
            MSpecificWeightT.Value = dradaRioRecordRow(0).Item("Specific weight")
            ' The thermal coefficient is the reciprocal of the K0 value, e.g. K0 of 234 gives
            ' about 0.00427.
            MThermalCoEffOfResiT.Value = 1 / MReciprocalOfTempCoEffT.Value
            MTCAPT.Value = dradaRioRecordRow(0).Item("TCAP Thermal Capacity (J/(cm3-°C))")

            eDMaterialHG.ValuesPrimary.Heading = MTypeT.Text

        Else
            ' No library row matches the selected material, so only the message is shown and the
            ' fields keep their earlier values.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Data Not Available In Library", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Details In Library / Update Library", Nothing, MessageBoxIcon.Information)
        End If
    End Sub
End Class
