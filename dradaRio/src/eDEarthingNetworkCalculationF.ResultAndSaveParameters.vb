' Computes the earthing network result on this form and copies its inputs and results into a
' DataRow for saving. ResultB_Click gets the required heat dissipation area from soil resistivity,
' fault current and clearing time. It then works out plate, pipe, rod and mesh resistances,
' combines the counted ones in parallel with the buried conductor grid and adds the not-buried
' conductor resistance in series. Finally it sums the heat dissipation areas to reach an
' acceptability verdict. Throughout, an element counts when its include checkbox state equals
' Unchecked. eDSaveProjectParameters reads the controls and shared fields that ResultB_Click
' leaves behind, so a saved row reflects the last result computed.
Partial Public Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Area used for the mesh resistance; the formula divides by its square root, so it must be
    ''' above zero for a finite result.
    ''' </summary>
    Private WithEvents MeshAreaT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Its selected item is matched against the "Conductor Size" column to find the strip width and
    ''' thickness for the mesh heat dissipation area.
    ''' </summary>
    Private WithEvents MeshSizeT As DevComponents.DotNetBar.Controls.ComboBoxEx

    ''' <summary>
    ''' Resistances are computed before the heat dissipation areas, and the verdict is set last;
    ''' SavedTabT is enabled only once this runs to the end.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        'Reqd HDA Calculation 

        If PlateIncludeCB.Checked <> ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked And PipeIncludeCB.Checked <> ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked And RodIncludeCB.Checked <> ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked And PECBGDataGrid.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Calculate", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Included Atlist one Element", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If


        ' EStationOverallResi and the HDA total must start at zero, because zero is used below as
        ' the marker for "nothing combined yet".
        EStationOverallResi = 0
        EarthingSystemHDATT.Value = 0


        ' Example: resistivity 100 and clearing time 1 give Ceiling(7570 / 10) = 757.
        CurrentDensityTT.Value = Math.Ceiling(7570 / Math.Sqrt(SoilResistivityT.Value * SCClearingTimeT.Value))
        ' Example: fault current 10 with density 757 gives 10 * 1000 / 757, about 13.21.
        ReqdHDATT.Value = SCCurrentT.Value * 1000 / CurrentDensityTT.Value

        'Plate Resistance Calculation
        PlateResiT.Value = dradaRioEarthingPlateResistance(SoilResistivityT.Value, PlateLengthT.Value, PlateWidthT.Value, PlateNoOfPitsT.Value)

        ' Raises PlateCB's Click event so its handlers run after PlateResiT holds the new value;
        ' pipe, rod and mesh follow the same pattern.
        PlateCB.PerformClick()

        ' Pipe Resistance Calculation
        PipeResiT.Value = dradaRioEarthingPIPERODResistance(SoilResistivityT.Value, PipeLengthT.Value, PipeDiametersT.Value, PipeNoOfPitsT.Value)
        PipeCB.PerformClick()

        'Rod Resistance Calculatio
        RodResiT.Value = dradaRioEarthingPIPERODResistance(SoilResistivityT.Value, RodLengthT.Value, RodDiametersT.Value, RodNoOfPitsT.Value)
        RodCB.PerformClick()

        'Mesh Resistance Calculation

        MeshResiT.Value = 0.443 * (SoilResistivityT.Value / Math.Sqrt(MeshAreaT.Value)) + SoilResistivityT.Value / MeshLengthT.Value
        MeshCalculateB.PerformClick()

        ' Four cases: pipe and plate both counted combine in parallel (4 and 6 give 24 / 10 =
        ' 2.4), only one counted takes its value, and neither leaves the total at zero.
        If PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
                EStationOverallResi = PlateResiT.Value * PipeResiT.Value / (PlateResiT.Value + PipeResiT.Value)
            Else
                EStationOverallResi = PipeResiT.Value
            End If
        Else
            If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
                EStationOverallResi = PlateResiT.Value
            End If
        End If

        ' Rod is folded in parallel with whatever is already combined, or taken alone if the total
        ' is still zero; a real resistance of zero would be treated the same as nothing combined.
        If RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If EStationOverallResi = 0 Then
                EStationOverallResi = RodResiT.Value
            Else
                EStationOverallResi = EStationOverallResi * RodResiT.Value / (EStationOverallResi + RodResiT.Value)
            End If
        End If
        ' Mesh follows the same rule as rod, so the order plate/pipe, rod, mesh gives one running
        ' parallel total.
        If MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If EStationOverallResi = 0 Then
                EStationOverallResi = MeshResiT.Value
            Else
                EStationOverallResi = EStationOverallResi * MeshResiT.Value / (EStationOverallResi + MeshResiT.Value)
            End If
        End If

        '14. Earthing calculation for individual electrode (conductor including those buried and not buried)

        ' Earthing calculation Conductor Buried in Ground
        PECBGOverallResi = 0
        PECBGOverallHDA = 0
        ' Grid resistances combine in parallel while their heat dissipation areas add; the first
        ' row seeds the running value. Cell values are late-bound Objects, so a non-numeric cell
        ' fails the arithmetic.
        If PECBGDataGrid.RowCount > 0 Then
            For i As Integer = 0 To PECBGDataGrid.RowCount - 1 Step +1
                If i = 0 Then
                    PECBGOverallResi = PECBGDataGrid.Rows(i).Cells("PECBGResistanceGT").Value
                Else
                    ' Example: rows of 10, 10 and 5 give 10, then 100 / 20 = 5, then 25 / 10 =
                    ' 2.5.
                    PECBGOverallResi = PECBGOverallResi * PECBGDataGrid.Rows(i).Cells("PECBGResistanceGT").Value / (PECBGOverallResi + PECBGDataGrid.Rows(i).Cells("PECBGResistanceGT").Value)
                End If
                PECBGOverallHDA = PECBGOverallHDA + PECBGDataGrid.Rows(i).Cells("PECBGHeatDissipaAreaGT").Value
            Next

            ' A zero station total means no electrode was counted, so the grid result stands
            ' alone.
            If EStationOverallResi = 0 Then
                EarthingSystemResiTT.Value = PECBGOverallResi
            Else
                EarthingSystemResiTT.Value = EStationOverallResi * PECBGOverallResi / (EStationOverallResi + PECBGOverallResi)
            End If

        Else 'Grid is Empty
            ' Both branches give the same value, since a zero station total also yields zero.
            If EStationOverallResi = 0 Then
                EarthingSystemResiTT.Value = 0
            Else
                EarthingSystemResiTT.Value = EStationOverallResi
            End If
        End If


        ' Earthing calculation Conductor Not Buried in Ground
        If PECNBDataGrid.RowCount > 0 Then


            ' Not-buried conductor resistance is added in series, but only when that grid has
            ' rows; PECNBOverAllResistanceTT itself is not computed here.
            EarthingSystemResiTT.Value = EarthingSystemResiTT.Value + PECNBOverAllResistanceTT.Value

        End If

        'Heat dissipation area of all electrode (for ES and Jigs) 

        PlateHDAT.Value = dradaRioEarthingPlateHeatDissArea(PlateLengthT.Value, PlateWidthT.Value, PlateThiknessT.Value, PlateNoOfPitsT.Value)
        PipeHDAT.Value = dradaRioEarthingPIPERODHeatDissArea(PipeDiametersT.Value, PipeLengthT.Value, PipePerfortionT.Value, PipeNoOfPitsT.Value)
        ' Rods are passed a perforation of zero, unlike pipes.
        RodHDAT.Value = dradaRioEarthingPIPERODHeatDissArea(RodDiametersT.Value, RodLengthT.Value, 0, RodNoOfPitsT.Value)

        'Find Earthing Size  Width and Thikness from Data Base


        For i As Integer = 0 To dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows.Count - 1 Step +1

            If (dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Shape") = "STRIP" And MeshSizeT.SelectedItem.ToString = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Conductor Size")) Then


                MeshWT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Width Of Conductor (mm)")
                MeshTT = dradaRioLibraryDataSet.Tables("ES Earthing Data").Rows(i).Item("Thickness Of Conductor (mm)")
                MeshQtyT = MeshNoOfPitsT.Value
                Exit For
            End If
        Next
        ' The mesh HDA is computed whether or not mesh is counted; the include checks below decide
        ' whether it is used.
        MeshHDAT.Value = dradaRioEarthingSTRIPHeatDissArea(MeshLengthT.Value, MeshWT, MeshTT, MeshQtyT)

        ' Areas add rather than combine in parallel; the same four plate/pipe cases apply as for
        ' resistance.
        EarthingSystemHDATT.Value = 0
        If PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
                EarthingSystemHDATT.Value = PipeHDAT.Value + PlateHDAT.Value
            Else
                EarthingSystemHDATT.Value = PipeHDAT.Value
            End If
        Else
            If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
                EarthingSystemHDATT.Value = PlateHDAT.Value
            End If
        End If

        ' The zero test and the add give the same sum here, since adding to zero equals assigning.
        If RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If EarthingSystemHDATT.Value = 0 Then
                EarthingSystemHDATT.Value = RodHDAT.Value
            Else
                EarthingSystemHDATT.Value = EarthingSystemHDATT.Value + RodHDAT.Value
            End If
        End If

        If MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            If EarthingSystemHDATT.Value = 0 Then
                EarthingSystemHDATT.Value = MeshHDAT.Value
            Else
                EarthingSystemHDATT.Value = EarthingSystemHDATT.Value + MeshHDAT.Value
            End If
        End If
        ' Buried grid area joins the total only when the grid has rows, matching how its
        ' resistance was used.
        If PECBGDataGrid.RowCount > 0 Then
            If EarthingSystemHDATT.Value = 0 Then
                EarthingSystemHDATT.Value = PECBGOverallHDA
            Else
                EarthingSystemHDATT.Value = EarthingSystemHDATT.Value + PECBGOverallHDA
            End If
        End If

        ' Strictly less: a provided area equal to the required one is reported as not acceptable.
        ' Example: required 13.21 against provided 15 is acceptable.
        If ReqdHDATT.Value < EarthingSystemHDATT.Value Then
            EarthingSchemeTT.WatermarkText = "Overall Earthing Scheme Is Acceptable"
        Else
            EarthingSchemeTT.WatermarkText = "Overall Earthing Scheme Is NOT Acceptable Due To Insufficient Heat Dissipation Area"
        End If
        TextExtra = "*"
        ' Saving is opened up only after a result exists.
        SavedTabT.Enabled = True

    End Sub

    ''' <summary>
    ''' Fills one DataRow from the current form state. eDi picks which row of each conductor grid
    ''' goes into it, and each grid is checked on its own because their lengths can differ.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDi As Integer)


        ' Header and input values are written unconditionally; required resistance, current
        ' density and required HDA come from the last result.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Earth Resistivity") = SoilResistivityT.Value
        eDRow("Fault Current") = SCCurrentT.Value
        eDRow("Fault Clearing Time") = SCClearingTimeT.Value
        eDRow("Required Earthing Network Resistance") = EarthingSystemRRT.Value
        eDRow("Current Density") = CurrentDensityTT.Value
        eDRow("Reqd Heat Dissipation Area") = ReqdHDATT.Value
        ' The stored flag is True when the control state is Unchecked, matching the include rule
        ' used in the calculation. Fields of an element that is not counted are written as zero or
        ' empty text.
        If PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("PlateTypeCheckBox") = True
            eDRow("Plate No Of Pits") = PlateNoOfPitsT.Value
            eDRow("Plate Length") = PlateLengthT.Value
            eDRow("Plate Width") = PlateWidthT.Value
            eDRow("Plate Thikness") = PlateThiknessT.Value
            eDRow("Plate Material") = PlateMaterialT.Text
            eDRow("Plate One Pit HDA") = PlateHDATT.Value
            eDRow("Plate One Pit Resistance") = PlateResiTT.Value
            eDRow("Plate Qty HDA") = PlateStationQtyHDATT.Value
            eDRow("Plate Qty Resistance") = PlateStationQtyResiTT.Value
            eDRow("Plate Resistance") = PlateResiT.Value
            eDRow("Plate Heat Diss Area") = PlateHDAT.Value
        Else
            eDRow("PlateTypeCheckBox") = False
            eDRow("Plate No Of Pits") = 0.0
            eDRow("Plate Length") = 0.0
            eDRow("Plate Width") = 0.0
            eDRow("Plate Thikness") = 0.0
            eDRow("Plate Material") = ""
            eDRow("Plate One Pit HDA") = 0.0
            eDRow("Plate One Pit Resistance") = 0.0
            eDRow("Plate Qty HDA") = 0.0
            eDRow("Plate Qty Resistance") = 0.0
            eDRow("Plate Resistance") = 0.0
            eDRow("Plate Heat Diss Area") = 0.0
        End If
        If PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("PipeTypeCheckBox") = True
            eDRow("Pipe No Of Pits") = PipeNoOfPitsT.Value
            eDRow("Pipe Length") = PipeLengthT.Value
            eDRow("Pipe Diameter") = PipeDiametersT.Value
            eDRow("Pipe Perforation") = PipePerfortionT.Value
            eDRow("Pipe Material") = PipeMaterialT.Text
            eDRow("Pipe One Pit HDA") = PipeHDATT.Value
            eDRow("Pipe One Pit Resistance") = PipeResiTT.Value
            eDRow("Pipe Qty HDA") = PipeStationQtyHDATT.Value
            eDRow("Pipe Qty Resistance") = PipeStationQtyResiTT.Value
            eDRow("Pipe Resistance") = PipeResiT.Value
            eDRow("Pipe Heat Diss Area") = PipeHDAT.Value
        Else
            eDRow("PipeTypeCheckBox") = False
            eDRow("Pipe No Of Pits") = 0.0
            eDRow("Pipe Length") = 0.0
            eDRow("Pipe Diameter") = 0.0
            eDRow("Pipe Perforation") = 0.0
            eDRow("Pipe Material") = ""
            eDRow("Pipe One Pit HDA") = 0.0
            eDRow("Pipe One Pit Resistance") = 0.0
            eDRow("Pipe Qty HDA") = 0.0
            eDRow("Pipe Qty Resistance") = 0.0
            eDRow("Pipe Resistance") = 0.0
            eDRow("Pipe Heat Diss Area") = 0.0
        End If
        If RodIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("RodTypeCheckBox") = True
            eDRow("Rod No Of Pits") = RodNoOfPitsT.Value
            eDRow("Rod Length") = RodLengthT.Value
            eDRow("Rod Diameter") = RodDiametersT.Value
            eDRow("Rod Material") = RodMaterialT.Text
            eDRow("Rod One Pit HDA") = RodHDATT.Value
            eDRow("Rod One Pit Resistance") = RodResiTT.Value
            eDRow("Rod Qty HDA") = RodStationQtyHDATT.Value
            eDRow("Rod Qty Resistance") = RodStationQtyResiTT.Value
            eDRow("Rod Resistance") = RodResiT.Value
            eDRow("Rod Heat Diss Area") = RodHDAT.Value
        Else
            eDRow("RodTypeCheckBox") = False
            eDRow("Rod No Of Pits") = 0.0
            eDRow("Rod Length") = 0.0
            eDRow("Rod Diameter") = 0.0
            eDRow("Rod Material") = ""
            eDRow("Rod One Pit HDA") = 0.0
            eDRow("Rod One Pit Resistance") = 0.0
            eDRow("Rod Qty HDA") = 0.0
            eDRow("Rod Qty Resistance") = 0.0
            eDRow("Rod Resistance") = 0.0
            eDRow("Rod Heat Diss Area") = 0.0
        End If
        If MeshIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("MeshTypeCheckBox") = True
            eDRow("Mesh Material") = MeshMaterialT.Text
            eDRow("Mesh Quantity") = MeshNoOfPitsT.Value
            eDRow("Mesh Area") = MeshAreaT.Value
            eDRow("Mesh Strip Length") = MeshLengthT.Value
            eDRow("Mesh Size") = MeshSizeT.Text
            eDRow("Mesh Heat Diss Area") = MeshHDAT.Value
            eDRow("Mesh Resistance") = MeshResiT.Value
        Else
            eDRow("MeshTypeCheckBox") = False
            eDRow("Mesh Material") = ""
            eDRow("Mesh Quantity") = 0.0
            eDRow("Mesh Area") = 0.0
            eDRow("Mesh Strip Length") = 0.0
            ' Written as the number 0.0 here, whereas the counted branch stores the combo text.
            eDRow("Mesh Size") = 0.0
            eDRow("Mesh Heat Diss Area") = 0.0
            eDRow("Mesh Resistance") = 0.0
        End If

        eDRow("Total Heat Dissipation Area") = EarthingSystemHDATT.Value
        ' Stores the verdict text shown as the watermark, so it is only current if ResultB_Click
        ' has run since the inputs last changed.
        eDRow("Earthing Scheme") = EarthingSchemeTT.WatermarkText
        eDRow("Earthing Resistance") = EarthingSystemResiTT.Value


        ' Equivalent to eDi <= last row index. Example: with two grid rows, eDi = 2 falls through
        ' to the placeholder branch.
        If Not (eDi > PECBGDataGrid.Rows.Count - 1) Then
            eDRow("Ground Type") = PECBGDataGrid.Rows(eDi).Cells("PECBGMaterialShapeGT").Value
            eDRow("Ground Material") = PECBGDataGrid.Rows(eDi).Cells("PECBGMaterialGT").Value
            eDRow("Ground Buried Length") = PECBGDataGrid.Rows(eDi).Cells("PECBGBuriedLengthGT").Value
            eDRow("Ground Size") = PECBGDataGrid.Rows(eDi).Cells("PECBGSizeGT").Value
            eDRow("Ground No of Conductor") = PECBGDataGrid.Rows(eDi).Cells("PECBGNoofConductorGT").Value
            eDRow("Ground Depth of Burial") = PECBGDataGrid.Rows(eDi).Cells("PECBGDepthofBurialGT").Value
            eDRow("Ground Resistance") = PECBGDataGrid.Rows(eDi).Cells("PECBGResistanceGT").Value
            eDRow("Ground Heat Dissipation Area") = PECBGDataGrid.Rows(eDi).Cells("PECBGHeatDissipaAreaGT").Value
        ElseIf eDi > PECBGDataGrid.Rows.Count - 1 Then
            ' Past the end of the grid, text columns get the literal string "Null" and numeric
            ' columns get zero.
            eDRow("Ground Type") = "Null"
            eDRow("Ground Material") = "Null"
            eDRow("Ground Buried Length") = 0
            eDRow("Ground Size") = "Null"
            eDRow("Ground No of Conductor") = 0
            eDRow("Ground Depth of Burial") = 0
            eDRow("Ground Resistance") = 0
            eDRow("Ground Heat Dissipation Area") = 0
        End If

        ' Checked against the not-buried grid separately, so one row can carry a buried entry and
        ' placeholders for the not-buried one, or the reverse.
        If Not (eDi > PECNBDataGrid.Rows.Count - 1) Then
            eDRow("Non Burial Type") = PECNBDataGrid.Rows(eDi).Cells("PECNBMaterialShapeGT").Value
            eDRow("Non Burial Material") = PECNBDataGrid.Rows(eDi).Cells("PECNBMaterialGT").Value
            eDRow("Non Burial Conductor Length") = PECNBDataGrid.Rows(eDi).Cells("PECNBConductorLengthGT").Value
            eDRow("Non Burial Size") = PECNBDataGrid.Rows(eDi).Cells("PECNBSizeGT").Value
            eDRow("Non Burial Resistance") = PECNBDataGrid.Rows(eDi).Cells("PECNBResistanceGT").Value
            eDRow("Non Burial No of Conductor") = PECNBDataGrid.Rows(eDi).Cells("PECNBNoofPECGT").Value
            eDRow("Non Burial Resistivity At 20") = PECNBDataGrid.Rows(eDi).Cells("PECNBResistivityAt20GT").Value
            eDRow("Non Burial Connection Method") = PECNBDataGrid.Rows(eDi).Cells("PECNBConnectionMethodGT").Value
            ' The overall not-buried resistance is the same value in every row, not per conductor.
            eDRow("Non Burial Overall Resistance") = PECNBOverAllResistanceTT.Value
        ElseIf eDi > PECNBDataGrid.Rows.Count - 1 Then
            eDRow("Non Burial Type") = "Null"
            eDRow("Non Burial Material") = "Null"
            eDRow("Non Burial Conductor Length") = 0
            eDRow("Non Burial Size") = "Null"
            eDRow("Non Burial Resistance") = 0
            eDRow("Non Burial No of Conductor") = 0
            eDRow("Non Burial Resistivity At 20") = 0
            eDRow("Non Burial Connection Method") = "Null"
            eDRow("Non Burial Overall Resistance") = 0.0
        End If

        eDRow("Remarks") = RemarksT.Text


    End Sub


End Class
