' Runs the earthing calculation for whichever of four input tabs is shown, and copies the form's
' inputs and results into a data row. ResultB_Click reads inputs from fixed cells in column B of
' eDCurrentWorkSheet and writes derived values to other B cells. It then reads some of those cells
' back to feed later formulas, so the order of writes matters. eDSaveProjectParameters switches
' through worksheets 1 to 4 and stores each calculation's B cells, or zeros, into columns named by
' sheet number and cell address. A calculation counts as selected when its toggle button is
' Unchecked.
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Navigator
Imports unvell.ReoGrid
Imports unvell.ReoGrid.DataFormat


Partial Public Class eDAssortedEarthingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' At most one branch runs: the one whose tab page is selected, and only while that
    ''' calculation's button is Unchecked. Cell Data is Object, so the arithmetic below is late
    ''' bound on whatever the cells hold.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        'Formulae for Step and Touch Voltage
        If eDKInputTabs.SelectedPage.Name = "StepAndTouchTabT" And StepAndTouchB.Checked = ButtonCheckState.Unchecked Then
            Dim Resistivity = eDCurrentWorkSheet.Cells("B10").Data
            Dim FaultCurrent = eDCurrentWorkSheet.Cells("B11").Data
            Dim DepthOfGrid = eDCurrentWorkSheet.Cells("B12").Data
            Dim ResistanceOfGrid = eDCurrentWorkSheet.Cells("B13").Data
            Dim PermaGroundRes = eDCurrentWorkSheet.Cells("B14").Data
            ' The factor depends on fault current, with a break at 70. For example, a depth of
            ' 0.25 gives Sqrt = 0.5, so B16 is 0.232 below 70 and 0.314 otherwise.
            eDCurrentWorkSheet.Cells("B16").Data = If(FaultCurrent < 70, 0.116 / Math.Sqrt(DepthOfGrid), 0.157 / Math.Sqrt(DepthOfGrid))
            Dim mSoilFactor = eDCurrentWorkSheet.Cells("B16").Data
            ' B17 and B18 add 1.5 and 6 times the resistivity to the grid resistance, and B19 and
            ' B20 do the same with the B14 value. For example, factor 0.232, resistance 1000 and
            ' resistivity 100 give B17 = 0.232 × 1150 = 266.8.
            eDCurrentWorkSheet.Cells("B17").Data = mSoilFactor * (ResistanceOfGrid + (1.5 * Resistivity))
            eDCurrentWorkSheet.Cells("B18").Data = mSoilFactor * (ResistanceOfGrid + (6 * Resistivity))
            eDCurrentWorkSheet.Cells("B19").Data = mSoilFactor * (ResistanceOfGrid + (1.5 * PermaGroundRes))
            eDCurrentWorkSheet.Cells("B20").Data = mSoilFactor * (ResistanceOfGrid + (6 * PermaGroundRes))
            ' The values are read back from the cells just written rather than kept in locals, so
            ' these lines must follow the writes above.
            Dim mTouchApplied1 = eDCurrentWorkSheet.Cells("B17").Data
            Dim mTouchApplied2 = eDCurrentWorkSheet.Cells("B18").Data
            Dim mStepApplied1 = eDCurrentWorkSheet.Cells("B19").Data
            Dim mStepApplied2 = eDCurrentWorkSheet.Cells("B20").Data
            ' Both verdicts are text written into B21 and B22: B19 is compared with B17, and B20
            ' with B18.
            eDCurrentWorkSheet.Cells("B21").Data = If(mStepApplied1 > mTouchApplied1, "Touch Voltage Is Within Limits", "Touch Voltage Exceeds Limits")
            eDCurrentWorkSheet.Cells("B22").Data = If(mStepApplied2 > mTouchApplied2, "Step Voltage Is Within Limits", "Step Voltage Exceeds Limits")
            'Formulae for Mesh Electrodes
        ElseIf eDKInputTabs.SelectedPage.Name = "MeshElectrodesTabT" And MeshElectrodesB.Checked = ButtonCheckState.Unchecked Then
            Dim FaultCurrent = eDCurrentWorkSheet.Cells("B10").Data
            Dim AreaOfGrid = eDCurrentWorkSheet.Cells("B11").Data
            Dim Resistivity = eDCurrentWorkSheet.Cells("B12").Data
            Dim WidthOfConductor = eDCurrentWorkSheet.Cells("B13").Data
            Dim Depth = eDCurrentWorkSheet.Cells("B14").Data
            ' B17 is an input on this sheet, read before B18 is computed, and it is reused in B29.
            Dim mCm = eDCurrentWorkSheet.Cells("B17").Data
            eDCurrentWorkSheet.Cells("B18").Data = (1 / 3) * (2 * (Log((8 * AreaOfGrid) / WidthOfConductor) - 1) - 1) + ((2 * AreaOfGrid) * mCm)
            ' B20, B22 and B24 share the prefactor FaultCurrent / (2πA) and differ only in the
            ' constant inside the logarithm.
            eDCurrentWorkSheet.Cells("B20").Data = (FaultCurrent / (2 * PI * AreaOfGrid)) * Log(AreaOfGrid / (1.27 * Resistivity * WidthOfConductor))
            eDCurrentWorkSheet.Cells("B22").Data = (FaultCurrent / (2 * PI * AreaOfGrid)) * Log(AreaOfGrid / (0.767 * Resistivity * WidthOfConductor))
            eDCurrentWorkSheet.Cells("B24").Data = (FaultCurrent / (2 * PI * AreaOfGrid)) * Log(AreaOfGrid / (0.2176 * Resistivity * WidthOfConductor))
            Dim VoltageToGroundPotential = eDCurrentWorkSheet.Cells("B26").Data
            Dim Cs = eDCurrentWorkSheet.Cells("B27").Data
            ' OfType flattens the two-dimensional Table6 in row-major order, so dividing the
            ' position of Cs by 2 gives its row, and column 1 of that row is written. A match at
            ' position 4 gives row 2. An IndexOf result of -1 becomes -0.5, which rounds to row 0.
            eDCurrentWorkSheet.Cells("B28").Data = Table6(Array.IndexOf(Table6.OfType(Of Double)().ToArray(), Cs) / 2, 1)
            Dim Ks = eDCurrentWorkSheet.Cells("B28").Data
            ' Ks comes from the B28 lookup just written, so the lookup must run first.
            eDCurrentWorkSheet.Cells("B29").Data = VoltageToGroundPotential * ((1 + ((Ks * FaultCurrent) / (2 * PI * VoltageToGroundPotential * mCm))) / Cs)
            'Formulae for Structural Earthing
        ElseIf eDKInputTabs.SelectedPage.Name = "StructureEarthingTabT" And StructureEarthingB.Checked = ButtonCheckState.Unchecked Then
            Dim mPipeOuterDia = eDCurrentWorkSheet.Cells("B10").Data
            Dim mPipeInnerDia = eDCurrentWorkSheet.Cells("B11").Data
            Dim mLengthOfPipe = eDCurrentWorkSheet.Cells("B12").Data
            Dim mAppResistivity = eDCurrentWorkSheet.Cells("B13").Data
            Dim mSoilResistivity = eDCurrentWorkSheet.Cells("B14").Data
            Dim mPiEarthCapacity = eDCurrentWorkSheet.Cells("B15").Data
            Dim mGroundRes = eDCurrentWorkSheet.Cells("B16").Data
            ' Rc is looked up from Table7 with the same row-from-flattened-position scheme, keyed
            ' on the B16 value.
            eDCurrentWorkSheet.Cells("B17").Data = Table7(Array.IndexOf(Table7.OfType(Of Double)().ToArray(), mGroundRes) / 2, 1)
            Dim Rc = eDCurrentWorkSheet.Cells("B17").Data
            ' B18 uses Rc from B17 both inside a logarithm and as a divisor, so it can only be
            ' computed after the lookup.
            eDCurrentWorkSheet.Cells("B18").Data = ((1 / (2 * PI * mLengthOfPipe)) * (mPipeInnerDia - mPipeOuterDia) * (Log(1 + (mAppResistivity / Rc)))) + _
                                                    (mPipeOuterDia * (Log((2 * mLengthOfPipe) / Rc)))
            Dim mTouchOne = eDCurrentWorkSheet.Cells("B18").Data
            ' B20 is an input used twice: as the Table6 lookup key for B22 and as the divisor for
            ' B23.
            Dim mStructureFactor = eDCurrentWorkSheet.Cells("B20").Data
            ' B21 divides the outer diameter by 2π times B18 times the B15 value, so B18 must
            ' already be set.
            eDCurrentWorkSheet.Cells("B21").Data = mPipeOuterDia / (2 * PI * mTouchOne * mPiEarthCapacity)
            Dim Ra = eDCurrentWorkSheet.Cells("B21").Data
            eDCurrentWorkSheet.Cells("B22").Data = Table6(Array.IndexOf(Table6.OfType(Of Double)().ToArray(), mStructureFactor) / 2, 1)
            Dim Ka = eDCurrentWorkSheet.Cells("B22").Data
            ' B23 combines B18, the looked-up Ka and B21, which are set in that order above.
            eDCurrentWorkSheet.Cells("B23").Data = mTouchOne * ((1 + Ka * Ra) / (mStructureFactor))
            'Formulae for Conducting Concrete
        ElseIf eDKInputTabs.SelectedPage.Name = "ConductingConcreteTabT" And ConductingConcreteB.Checked = ButtonCheckState.Unchecked Then
            Dim mConLength = eDCurrentWorkSheet.Cells("B10").Data
            Dim mConWidth = eDCurrentWorkSheet.Cells("B11").Data
            Dim DepthOfGrid = eDCurrentWorkSheet.Cells("B12").Data
            Dim ResistivityOfConcrete = eDCurrentWorkSheet.Cells("B13").Data
            ' B15 is a single expression built from the length, width, depth and the B13 value.
            ' Both terms share the same logarithm, (8 × depth / B13) − 1.
            eDCurrentWorkSheet.Cells("B15").Data = (1 / (2 * PI * DepthOfGrid)) * _
                                                   ((mConLength - mConWidth) * (Log((8 * DepthOfGrid) / ResistivityOfConcrete) - 1) + (mConWidth * (Log((8 * DepthOfGrid) / ResistivityOfConcrete) - 1)))
        End If
        ' These two statements run after the If, even when no branch matched.
        TextExtra = "*"

        SavedTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills one DataRow: first the version and header text boxes, then four blocks, one for each
    ''' worksheet. Every column a block names is written in both its branches, so a row saved with a
    ''' calculation unselected holds zeros instead of stale values.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text
        eDRow.Item("Remarks") = RemarksT.Text
        ' Worksheet 1 holds step and touch. Selecting it makes it current, as a side effect on the
        ' shared eDCurrentWorkSheet field.
        If StepAndTouchB.Checked = ButtonCheckState.Unchecked Then
            eDRow.Item("StepAndTouchSelect") = True
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            ' Columns are named as sheet number plus cell address, such as "1B10". B15 is skipped
            ' on this sheet.
            For eDCellNo = 10 To 14
                eDRow.Item("1B" & eDCellNo.ToString) = eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data
            Next
            For eDCellNo = 16 To 22
                eDRow.Item("1B" & eDCellNo.ToString) = eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data
            Next
        Else
            eDRow.Item("StepAndTouchSelect") = False
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            ' The unselected branch writes zeros to exactly the same columns as the selected
            ' branch.
            For eDCellNo = 10 To 14
                eDRow.Item("1B" & eDCellNo.ToString) = 0
            Next
            For eDCellNo = 16 To 22
                eDRow.Item("1B" & eDCellNo.ToString) = 0
            Next
        End If
        If MeshElectrodesB.Checked = ButtonCheckState.Unchecked Then
            eDRow.Item("MeshElectrodesSelect") = True
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(2)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 14
                eDRow.Item("2B" & eDCellNo.ToString) = eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data
            Next
            ' B19 and B21 are left out, so the cells are listed one by one instead of in a single
            ' loop.
            eDRow.Item("2B17") = eDCurrentWorkSheet.Cells("B17").Data
            eDRow.Item("2B18") = eDCurrentWorkSheet.Cells("B18").Data
            '2B19 will be multiline merged cells and not eligible to save in the eDRow
            eDRow.Item("2B20") = eDCurrentWorkSheet.Cells("B20").Data
            '2B21 will be multiline merged cells and not eligible to save in the eDRow
            eDRow.Item("2B22") = eDCurrentWorkSheet.Cells("B22").Data
            eDRow.Item("2B24") = eDCurrentWorkSheet.Cells("B24").Data
            For eDCellNo = 26 To 29
                eDRow.Item("2B" & eDCellNo.ToString) = eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data
            Next
        Else
            eDRow.Item("MeshElectrodesSelect") = False
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(2)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 14
                eDRow.Item("2B" & eDCellNo.ToString) = 0
            Next
            eDRow.Item("2B17") = 0
            eDRow.Item("2B18") = 0
            '2B19 will be multiline merged cells and not eligible to save in the eDRow
            eDRow.Item("2B20") = 0
            '2B21 will be multiline merged cells and not eligible to save in the eDRow
            eDRow.Item("2B22") = 0
            eDRow.Item("2B24") = 0
            For eDCellNo = 26 To 29
                eDRow.Item("2B" & eDCellNo.ToString) = 0
            Next
        End If
        If StructureEarthingB.Checked = ButtonCheckState.Unchecked Then
            eDRow.Item("StructureEarthingSelect") = True
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(3)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 18
                ' On sheets 3 and 4, DBNull cell data is stored as 0. Sheets 1 and 2 copy Data
                ' without that check.
                eDRow.Item("3B" & eDCellNo.ToString) = IIf(IsDBNull(eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data), 0, eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data)
            Next
            For eDCellNo = 20 To 23
                eDRow.Item("3B" & eDCellNo.ToString) = IIf(IsDBNull(eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data), 0, eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data)
            Next
        Else
            eDRow.Item("StructureEarthingSelect") = False
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(3)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 18
                eDRow.Item("3B" & eDCellNo.ToString) = 0
            Next
            For eDCellNo = 20 To 23
                eDRow.Item("3B" & eDCellNo.ToString) = 0
            Next
        End If
        ' eDCurrentWorkSheet is left on whichever sheet the last block switched to, and it stays
        ' current after this method returns.
        If ConductingConcreteB.Checked = ButtonCheckState.Unchecked Then
            eDRow.Item("ConductingConcreteSelect") = True
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(4)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 13
                eDRow.Item("4B" & eDCellNo.ToString) = IIf(IsDBNull(eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data), 0, eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data)
            Next
            ' A one-pass loop that saves only B15. B14 is not saved for this sheet.
            For eDCellNo = 15 To 15
                eDRow.Item("4B" & eDCellNo.ToString) = IIf(IsDBNull(eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data), 0, eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data)
            Next
        Else
            eDRow.Item("ConductingConcreteSelect") = False
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(3)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet
            For eDCellNo = 10 To 13
                eDRow.Item("4B" & eDCellNo.ToString) = 0
            Next
            For eDCellNo = 15 To 15
                eDRow.Item("4B" & eDCellNo.ToString) = 0
            Next
        End If
    End Sub

End Class
