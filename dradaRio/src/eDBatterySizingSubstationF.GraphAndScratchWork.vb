' Draws a stacked bar chart of battery duty currents from BatteryDataGrid onto the image of
' eDPictureBox, prints that image through a print preview, and saves or opens the calculation as
' an XML file. The chart handler works out the scales from the grid, draws tick labels and axes,
' and then draws one hatched bar per row. Each bar is stacked on the currents of earlier rows that
' are still running when it starts. Printing reads only the image already drawn. Save writes a
' clone of the shared "Battery Sizing-Substation" table with its schema, and open accepts only a
' file whose first table has that name.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Xml
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub GraphGenerateB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphGenerateB.Click

        ' The image is cleared to white so that bars and labels from an earlier run are erased,
        ' and eDPictureBox.Image must already exist for FromImage to succeed.
        Using g As Graphics = Graphics.FromImage(eDPictureBox.Image)
            g.Clear(Color.White)
        End Using

        Dim eDStackedCurrents() As Double
        Dim eDEndMinutes() As Double

        ' ReDim takes an upper bound, so each array gets Rows.Count + 1 slots. The extra slot
        ' stays 0, and after sorting the largest value sits at index Rows.Count. With an empty
        ' grid both maxima are 0.
        ReDim eDStackedCurrents(BatteryDataGrid.Rows.Count)
        ReDim eDEndMinutes(BatteryDataGrid.Rows.Count)

        For eDRow As Integer = 0 To BatteryDataGrid.Rows.Count - 1
            eDStackedCurrents(eDRow) = CType(BatteryDataGrid.Rows(eDRow).Cells("CurrentAmp").Value, Double)
            ' A row's stacked current adds the current of every earlier row whose ToMinute is
            ' later than this row's FromMinute. Example: rows of 100 A over 0 to 30 and 40 A over
            ' 10 to 20 give 100 and 140.
            For eDEarlierRow As Integer = 0 To eDRow - 1
                If BatteryDataGrid.Rows(eDRow).Cells("FromMinute").Value < BatteryDataGrid.Rows(eDEarlierRow).Cells("ToMinute").Value Then
                    eDStackedCurrents(eDRow) = eDStackedCurrents(eDRow) + CType(BatteryDataGrid.Rows(eDEarlierRow).Cells("CurrentAmp").Value, Double)
                End If
            Next
            eDEndMinutes(eDRow) = CType(BatteryDataGrid.Rows(eDRow).Cells("ToMinute").Value, Double)
        Next

        Array.Sort(eDStackedCurrents)

        Array.Sort(eDEndMinutes)

        ' The largest stacked current sets the Y (amps) scale, and the largest ToMinute sets the X
        ' (minutes) scale.
        Dim eDMaxCurrent As Double = eDStackedCurrents(BatteryDataGrid.Rows.Count)
        Dim eDMaxMinute As Double = eDEndMinutes(BatteryDataGrid.Rows.Count)

        'graphing starts here
        YMaxScaleT.Value = (Math.Ceiling(Int(eDMaxCurrent / 100)) + 1) * 100
        ' Both scales round down to a whole step and then add one step. A 140 A peak gives
        ' Int(1.4) = 1, so YMax is 200, and a 30 minute end gives XMax 40. An exact multiple still
        ' gets a step above it, so 300 A gives 400.
        XMaxScaleT.Value = (Math.Ceiling(Int(eDMaxMinute / 10)) + 1) * 10

        XMinScaleT.Value = 0
        YMinScaleT.Value = 0
        ' The plot area is 500 pixels wide and 250 high. The bars use 500 / XMaxScaleT.Value,
        ' which equals ratioX because XMinScaleT is 0. With YMax 200, ratioY is 1.25 pixels per
        ' amp.
        Dim ratioX As Double = 500 / (XMaxScaleT.Value - XMinScaleT.Value)
        Dim ratioY As Double = 250 / (YMaxScaleT.Value - YMinScaleT.Value)
        Dim eDDataValue As Integer = 0
        Dim eDHorzValueRef As Integer = 50
        Dim eDVertValueRef As Integer = 26

        ' Label i shows a tenth of the range times i. On the X axis it sits at x = 75 + 50i, where
        ' a bar edge at that minute starts. On the Y axis it sits at y = 299 - 25i, one pixel
        ' above the matching bar height.
        For i = 1 To 10

            Using g As Graphics = Graphics.FromImage(eDPictureBox.Image), eDLabelFont As New Font("Tahoma", 10)

                g.DrawString(((XMaxScaleT.Value - XMinScaleT.Value) / 10 * i), eDLabelFont, Brushes.Black, New Point(75 + eDHorzValueRef, 310))

                g.DrawString(((YMaxScaleT.Value - YMinScaleT.Value) / 10 * i), eDLabelFont, Brushes.Black, New Point(40, 300 - eDVertValueRef))

            End Using

            eDHorzValueRef = eDHorzValueRef + 50
            eDVertValueRef = eDVertValueRef + 25

        Next

        ' The axes meet at (70, 305), just left of and below the bar origin (75, 300). The
        ' vertical caption is drawn one letter at a time, 25 pixels apart.
        Using g2 As Graphics = Graphics.FromImage(eDPictureBox.Image), eDAxisPen As New Pen(Brushes.Black, 5), eDCaptionFont As New Font("Tahoma", 14)
            ' Draw the lines.
            g2.DrawLine(eDAxisPen, 70, 10, 70, 305)
            g2.DrawLine(eDAxisPen, 70, 305, 560, 305)

            g2.DrawString("A", eDCaptionFont, Brushes.Green, New Point(10, 75))
            g2.DrawString("M", eDCaptionFont, Brushes.Green, New Point(10, 100))
            g2.DrawString("P", eDCaptionFont, Brushes.Green, New Point(10, 125))
            g2.DrawString("S", eDCaptionFont, Brushes.Green, New Point(10, 150))
            g2.DrawString("Minutes", eDCaptionFont, Brushes.Green, New Point(250, 350))
        End Using

        Dim k As Integer

        Dim eDHorzValue As Integer
        Dim eDVertValue As Integer
        Dim eDHorzMaxValue As Integer
        Dim eDVertMaxValue As Integer
        Dim eDVertBaseValue As Integer
        Dim eDHatchBrush As HatchBrush

        ' Each row becomes one bar from its FromMinute to its ToMinute, rising from the stacked
        ' current of earlier overlapping rows to that total plus its own current. Example with
        ' XMax 40 and YMax 200: the 40 A row over 10 to 20, stacked to 140 A, spans x 200 to 325
        ' and y 125 to 175.
        For k = 0 To BatteryDataGrid.Rows.Count - 1
            ' The first row has nothing below it, so its base is the axis line at y = 300.
            If k = 0 Then

                eDDataValue = CType(BatteryDataGrid.Rows(k).Cells("CurrentAmp").Value, Integer)
                ' Assigning the Double pixel height to an Integer variable rounds it to a whole
                ' pixel.
                eDVertValue = eDDataValue * ratioY
                eDHorzValue = 75 + (BatteryDataGrid.Rows(k).Cells("FromMinute").Value * (500 / XMaxScaleT.Value))
                eDVertMaxValue = 300 - eDVertValue
                eDHorzMaxValue = 75 + (BatteryDataGrid.Rows(k).Cells("ToMinute").Value * (500 / XMaxScaleT.Value))
                eDVertBaseValue = 300
                eDHatchBrush = New HatchBrush(HatchStyle.Cross, Color.Red, Color.White)
            Else
                eDDataValue = CType(BatteryDataGrid.Rows(k).Cells("CurrentAmp").Value, Integer)
                For y = 0 To k - 1
                    If BatteryDataGrid.Rows(k).Cells("FromMinute").Value < BatteryDataGrid.Rows(y).Cells("ToMinute").Value Then
                        eDDataValue = eDDataValue + BatteryDataGrid.Rows(y).Cells("CurrentAmp").Value
                    End If
                Next

                eDVertValue = eDDataValue * ratioY
                eDHorzValue = 75 + (BatteryDataGrid.Rows(k).Cells("FromMinute").Value * (500 / XMaxScaleT.Value))
                eDVertMaxValue = 300 - eDVertValue
                eDHorzMaxValue = 75 + (BatteryDataGrid.Rows(k).Cells("ToMinute").Value * (500 / XMaxScaleT.Value))
                eDVertBaseValue = 300 - ((eDDataValue - BatteryDataGrid.Rows(k).Cells("CurrentAmp").Value) * ratioY)
                ' The / operator divides as Double, so k / 2 = 1 holds only for k = 2. That bar
                ' gets red vertical hatching, and every other later row gets blue horizontal
                ' hatching.
                If k / 2 = 1 Then
                    eDHatchBrush = New HatchBrush(HatchStyle.Vertical, Color.Red, Color.White)
                Else
                    eDHatchBrush = New HatchBrush(HatchStyle.Horizontal, Color.Blue, Color.White)
                End If
            End If
            'graphing ends here..

            Using g2 As Graphics = System.Drawing.Graphics.FromImage(eDPictureBox.Image), eDBarPen As New Pen(Brushes.Black, 2)

                ' The width is the right edge minus the left, and the height is the base minus the
                ' top, so bars grow upward toward smaller y.
                Dim eDRectangle As Rectangle = New Rectangle(eDHorzValue, eDVertMaxValue, eDHorzMaxValue - eDHorzValue, eDVertBaseValue - eDVertMaxValue)

                g2.DrawRectangle(eDBarPen, eDRectangle)

                g2.FillRectangle(eDHatchBrush, eDRectangle)
                ' A new brush is created for each row, so it is disposed right after the fill.
                eDHatchBrush.Dispose()

            End Using
            ' Refreshing after each bar repaints the picture box, so the bars appear one at a
            ' time.
            eDPictureBox.Refresh()
        Next

    End Sub

    Private Sub GraphPrintB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphPrintB.Click

        Dim eDPrintDoc As New System.Drawing.Printing.PrintDocument
        Dim eDPageSettings As New System.Drawing.Printing.PageSettings
        ' PaperSize dimensions are in hundredths of an inch, giving 8.27 by 11.69 inches, and
        ' landscape turns the page sideways.
        Dim eDPaperSize As New System.Drawing.Printing.PaperSize("A4", 827, 1169)

        eDPageSettings.PaperSize = eDPaperSize

        eDPageSettings.Landscape = True

        eDPageSettings.Margins.Top() = 0
        eDPageSettings.Margins.Bottom() = 0
        eDPageSettings.Margins.Left = 5
        eDPageSettings.Margins.Right = 5

        eDPrintDoc.DefaultPageSettings = eDPageSettings

        Dim eDPrintPreviewDlg As New PrintPreviewDialog

        ' The page handler is attached before the preview is shown, because the preview calls it
        ' to render the page.
        AddHandler eDPrintDoc.PrintPage, AddressOf eDPrintImageHandler

        eDPrintDoc.DefaultPageSettings.Landscape = True

        eDPrintPreviewDlg.Document = eDPrintDoc

        eDPrintPreviewDlg.ShowDialog()
        eDPrintPreviewDlg.Dispose()
        eDPrintDoc.Dispose()
    End Sub

    Private Sub eDPrintImageHandler(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        If eDPictureBox.Image IsNot Nothing Then

            ' The chart is stretched to the full page bounds rather than the margin area, so its
            ' aspect ratio follows the page.
            e.Graphics.DrawImage(eDPictureBox.Image, 0, 0, e.PageBounds.Width, e.PageBounds.Height)

        End If

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click

        Dim eDHoldData As New DataSet 'local instance of dataset

        ' An empty result from the file dialog ends the handler. Otherwise the chosen path is read
        ' from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Return

        Try
            Using eDFile As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' Setting XmlResolver to Nothing stops the reader from fetching external DTDs or
                ' entities that the file refers to.
                eDFile.XmlResolver = Nothing

                eDHoldData.ReadXml(eDFile)
            End Using

            ' The table name checked here is the one the save handler writes with its schema. Both
            ' grids are cleared first, and then each stored row is passed to
            ' eDOpenProjectParameters.
            If eDHoldData.Tables(0).TableName = "Battery Sizing-Substation" Then
                DutyDataGrid.Rows.Clear()
                BatteryDataGrid.Rows.Clear()

                For i = 0 To eDHoldData.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(eDHoldData.Tables(0).Rows(i))
                Next
                TextExtra = ""
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), _
                           "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Return
            End If

        Catch ex As Exception
            ' Any failure while reading or loading, including a file with no tables, shows the
            ' same message as a wrong file. By then the grids may already be partly cleared or
            ' filled.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), _
                           "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), _
               "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Return

        ' Any existing file is replaced by an empty one before the XML is written to it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()

        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        Dim eDNoRows As Integer

        ' eDSaveProjectParameters is called with row indices from 0 up to one less than the larger
        ' grid's row count. With both grids empty this value is -1, and only the schema is
        ' written.
        eDNoRows = Math.Max(BatteryDataGrid.Rows.Count, DutyDataGrid.Rows.Count) - 1

        Dim eDRow As Integer

        ' The records go into an empty clone of the shared table, so the file holds only this
        ' calculation and nothing is added to the project data.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation").Clone()
        For eDRow = 0 To eDNoRows
            ' dradaRioRecordRow holds a one-element array wrapping the row just added to the
            ' clone, and that element is the row that gets filled.
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), eDRow)
        Next

        ' WriteSchema stores the table name and columns in the file, which lets ReadXml in the
        ' open handler rebuild the table under the name it checks.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)

        TextExtra = ""
        Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), _
                     "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

End Class
