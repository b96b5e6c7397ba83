<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDLoginF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLoginF))
        Me.eDUserID = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.eDPW = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.eDKBCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDUserType = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.eDKBOk = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDKL3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.eDUserID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDUserID
        '
        Me.eDUserID.DropDownWidth = 90
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDUserID, CType(resources.GetObject("eDUserID.HighlightOnFocus"), Boolean))
        resources.ApplyResources(Me.eDUserID, "eDUserID")
        Me.eDUserID.Name = "eDUserID"
        Me.eDUserID.Sorted = True
        Me.eDUserID.StateActive.ComboBox.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateActive.ComboBox.Border.Rounding = 0
        Me.eDUserID.StateActive.ComboBox.Border.Width = 1
        Me.eDUserID.StateActive.ComboBox.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateCommon.ComboBox.Border.Color1 = System.Drawing.SystemColors.Highlight
        Me.eDUserID.StateCommon.ComboBox.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateCommon.ComboBox.Border.Rounding = 0
        Me.eDUserID.StateCommon.ComboBox.Border.Width = 1
        Me.eDUserID.StateCommon.ComboBox.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateCommon.ComboBox.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateCommon.Item.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateCommon.Item.Border.Rounding = 0
        Me.eDUserID.StateCommon.Item.Border.Width = 1
        Me.eDUserID.StateCommon.Item.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateCommon.Item.Content.LongText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateCommon.Item.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateCommon.Item.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateDisabled.ComboBox.Back.Color1 = System.Drawing.Color.LightGray
        Me.eDUserID.StateDisabled.ComboBox.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateDisabled.ComboBox.Border.Rounding = 0
        Me.eDUserID.StateDisabled.ComboBox.Border.Width = 1
        Me.eDUserID.StateDisabled.ComboBox.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateDisabled.ComboBox.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateDisabled.Item.Back.Color1 = System.Drawing.Color.LightGray
        Me.eDUserID.StateDisabled.Item.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateDisabled.Item.Border.Rounding = 0
        Me.eDUserID.StateDisabled.Item.Border.Width = 1
        Me.eDUserID.StateDisabled.Item.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateDisabled.Item.Content.LongText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateDisabled.Item.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateDisabled.Item.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateNormal.ComboBox.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateNormal.ComboBox.Border.Rounding = 0
        Me.eDUserID.StateNormal.ComboBox.Border.Width = 1
        Me.eDUserID.StateNormal.ComboBox.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateNormal.Item.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserID.StateNormal.Item.Border.Rounding = 0
        Me.eDUserID.StateNormal.Item.Border.Width = 1
        Me.eDUserID.StateNormal.Item.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateNormal.Item.Content.LongText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserID.StateNormal.Item.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDUserID.StateNormal.Item.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'eDPW
        '
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDPW, CType(resources.GetObject("eDPW.HighlightOnFocus"), Boolean))
        resources.ApplyResources(Me.eDPW, "eDPW")
        Me.eDPW.Name = "eDPW"
        Me.eDPW.StateActive.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPW.StateActive.Border.Rounding = 0
        Me.eDPW.StateActive.Border.Width = 1
        Me.eDPW.StateActive.Content.Color1 = System.Drawing.Color.Blue
        Me.eDPW.StateCommon.Border.Color1 = System.Drawing.SystemColors.Highlight
        Me.eDPW.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPW.StateCommon.Border.Rounding = 0
        Me.eDPW.StateCommon.Border.Width = 1
        Me.eDPW.StateCommon.Content.Color1 = System.Drawing.Color.Blue
        Me.eDPW.StateCommon.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPW.StateDisabled.Back.Color1 = System.Drawing.Color.LightGray
        Me.eDPW.StateDisabled.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPW.StateDisabled.Border.Rounding = 0
        Me.eDPW.StateDisabled.Border.Width = 1
        Me.eDPW.StateDisabled.Content.Color1 = System.Drawing.Color.Blue
        Me.eDPW.StateDisabled.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPW.StateNormal.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPW.StateNormal.Border.Rounding = 0
        Me.eDPW.StateNormal.Border.Width = 1
        Me.eDPW.StateNormal.Content.Color1 = System.Drawing.Color.Blue
        Me.eDPW.StateNormal.Content.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'eDKBCancel
        '
        resources.ApplyResources(Me.eDKBCancel, "eDKBCancel")
        Me.eDKBCancel.Name = "eDKBCancel"
        Me.eDKBCancel.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDKBCancel.StateCommon.Border.Rounding = 0
        Me.eDKBCancel.StateCommon.Border.Width = 1
        Me.eDKBCancel.Values.Image = CType(resources.GetObject("eDKBCancel.Values.Image"), System.Drawing.Image)
        Me.eDKBCancel.Values.Text = resources.GetString("eDKBCancel.Values.Text")
        '
        'eDUserType
        '
        resources.ApplyResources(Me.eDUserType, "eDUserType")
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDUserType, CType(resources.GetObject("eDUserType.HighlightOnFocus"), Boolean))
        Me.eDUserType.Name = "eDUserType"
        Me.eDUserType.StateActive.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserType.StateActive.Border.Rounding = 0
        Me.eDUserType.StateActive.Border.Width = 1
        Me.eDUserType.StateActive.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserType.StateCommon.Border.Color1 = System.Drawing.SystemColors.Highlight
        Me.eDUserType.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserType.StateCommon.Border.Rounding = 0
        Me.eDUserType.StateCommon.Border.Width = 1
        Me.eDUserType.StateCommon.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserType.StateCommon.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserType.StateDisabled.Back.Color1 = System.Drawing.Color.LightGray
        Me.eDUserType.StateDisabled.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserType.StateDisabled.Border.Rounding = 0
        Me.eDUserType.StateDisabled.Border.Width = 1
        Me.eDUserType.StateDisabled.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserType.StateDisabled.Content.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDUserType.StateNormal.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDUserType.StateNormal.Border.Rounding = 0
        Me.eDUserType.StateNormal.Border.Width = 1
        Me.eDUserType.StateNormal.Content.Color1 = System.Drawing.Color.Blue
        Me.eDUserType.StateNormal.Content.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'eDKBOk
        '
        resources.ApplyResources(Me.eDKBOk, "eDKBOk")
        Me.eDKBOk.Name = "eDKBOk"
        Me.eDKBOk.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDKBOk.StateCommon.Border.Rounding = 0
        Me.eDKBOk.StateCommon.Border.Width = 1
        Me.eDKBOk.Values.Image = CType(resources.GetObject("eDKBOk.Values.Image"), System.Drawing.Image)
        Me.eDKBOk.Values.Text = resources.GetString("eDKBOk.Values.Text")
        '
        'eDKL3
        '
        resources.ApplyResources(Me.eDKL3, "eDKL3")
        Me.eDKL3.Name = "eDKL3"
        Me.eDKL3.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL3.Values.Image = CType(resources.GetObject("eDKL3.Values.Image"), System.Drawing.Image)
        Me.eDKL3.Values.Text = resources.GetString("eDKL3.Values.Text")
        '
        'eDKL2
        '
        resources.ApplyResources(Me.eDKL2, "eDKL2")
        Me.eDKL2.Name = "eDKL2"
        Me.eDKL2.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL2.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL2.Values.Image = CType(resources.GetObject("eDKL2.Values.Image"), System.Drawing.Image)
        Me.eDKL2.Values.Text = resources.GetString("eDKL2.Values.Text")
        '
        'eDKL1
        '
        resources.ApplyResources(Me.eDKL1, "eDKL1")
        Me.eDKL1.Name = "eDKL1"
        Me.eDKL1.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL1.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL1.Values.Image = CType(resources.GetObject("eDKL1.Values.Image"), System.Drawing.Image)
        Me.eDKL1.Values.Text = resources.GetString("eDKL1.Values.Text")
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        resources.ApplyResources(Me.eDHighlighter, "eDHighlighter")
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "eDTick-Right.ico")
        Me.eDImageList.Images.SetKeyName(1, "eDTick-Wrong.ico")
        '
        'eDLoginF
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.Controls.Add(Me.eDPW)
        Me.Controls.Add(Me.eDKBCancel)
        Me.Controls.Add(Me.eDKL1)
        Me.Controls.Add(Me.eDUserType)
        Me.Controls.Add(Me.eDKL2)
        Me.Controls.Add(Me.eDKBOk)
        Me.Controls.Add(Me.eDKL3)
        Me.Controls.Add(Me.eDUserID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDLoginF"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StateActive.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateActive.Border.Width = 1
        Me.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 1
        Me.StateCommon.Header.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Border.Rounding = 0
        Me.StateCommon.Header.Border.Width = 1
        Me.StateCommon.Header.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.eDUserID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eDKL3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKL2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKL1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDUserID As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents eDUserType As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents eDKBOk As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents eDKBCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents eDPW As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents eDHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents eDImageList As System.Windows.Forms.ImageList

End Class
