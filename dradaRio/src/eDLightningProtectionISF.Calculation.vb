' Turns building dimensions, lightning data and five weighting-factor choices into a lightning
' risk figure, a protection suggestion and a roof-conductor layout, and copies inputs and results
' into a DataRow. ResultB_Click drives the calculation: it validates inputs, calls
' WeightingFactorCalculation and CollectionAreaCalculation, derives risk, mesh and down-conductor
' figures, and then calls BuildingRoof to draw the mesh. The H, W and L fields are shared between
' ResultB_Click and CollectionAreaCalculation. Any input change handled by eDFormChanged disables
' the Results and Saved tabs until ResultB_Click runs again. The combo handlers only change what
' is shown or offered.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports System.Drawing.Drawing2D
Imports System.Xml.XPath
Imports eDCrypt
Imports dradaRio.dradaRioGlobals
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Global Variables"

    ''' <summary>
    ''' Shows the collection-area formula and sketch for the chosen arrangement; the formula texts
    ''' match the ones CollectionAreaCalculation evaluates for the same index. An index outside 0 to
    ''' 5 leaves the label and picture as they were.
    ''' </summary>
    Private Sub GeneralArrangementT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles GeneralArrangementT.SelectionChangeCommitted

        ' All extra height inputs are hidden first, so leaving arrangement 2 hides them again;
        ' only case 2 turns them back on, because only that formula reads H1T, H2T and H3T.
        H1T.Visible = False
        H2T.Visible = False
        H3T.Visible = False
        L1.Visible = False
        L2.Visible = False
        L3.Visible = False
        M1.Visible = False
        M2.Visible = False
        M3.Visible = False
        Select Case GeneralArrangementT.SelectedIndex
            Case 0
                LabelA.Text = "Ac = (W*L) + (2(H*L)) + (2(H*W)) + (PI* R^2)"
                ' The image index equals the selected index, so eDImgList must hold at least six
                ' images in arrangement order.
                BuildingGeometryPB.Image = eDImgList.Images(0)
            Case 1
                LabelA.Text = "Ac = (PI * H^2)+ (2(H*L))"
                BuildingGeometryPB.Image = eDImgList.Images(1)
            Case 2
                LabelA.Text = "Ac = (L*W) + (2(H1*L)) + (PI*(H2)^2) + H3"
                BuildingGeometryPB.Image = eDImgList.Images(2)
                H1T.Visible = True
                H2T.Visible = True
                H3T.Visible = True
                L1.Visible = True
                L2.Visible = True
                L3.Visible = True
                M1.Visible = True
                M2.Visible = True
                M3.Visible = True
            Case 3
                LabelA.Text = "Ac = PI * (H) ^2"
                BuildingGeometryPB.Image = eDImgList.Images(3)
            Case 4
                LabelA.Text =
                    "Ac = (W/2 * L) + (W/2 * L/2) + (H * L) + (H* W) + (H * W/2) + (H * W/2) + (H * L/2) + (H *(H * 4)) + (5/4 * PI * H^2)"
                BuildingGeometryPB.Image = eDImgList.Images(4)
            Case 5
                LabelA.Text = "Ac = (L * W) + (2(H * W)) + (2(H * L)) + (PI * H^2) + W"
                BuildingGeometryPB.Image = eDImgList.Images(5)
        End Select


    End Sub

    ''' <summary>
    ''' Rebuilds the size list from the rows of "ES Earthing Data" whose "Conductor Shape" matches
    ''' the chosen shape text; if no row matches, the list stays empty after the Clear.
    ''' </summary>
    Private Sub PECShapeT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LPSShapeT.SelectionChangeCommitted

        LPSSizeT.Items.Clear()

        For ESRow = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1

            If LPSShapeT.Text = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(ESRow).Item("Conductor Shape") _
                Then

                ' IndexOf returning -1 means this size is not listed yet, so each size appears
                ' once, in the order its first row occurs.
                If LPSSizeT.Items.IndexOf(dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(ESRow).Item(
                    "Conductor size")) = -1 Then

                    LPSSizeT.Items.Add(dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(ESRow).Item(
                        "Conductor size"))
                    ' Runs after every new item, so once the loop ends the first listed size is
                    ' selected.
                    LPSSizeT.SelectedIndex = 0

                Else
                End If

            End If

        Next


    End Sub

#End Region

#Region "dradaRio Form sub"

#Region "dradaRio Form Changed Events"

    ''' <summary>
    ''' Each call adds one more subscription per control, so each change would then raise
    ''' eDFormChanged once per call.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        ' Only these five control types get a change subscription; any other control under
        ' InputTabT changes without marking the form as changed.
        For Each ctl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)

            If TypeOf ctl Is CheckBox Then
                AddHandler CType(ctl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is RadioButton Then
                AddHandler CType(ctl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is TextBox Then
                AddHandler CType(ctl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is DoubleInput Then
                AddHandler CType(ctl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is ComboBoxEx Then
                ' For combo boxes SelectionChangeCommitted is used, which the ComboBox raises only
                ' for user selections, so setting SelectedIndex in code does not mark the form
                ' changed.
                AddHandler CType(ctl, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged

            End If
        Next
    End Sub

#End Region

#Region "dradaRio eDFormChanged - Changing Title Bar"

    ''' <summary>
    ''' Marks the shown results as stale: it shows ResultB, sets TextExtra to "*" and locks the
    ''' Results and Saved tabs, so old results cannot be viewed or saved until ResultB_Click
    ''' recomputes them.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If ResultB.Visible = False Then
            ResultB.Visible = True
        Else
        End If

        TextExtra = "*"

        ResultsTabT.Enabled = False

        SavedTabT.Enabled = False

    End Sub

#End Region

#Region "dradaRio Model Result"

    ''' <summary>
    ''' Runs the whole calculation in a fixed order: the weighting factor and collection area must
    ''' exist before the risk, and the conductor counts before BuildingRoof draws them.
    ''' </summary>
    Private Sub ResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultB.Click

        '... Clear Saved and Result Tab 

        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False

        ' Only these five inputs go through the null check; thunderstorm days, acceptable risk and
        ' the H1 to H3 heights are used without it.
        Dim eDInputControl() As Control = New Control() {MountingHeightT, LightningFlashesT, BuildingWidthT, _
                                          BuildingLengthT, BuildingHeightT}


        ' Input Validity
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                     eDInputControl) = False Then Exit Sub

        ' Making Swap if Building Width > Building Length

        If BuildingWidthT.Value > BuildingLengthT.Value Then
            ' Width and length are swapped in the input controls themselves, so width is never
            ' larger than length afterwards. If the inputs are subscribed, this raises
            ' eDFormChanged and locks the tabs, which the end of this method unlocks again. W is
            ' only a temporary here; CollectionAreaCalculation overwrites it.
            W = BuildingWidthT.Value
            BuildingWidthT.Value = BuildingLengthT.Value
            BuildingLengthT.Value = W

        End If

        '... Calculating Weighting Factor from Factor A to E

        Call WeightingFactorCalculation()

        ' The input values are copied into result-side fields; the probability below reads
        ' LightningFlashesTT, not the input.
        ThunderStormDaysperAnnumTT.Value = ThunderStormDaysperAnnumT.Value

        LightningFlashesTT.Value = LightningFlashesT.Value

        ' Reads the already swapped width and length. Probability example: area 2614.16 with 4
        ' flashes gives 2614.16 * 4 * 0.000001 = 0.01046.
        Call CollectionAreaCalculation()

        ' Calculating the Probability of Lightning Struck if Collection 

        ProbabilityofLightningStruckTT.Value = CollectionAreaTT.Value * LightningFlashesTT.Value * 0.000001

        '... Calculating Overall Risk Factor

        OverallRiskFactorTT.Value = WeightingFactorTT.Value * ProbabilityofLightningStruckTT.Value

        ' Suggestion

        If AcceptableRiskT.Value > OverallRiskFactorTT.Value Then

            ' The test is strictly greater, so a risk exactly equal to the acceptable risk falls
            ' into the "Protection Is Required" branch. The result is kept in WatermarkText, which
            ' eDSaveProjectParameters reads back.
            SuggestionTT.WatermarkText = "Protection Is Not Required"
        Else

            SuggestionTT.WatermarkText = "Protection Is Required"
        End If

        ' Setting The Probected Zone

        If ConeofProtectionT.Enabled = True Then

            ProtectedZoneTT.Value = (MountingHeightT.Value + BuildingHeightT.Value) * Math.Tan(Convert.ToDouble(ConeofProtectionT.Text)*Math.PI /180)

        Else
            ' A disabled cone input means no air rod zone, so zero is reported.
            ProtectedZoneTT.Value = 0

        End If

        ' Length of Perimeter Conductor

        TotalRoofAreaTT.Value = BuildingLengthT.Value * BuildingWidthT.Value

        ' Example used below: length 40 m, width 25 m gives roof area 1000 m² and perimeter 130 m.
        LengthofPerimeterconductorTT.Value = 2 * BuildingLengthT.Value + 2 * BuildingWidthT.Value

        ' Setting the Conductor Devision for Both Length Wise and Width Wise

        If HorizontalMeshDiamentionT.Enabled = True Then  ' Meant for Flat Roof and air termination Netweork = mesh/grid

            ' Index 0 divides the length by 10 m and index 1 by 20 m; any other index leaves
            ' LengthWiseConductorTT at its earlier value.
            If HorizontalMeshDiamentionT.SelectedIndex = 0 Then
                ' Mesh Of 10 Meter

                If BuildingLengthT.Value > 10 Then

                    ' The test is strictly greater, so a 10 m length gets no inner conductor.
                    ' Example: 40 / 10 gives 4 conductors.
                    LengthWiseConductorTT.Value = Math.Floor(BuildingLengthT.Value / 10)

                Else
                    LengthWiseConductorTT.Value = 0

                End If

            ElseIf HorizontalMeshDiamentionT.SelectedIndex = 1 Then
                'Mesh of 20 Meter

                If BuildingLengthT.Value > 20 Then

                    LengthWiseConductorTT.Value = Math.Floor(BuildingLengthT.Value / 20)

                Else

                    LengthWiseConductorTT.Value = 0

                End If

            End If

            ' Width-wise conductors always divide by 10 m, whichever mesh size is chosen. Example:
            ' 25 / 10 floors to 2.
            If BuildingWidthT.Value > 10 Then

                WidthWiseConductorTT.Value = Math.Floor(BuildingWidthT.Value / 10)

            Else
                WidthWiseConductorTT.Value = 0

            End If

        Else
            LengthWiseConductorTT.Value = 0
            WidthWiseConductorTT.Value = 0

        End If

        ' Each length-wise conductor spans the width and each width-wise one spans the length.
        ' Example: 4 * 25 = 100 m and 2 * 40 = 80 m, plus 130 m perimeter, gives 310 m on the
        ' roof.
        LengthofConductorLengthWiseTT.Value = LengthWiseConductorTT.Value * BuildingWidthT.Value

        LengthofConductorWidthWiseTT.Value = WidthWiseConductorTT.Value * BuildingLengthT.Value

        TotalConductorOnRoofTT.Value = LengthofConductorLengthWiseTT.Value + LengthofConductorWidthWiseTT.Value + _
                                       LengthofPerimeterconductorTT.Value

        ' Calculating Length of the Down conductor

        NoofDownConductorsTT.Value =
            Math.Ceiling(Math.Min((TotalRoofAreaTT.Value + 100)/300 + 1, LengthofPerimeterconductorTT.Value/30))

        ' The count above is the ceiling of the smaller of (area + 100) / 300 + 1 and perimeter /
        ' 30. Example: min(4.67, 4.33) rounds up to 5 down conductors, so a 10 m building needs 50
        ' m.
        LengthofDownConductorTT.Value = NoofDownConductorsTT.Value * BuildingHeightT.Value

        ' Calculating the Spacing Between Conductor Active

        If LengthWiseConductorTT.Value = 0 Then
            ' With no inner conductors the spacing is reported as 0, not as the full length.
            SpacingBtwConductorLengthTT.Value = 0
        Else
            ' n conductors split the length into n + 1 bays. Example: 40 / 5 = 8 m; width-wise, 25
            ' / 3 ≈ 8.33 m.
            SpacingBtwConductorLengthTT.Value = BuildingLengthT.Value/(LengthWiseConductorTT.Value + 1)
        End If

        If WidthWiseConductorTT.Value = 0 Then
            SpacingBtwConductorWidthTT.Value = 0
        Else
            SpacingBtwConductorWidthTT.Value = BuildingWidthT.Value/(WidthWiseConductorTT.Value + 1)

        End If

        ' No of Earth pits and Test Links
        NoofEarthPitsTT.Value = NoofDownConductorsTT.Value
        ' One earth pit and one test link per down conductor.
        NoofTestLinksTT.Value = NoofDownConductorsTT.Value

        ' BuildingRoof; building Roof Drawing = Start 
        Call BuildingRoof()

        '-- Changing the Title Bar

        TextExtra = "*"

        ' Enablking the Result tab

        ResultsTabT.Enabled = True
        ' The tabs are unlocked only after every result field and the drawing are set; the tab
        ' switch then shows the results.
        SavedTabT.Enabled = True

        '-- Switching to Result Tab

        eDTabControl.SelectedIndex = 1

    End Sub


    ''' <summary>
    ''' Builds the weighting factor as the product of the Tag values of the checked button in each
    ''' of the five panels. Panel A assigns and B to E multiply, so A must come first. If no button
    ''' in A is checked, the earlier value carries over into the product. A panel with no checked
    ''' button adds no factor, and a button with no Tag counts as 0. Example: tags 0.3, 1, 2, 1, 1
    ''' give 0.6.
    ''' </summary>
    Private Sub WeightingFactorCalculation()

#Region "Factor - A Site Location"

        ' To Find In a Particular Group which button is Checked.
        ' On Checked, the Value Member is assigned to Weighting factor.
        ' All Unchecked Button For a Particular Property - Font.Bold - set to False



        For Each FactorAButton In FactorAP.Controls.OfType(Of RadioButton)()
            ' Checked buttons are set in bold and the rest in regular type, so the choices that
            ' went into the product stand out after each calculation.
            If FactorAButton.Checked Then
                FactorAButton.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' Assignment, not multiplication: this is where the product from an earlier run is
                ' discarded.
                WeightingFactorTT.Value = Convert.ToDouble(FactorAButton.Tag)

            Else
                FactorAButton.Font = New Font("Tahoma", 9, FontStyle.Regular)
            End If

        Next


#End Region

#Region "Factor - B Neighbouring Building"


        ' To Find In a Particular Group which button is Checked.
        ' On Checked, the Value Member is multiplied into the Weighting factor.
        ' All Unchecked Button For a Particular Property - Font.Bold - set to False


        For Each FactorBButton In FactorBP.Controls.OfType(Of RadioButton)()
            If FactorBButton.Checked Then
                FactorBButton.Font = New Font("Tahoma", 9, FontStyle.Bold)
                ' Multiplies into the value from panel A, so calling this panel first would build
                ' on a stale factor.
                WeightingFactorTT.Value = WeightingFactorTT.Value*Convert.ToDouble(FactorBButton.Tag)

            Else
                FactorBButton.Font = New Font("Tahoma", 9, FontStyle.Regular)
            End If

        Next


#End Region

#Region "Factor - C Type of Structure"


        ' To Find In a Particular Group which button is Checked.
        ' On Checked, the Value Member is multiplied into the Weighting factor.
        ' All Unchecked Button For a Particular Property - Font.Bold - set to False


        For Each FactorCButton In FactorCP.Controls.OfType(Of RadioButton)()
            If FactorCButton.Checked Then
                FactorCButton.Font = New Font("Tahoma", 9, FontStyle.Bold)
                WeightingFactorTT.Value = WeightingFactorTT.Value*Convert.ToDouble(FactorCButton.Tag)

            Else
                FactorCButton.Font = New Font("Tahoma", 9, FontStyle.Regular)
            End If

        Next


#End Region

#Region "Factor - D Type of Construction Material"


        ' To Find In a Particular Group which button is Checked.
        ' On Checked, the Value Member is multiplied into the Weighting factor.
        ' All Unchecked Button For a Particular Property - Font.Bold - set to False


        For Each FactorDButton In FactorDP.Controls.OfType(Of RadioButton)()
            If FactorDButton.Checked Then
                FactorDButton.Font = New Font("Tahoma", 9, FontStyle.Bold)
                WeightingFactorTT.Value = WeightingFactorTT.Value*Convert.ToDouble(FactorDButton.Tag)

            Else
                FactorDButton.Font = New Font("Tahoma", 9, FontStyle.Regular)
            End If

        Next


#End Region

#Region "Factor - E Environmental Condition"


        ' To Find In a Particular Group which button is Checked.
        ' On Checked, the Value Member is multiplied into the Weighting factor.
        ' All Unchecked Button For a Particular Property - Font.Bold - set to False


        For Each FactorEButton In FactorEP.Controls.OfType(Of RadioButton)()
            If FactorEButton.Checked Then
                FactorEButton.Font = New Font("Tahoma", 9, FontStyle.Bold)
                WeightingFactorTT.Value = WeightingFactorTT.Value*Convert.ToDouble(FactorEButton.Tag)

            Else
                FactorEButton.Font = New Font("Tahoma", 9, FontStyle.Regular)
            End If

        Next


#End Region

    End Sub

#End Region

#Region "dradaRio Result Sub - To Cal Collection Area"

    ''' <summary>
    ''' Puts the collection area for the chosen arrangement into CollectionAreaTT. H, W and L are
    ''' shared fields and are read fresh here. An index outside 0 to 5 leaves CollectionArea, and so
    ''' the result, at its previous value.
    ''' </summary>
    Private Sub CollectionAreaCalculation()

        '' H = Height
        '' W = Bredth
        '' L = Length

        H = BuildingHeightT.Value
        W = BuildingWidthT.Value
        L = BuildingLengthT.Value


        Select Case GeneralArrangementT.SelectedIndex
            Case 0
                ' Example: L 40, W 25, H 10 gives 1000 + 800 + 500 + 314.16 = 2614.16 m².
                CollectionArea = W*L + 2*(H*L) + 2*(H*W) + Math.PI*Math.Pow(H, 2)
            Case 1
                CollectionArea = Math.PI*Math.Pow(H, 2) + 2*(H*L)

            Case 2
                ' Only this arrangement reads the three extra heights; H3 is added as an area
                ' term, not multiplied by any length.
                H1 = H1T.Value
                H2 = H2T.Value
                H3 = H3T.Value
                CollectionArea = L*W + 2*(H1*L) + Math.PI*Math.Pow(H2, 2) + H3

            Case 3
                CollectionArea = Math.PI*Math.Pow(H, 2)
            Case 4

                ' Example: L 40, W 20, H 10 gives 400 + 200 + 400 + 200 + 100 + 100 + 200 + 400 +
                ' 392.70 = 2392.70 m².
                CollectionArea = W/2*L + W/2*L/2 + H*L + H*W + H*W/2 + H*W/2 + H*L/2 + H*(H*4) + 1.25*Math.PI*Math.Pow(H, 2)
            Case 5
                CollectionArea = L*W + 2*(H*W) + 2*(H*L) + Math.PI*Math.Pow(H, 2) + W

        End Select

        CollectionAreaTT.Value = CollectionArea


    End Sub

#End Region

#Region "dradaRio Result Sub - To Show Building Roof"

    ''' <summary>
    ''' Draws the roof outline as a panel scaled to the building, with one Line control per inner
    ''' conductor. Previous lines are removed first, so redrawing does not stack old lines.
    ''' </summary>
    Private Sub BuildingRoof()

        If BLDGDrgP.Controls.Count > 0 Then BLDGDrgP.Controls.Clear()
        '----------- Set up the drawing canvas
        BLDGDrgP.Size = New Size(780, 180)
        BLDGDrgP.Location = New Point(10, 30)

        ' The scale is metres per pixel, chosen so the width fills the 180 pixel height. Example:
        ' 25 / 180 ≈ 0.139, so a 40 m length needs about 288 pixels.
        Dim BuildingRatio As Double = BuildingWidthT.Value/BLDGDrgP.Height

        ' If the length would not fit in the container at that scale, the length is fitted to 780
        ' pixels instead and the panel height shrinks and is centred vertically; otherwise the
        ' width shrinks and is centred horizontally.
        If (BuildingLengthT.Value/BuildingRatio > BuildingRoofExpP.Width) Then

            BuildingRatio = BuildingLengthT.Value/BLDGDrgP.Width

            BLDGDrgP.Height = CInt(BuildingWidthT.Value/BuildingRatio)
            BLDGDrgP.Top = CInt((BuildingRoofExpP.Height - BLDGDrgP.Height - 20)/2)

        Else

            BLDGDrgP.Width = CInt(BuildingLengthT.Value/BuildingRatio)
            BLDGDrgP.Left = CInt((BuildingRoofExpP.Width - BLDGDrgP.Width)/2)

        End If

        Dim nLengthWideConductor As Double = Math.Ceiling(LengthWiseConductorTT.Value)
        Dim nWidthWideConductor As Double = Math.Ceiling(WidthWiseConductorTT.Value)

        ' Drawing Vertical Line
        If nLengthWideConductor > 1 Then

            ' Lines sit at equal steps of panel size / (n + 1), matching the n + 1 bays used for
            ' the spacing results.
            Dim startLengthwisepoint As Double = BLDGDrgP.Width/(nLengthWideConductor + 1)
            Dim eLengthwiseconductor As Double

            For eLengthwiseconductor = 1 To nLengthWideConductor Step 1


                Dim VertLine As Line = New Line

                BLDGDrgP.Controls.Add(VertLine)
                VertLine.VerticalLine = True
                VertLine.Location = New Point(CInt(startLengthwisepoint), 0)
                VertLine.Size = New Size(3, BLDGDrgP.Height)

                ' The next position adds the step to the integer Left of the line just placed, so
                ' rounding errors can add up across lines.
                startLengthwisepoint = VertLine.Left + BLDGDrgP.Width/(nLengthWideConductor + 1)

            Next

        End If

        If nWidthWideConductor > 1 Then
            Dim startWidthwisepoint As Double = BLDGDrgP.Height/(nWidthWideConductor + 1)

            '       Drawing Horizontal Line
            Dim ewidthconductor As Double
            ' The loop bound is the count from ResultB_Click, which is already a whole number from
            ' Math.Floor, so it matches nWidthWideConductor.
            For ewidthconductor = 1 To WidthWiseConductorTT.Value Step 1


                Dim HoriLine As Line = New Line
                BLDGDrgP.Controls.Add(HoriLine)

                HoriLine.VerticalLine = False
                HoriLine.Location = New Point(0, CInt(startWidthwisepoint))
                HoriLine.Size = New Size(BLDGDrgP.Width, 3)

                startWidthwisepoint = HoriLine.Top + BLDGDrgP.Height/(nWidthWideConductor + 1)


            Next

        End If

    End Sub

#End Region

#End Region

#Region "dradaRioProject Description"

    ''' <summary>
    ''' Copies the current inputs and displayed results into the given row by column name, so the
    ''' row needs every column used here; the DataRow indexer throws for a missing one. Results are
    ''' taken as they stand, so calling this before ResultB_Click stores whatever the result fields
    ''' hold.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        ' Stores only NonHazardousRB; any other option in that group is saved as False.
        If NonHazardousRB.Checked = True Then
            eDRow("Non-Hazardous") = True

        Else eDRow("Non-Hazardous") = False

        End If

        ' Input Parameters

        eDRow("Building Length") = BuildingLengthT.Value
        eDRow("Building Width") = BuildingWidthT.Value
        eDRow("Building Height") = BuildingHeightT.Value

        eDRow("Place / Close To") = PlaceCloseToT.Text
        eDRow("Thunder Storm Days/Annum") = ThunderStormDaysperAnnumT.Value
        eDRow("Lightning Flashes / Annum") = LightningFlashesT.Value

        eDRow("Air Termination Network") = AirTerminationNetworkT.Text
        eDRow("Horizontal Mesh Diamention") = HorizontalMeshDiamentionT.Text

        eDRow("Mounting Height") = MountingHeightT.Value
        eDRow("Cone of Protection") = ConeofProtectionT.Text

        eDRow("Acceptable Risk") = AcceptableRiskT.Value

        ' Weighting Factors 

        For Each FactorRadioButton As RadioButton In FactorAP.Controls.OfType(Of RadioButton)()
            If FactorRadioButton.Checked Then
                eDRow("Factor A Radio Button") = FactorRadioButton.Text
            End If

        Next

        For Each FactorRadioButton As RadioButton In FactorBP.Controls.OfType(Of RadioButton)()
            If FactorRadioButton.Checked Then
                eDRow("Factor B Radio Button") = FactorRadioButton.Text
            End If

        Next

        For Each FactorRadioButton As RadioButton In FactorCP.Controls.OfType(Of RadioButton)()
            If FactorRadioButton.Checked Then
                eDRow("Factor C Radio Button") = FactorRadioButton.Text
            End If

        Next
        For Each FactorRadioButton As RadioButton In FactorDP.Controls.OfType(Of RadioButton)()
            If FactorRadioButton.Checked Then
                eDRow("Factor D Radio Button") = FactorRadioButton.Text
            End If

        Next
        For Each FactorRadioButton As RadioButton In FactorEP.Controls.OfType(Of RadioButton)()
            If FactorRadioButton.Checked Then
                eDRow("Factor E Radio Button") = FactorRadioButton.Text
            End If

        Next


        ' Arrangement and the extra heights are saved whatever the arrangement, even when the H1
        ' to H3 inputs are hidden.
        eDRow("General Arrangement") = GeneralArrangementT.Text
        eDRow("Building Height (H1)") = H1T.Value
        eDRow("Building Height (H2)") = H2T.Value
        eDRow("Building Height (H3)") = H3T.Value

        eDRow("Lightning Flashes/sq km per Annum") = LightningFlashesTT.Value
        eDRow("Collection Area") = CollectionAreaTT.Value
        eDRow("Probability of Lightning Struck") = ProbabilityofLightningStruckTT.Value
        eDRow("Weighting Factor") = WeightingFactorTT.Value
        eDRow("Overall Risk Factor") = OverallRiskFactorTT.Value
        ' Read from WatermarkText because that is where ResultB_Click writes the suggestion.
        eDRow("Suggestion") = SuggestionTT.WatermarkText

        eDRow("Protected Zone") = ProtectedZoneTT.Value
        eDRow("Length of Perimeter conductor") = LengthofPerimeterconductorTT.Value

        eDRow("Total Roof Area") = TotalRoofAreaTT.Value
        eDRow("Length Wise Conductor") = LengthWiseConductorTT.Value
        eDRow("Width Wise Conductor") = WidthWiseConductorTT.Value

        eDRow("No of Down Conductors") = NoofDownConductorsTT.Value
        ' Shape and size are saved as text, as the shape handler filled them from "ES Earthing
        ' Data".
        eDRow("LPS Conductor Shape") = LPSShapeT.Text
        eDRow("LPS Conductor Size") = LPSSizeT.Text

        eDRow("Length Wise Length of Conductor") = LengthofConductorLengthWiseTT.Value
        eDRow("Width Wise Length of Conductor") = LengthofConductorWidthWiseTT.Value
        eDRow("Total Conductor On Roof") = TotalConductorOnRoofTT.Value
        eDRow("Length of Down Conductor") = LengthofDownConductorTT.Value

        eDRow("Spacing Between Conductor Length Wise") = SpacingBtwConductorLengthTT.Value
        eDRow("Spacing Between Conductor Width Wise") = SpacingBtwConductorWidthTT.Value
        eDRow("No of Earth Pits") = NoofEarthPitsTT.Value
        eDRow("No of Test Links") = NoofTestLinksTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub

#End Region


End Class
