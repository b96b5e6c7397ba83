Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator

Partial Class eDHarmonicsKFactorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The form's layout: input, result, save and retrieve pages of the navigator, written from the
    ''' declared fields and the code that reads them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDTabControl = New KryptonNavigator()
        Me.ResultB = New ButtonSpecNavigator()
        Me.InputTabT = New KryptonPage()
        Me.ResultsTabT = New KryptonPage()
        Me.SavedTabT = New KryptonPage()
        Me.RetrieveTabT = New KryptonPage()
        Me.CalculationMethodG = New KryptonHeaderGroup()
        Me.KFactorRB = New System.Windows.Forms.RadioButton()
        Me.FactorKRB = New System.Windows.Forms.RadioButton()
        Me.e = New KryptonLabel()
        Me.EddyE = New DevComponents.Editors.DoubleInput()
        Me.LabelX1 = New KryptonLabel()
        Me.EddyQ = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.SystemHarmonicsCurrentDetailsG = New KryptonHeaderGroup()
        Me.SampleDataB = New ButtonSpecHeaderGroup()
        Me.IThDDataGridInput = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.HOrderGD = New DevComponents.DotNetBar.Controls.DataGridViewComboBoxExColumn()
        Me.HMagnitudeGD = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.OutputG = New KryptonHeaderGroup()
        Me.IThDDataGridOutput = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.HOrderGDOutput = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.HMagnitudeGDOutput = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.InSquare = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.InByI1 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.InByI1Square = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.InByISquare = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.C1 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.C2 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.CalculationsParametersG = New KryptonHeaderGroup()
        Me.L1 = New KryptonLabel()
        Me.RMSCurrentT = New DevComponents.Editors.DoubleInput()
        Me.L2 = New KryptonLabel()
        Me.KT = New DevComponents.Editors.DoubleInput()
        Me.L3 = New KryptonLabel()
        Me.DeratedToT = New DevComponents.Editors.DoubleInput()
        Me.SelectedKRatingT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ProjectDetailsG = New KryptonHeaderGroup()
        Me.SaveB = New ButtonSpecHeaderGroup()
        Me.eDKLProjectName = New KryptonLabel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRevisionNo = New KryptonLabel()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDKLRevisionDate = New KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDKLEquipmentID = New KryptonLabel()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRemarks = New KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StoredCalculationG = New KryptonHeaderGroup()
        Me.OpenB = New ButtonSpecHeaderGroup()
        Me.ReportB = New ButtonSpecHeaderGroup()
        Me.DeleteB = New ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ButtonSpecHeaderGroup()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDSuperToolTipB = New ButtonSpecAny()
        Me.eDSupportB = New ButtonSpecAny()
        Me.eDSaveProject = New ButtonSpecAny()
        Me.eDOpenProject = New ButtonSpecAny()
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem()
        Me.SuspendLayout()
        '
        'eDTabControl: input, results, save and retrieve pages; Calculate on the bar
        '
        Me.eDTabControl.Bar.BarOrientation = VisualOrientation.Left
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.Pages.AddRange(New KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.ResultB.Text = "Calculate"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Text = "Enter Input Parameters"
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Text = "View Output Parameters"
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Text = "Project Data Save"
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Text = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        '
        'Input page: the method (with the eddy loss terms of Factor-K) and the harmonic currents
        '
        Me.CalculationMethodG.Location = New System.Drawing.Point(10, 10)
        Me.CalculationMethodG.Size = New System.Drawing.Size(520, 90)
        Me.CalculationMethodG.ValuesPrimary.Heading = "Calculation Method"
        Me.KFactorRB.Text = "K-Factor (US-UL)"
        Me.KFactorRB.Location = New System.Drawing.Point(10, 8)
        Me.KFactorRB.Size = New System.Drawing.Size(160, 22)
        Me.FactorKRB.Text = "Factor - K (Europe)"
        Me.FactorKRB.Location = New System.Drawing.Point(10, 34)
        Me.FactorKRB.Size = New System.Drawing.Size(160, 22)
        Me.e.Values.Text = "Eddy Loss - Fundamental (e)"
        Me.e.Location = New System.Drawing.Point(180, 8)
        Me.e.Size = New System.Drawing.Size(200, 20)
        Me.EddyE.Location = New System.Drawing.Point(400, 8)
        Me.EddyE.Size = New System.Drawing.Size(100, 22)
        Me.EddyE.MinValue = 0.01R
        Me.EddyE.MaxValue = 1.0R
        Me.EddyE.Value = 0.1R
        Me.EddyE.WatermarkText = "Eddy Current Loss - Fundamental (e)"
        Me.LabelX1.Values.Text = "Eddy Loss Exponent (q)"
        Me.LabelX1.Location = New System.Drawing.Point(180, 34)
        Me.LabelX1.Size = New System.Drawing.Size(200, 20)
        Me.ComboItem1.Text = "1.5"
        Me.ComboItem2.Text = "1.7"
        Me.EddyQ.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.EddyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EddyQ.Location = New System.Drawing.Point(400, 34)
        Me.EddyQ.Size = New System.Drawing.Size(100, 22)
        Me.EddyQ.WatermarkText = "Eddy Current Loss Exponent (q)"
        Me.CalculationMethodG.Panel.Controls.AddRange(New System.Windows.Forms.Control() {Me.KFactorRB, Me.FactorKRB, Me.e, Me.EddyE, Me.LabelX1, Me.EddyQ})
        Me.SystemHarmonicsCurrentDetailsG.Location = New System.Drawing.Point(10, 110)
        Me.SystemHarmonicsCurrentDetailsG.Size = New System.Drawing.Size(520, 300)
        Me.SystemHarmonicsCurrentDetailsG.ValuesPrimary.Heading = "System Harmonics Current Details"
        Me.SystemHarmonicsCurrentDetailsG.ButtonSpecs.AddRange(New ButtonSpecHeaderGroup() {Me.SampleDataB})
        Me.SampleDataB.Text = "Sample Data"
        Me.HOrderGD.HeaderText = "Harmonics Order"
        Me.HOrderGD.Name = "HOrderGD"
        For eDOrder As Integer = 1 To 50
            Me.HOrderGD.Items.Add(eDOrder)
        Next
        Me.HMagnitudeGD.HeaderText = "Magnitude (In/I1)"
        Me.HMagnitudeGD.Name = "HMagnitudeGD"
        Me.HMagnitudeGD.MinValue = 0
        Me.IThDDataGridInput.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HOrderGD, Me.HMagnitudeGD})
        Me.IThDDataGridInput.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IThDDataGridInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IThDDataGridInput.Name = "IThDDataGridInput"
        Me.SystemHarmonicsCurrentDetailsG.Panel.Controls.Add(Me.IThDDataGridInput)
        Me.InputTabT.Controls.AddRange(New System.Windows.Forms.Control() {Me.CalculationMethodG, Me.SystemHarmonicsCurrentDetailsG})
        '
        'Results page: the per-harmonic table (columns 6 and 7 take the method's captions) and the totals
        '
        Me.OutputG.Location = New System.Drawing.Point(10, 10)
        Me.OutputG.Size = New System.Drawing.Size(700, 280)
        Me.OutputG.ValuesPrimary.Heading = "Harmonics Calculation"
        Me.HOrderGDOutput.HeaderText = "n"
        Me.HOrderGDOutput.Name = "HOrderGDOutput"
        Me.HMagnitudeGDOutput.HeaderText = "In"
        Me.HMagnitudeGDOutput.Name = "HMagnitudeGDOutput"
        Me.InSquare.HeaderText = "In^2"
        Me.InSquare.Name = "InSquare"
        Me.InByI1.HeaderText = "In/I1"
        Me.InByI1.Name = "InByI1"
        Me.InByI1Square.HeaderText = "(In/I1)^2"
        Me.InByI1Square.Name = "InByI1Square"
        Me.InByISquare.HeaderText = "(In/I)^2"
        Me.InByISquare.Name = "InByISquare"
        Me.C1.HeaderText = "In/I"
        Me.C1.Name = "C1"
        Me.C2.HeaderText = "(In/I)^2*n^2"
        Me.C2.Name = "C2"
        Me.IThDDataGridOutput.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HOrderGDOutput, Me.HMagnitudeGDOutput, Me.InSquare, Me.InByI1, Me.InByI1Square, Me.InByISquare, Me.C1, Me.C2})
        Me.IThDDataGridOutput.ReadOnly = True
        Me.IThDDataGridOutput.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IThDDataGridOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IThDDataGridOutput.Name = "IThDDataGridOutput"
        Me.OutputG.Panel.Controls.Add(Me.IThDDataGridOutput)
        Me.CalculationsParametersG.Location = New System.Drawing.Point(10, 300)
        Me.CalculationsParametersG.Size = New System.Drawing.Size(700, 110)
        Me.CalculationsParametersG.ValuesPrimary.Heading = "Calculated Parameters"
        Me.L1.Values.Text = "RMS Current"
        Me.L1.Location = New System.Drawing.Point(10, 8)
        Me.L1.Size = New System.Drawing.Size(150, 20)
        Me.RMSCurrentT.Location = New System.Drawing.Point(170, 8)
        Me.RMSCurrentT.Size = New System.Drawing.Size(100, 22)
        Me.RMSCurrentT.DisplayFormat = "0.000"
        Me.L2.Values.Text = "K Rated"
        Me.L2.Location = New System.Drawing.Point(10, 34)
        Me.L2.Size = New System.Drawing.Size(150, 20)
        Me.KT.Location = New System.Drawing.Point(170, 34)
        Me.KT.Size = New System.Drawing.Size(100, 22)
        Me.KT.DisplayFormat = "0.000"
        Me.L3.Values.Text = "Selected K Rated"
        Me.L3.Location = New System.Drawing.Point(10, 60)
        Me.L3.Size = New System.Drawing.Size(150, 20)
        Me.DeratedToT.Location = New System.Drawing.Point(170, 60)
        Me.DeratedToT.Size = New System.Drawing.Size(100, 22)
        Me.DeratedToT.DisplayFormat = "0.00"
        Me.ComboItem3.Text = "K-1"
        Me.ComboItem4.Text = "K-4"
        Me.ComboItem5.Text = "K-9"
        Me.ComboItem6.Text = "K-13"
        Me.ComboItem7.Text = "K-20"
        Me.ComboItem8.Text = "K-30"
        Me.ComboItem9.Text = "K-40"
        Me.SelectedKRatingT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9})
        Me.SelectedKRatingT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectedKRatingT.Location = New System.Drawing.Point(170, 60)
        Me.SelectedKRatingT.Size = New System.Drawing.Size(100, 22)
        Me.CalculationsParametersG.Panel.Controls.AddRange(New System.Windows.Forms.Control() {Me.L1, Me.RMSCurrentT, Me.L2, Me.KT, Me.L3, Me.DeratedToT, Me.SelectedKRatingT})
        Me.ResultsTabT.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutputG, Me.CalculationsParametersG})
        '
        'Save page: the project details and Save
        '
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(420, 250)
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ButtonSpecHeaderGroup() {Me.SaveB})
        Me.SaveB.Text = "Save"
        Dim eDRevisions() As DevComponents.Editors.ComboItem = {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10}
        For eDIndex As Integer = 0 To eDRevisions.Length - 1
            eDRevisions(eDIndex).Text = "R" & eDIndex
        Next
        Me.RevisionNoT.Items.AddRange(eDRevisions)
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Dim eDDetails() As System.Windows.Forms.Control = {Me.ProjectNameT, Me.DesignIDT, Me.DesignByT, Me.RevisionNoT, Me.RevisionDateT, Me.EquipmentIDT, Me.RemarksT}
        Dim eDLabels() As KryptonLabel = {Me.eDKLProjectName, Me.eDKLDesignedID, Me.eDKLDesignedBy, Me.eDKLRevisionNo, Me.eDKLRevisionDate, Me.eDKLEquipmentID, Me.eDKLRemarks}
        Dim eDNames() As String = {"Project Name", "Design ID", "Designed By", "Revision No", "Revision Date", "Equipment ID", "Remarks"}
        For eDIndex As Integer = 0 To eDDetails.Length - 1
            eDLabels(eDIndex).Values.Text = eDNames(eDIndex)
            eDLabels(eDIndex).Location = New System.Drawing.Point(10, 10 + 28 * eDIndex)
            eDLabels(eDIndex).Size = New System.Drawing.Size(100, 20)
            eDDetails(eDIndex).Location = New System.Drawing.Point(120, 10 + 28 * eDIndex)
            eDDetails(eDIndex).Size = New System.Drawing.Size(280, 22)
            ProjectDetailsG.Panel.Controls.Add(eDLabels(eDIndex))
            ProjectDetailsG.Panel.Controls.Add(eDDetails(eDIndex))
        Next
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.WatermarkText = "Project Name"
        Me.DesignIDT.WatermarkText = "Design ID"
        Me.DesignByT.WatermarkText = "Designed By"
        Me.RevisionNoT.WatermarkText = "Revision No"
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        Me.RemarksT.WatermarkText = "Remarks"
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        '
        'Retrieve page: the saved calculations and what can be done with one
        '
        Me.StoredCalculationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.CreateCopyB, Me.DeleteB})
        Me.OpenB.Text = "Open"
        Me.ReportB.Text = "Report"
        Me.CreateCopyB.Text = "Copy"
        Me.DeleteB.Text = "Delete"
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.Name = "DesignID"
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.Name = "RevisionDate"
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        '
        'eDHarmonicsKFactorF
        '
        Me.eDSuperToolTipB.Text = "Tool Tip"
        Me.eDSuperToolTipB.Checked = ButtonCheckState.Unchecked
        Me.eDSupportB.Text = "Help"
        Me.eDSaveProject.Text = "Save"
        Me.eDOpenProject.Text = "Open"
        Me.ButtonSpecs.AddRange(New ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(900, 470)
        Me.Controls.Add(Me.eDTabControl)
        Me.KeyPreview = True
        Me.Name = "eDHarmonicsKFactorF"
        Me.Text = "Harmonics K Factor Calculations"
        Me.ResumeLayout(False)
    End Sub
End Class
