#Region " Imports "

Imports ComponentFactory.Krypton.Toolkit

#End Region

Partial Public Class eDACDCPowerCalculatorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Load & Closing Events "

    Private Sub eDKNPowerCalculator_Initialized(sender As Object, e As EventArgs) Handles eDKNPowerCalculator.Initialized
        ' The tab control stays hidden while the pickers and the selected page are reset, and it
        ' is shown again only after every step below has run.
        eDKNACDCPowerCalculator.Visible = False
        'Iterate through all the control and change the values of all the dropdowns to init index and reset the text value to init text
        For Each eDCNTRL As Control In dradaRioGlobals.dradaRioPopulateChildControlList(eDKNPowerCalculator)
            If TypeOf eDCNTRL Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                DirectCast(eDCNTRL, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectedIndex = 0
            End If
        Next
        ' These two assignments must stay after the loop. The loop sets every picker to index 0,
        ' and that would overwrite this text if these lines ran first. Placed here, "kV" and "kVA"
        ' are shown whatever order the items are in.
        TR_V_Unit.Text = "kV"
        TR_KVA_Unit.Text = "kVA"
        ' The title is built from the project name at the moment the tab control initializes. For
        ' example, a project named "Substation A" gives "dradaRio - Power Calculator [Substation
        ' A]".
        Me.Text = "dradaRio - Power Calculator [" & dradaRio.dradaRioGlobals.dradaRioProjectName & "]"
        ' The calculator always opens on its first page, whichever page was selected before.
        eDKNACDCPowerCalculator.SelectedIndex = 0
        eDKNACDCPowerCalculator.Visible = True
    End Sub

    ''' <summary>
    ''' There is no Handles clause on this method, so it runs only if it is attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub CloseBB_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

#End Region

End Class
