' Prepares the spreadsheet form when it loads, and declares the zoom box and the context menus and
' menu items this part of the class uses. The load handler first stores the grid's current
' worksheet in eDWorkSheet. It then fills the font-name and font-size lists, attaches an
' after-edit handler to that worksheet, sets the zoom text and finally loads the library table.
' The worksheet field must be set before the handler is attached.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Utility

Partial Public Class eDDeviceLibrarySpreadSheetF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents eDTSBS12 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSBZoom As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to the events of these menus and items.
    ''' </summary>
    Private WithEvents eDCMSColumn As System.Windows.Forms.ContextMenuStrip
    Private WithEvents eDTSMIInsertColumns As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIDeleteColumns As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMS3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSMIResetWidth As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIColumnWidth As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIColumnHide As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIColumnUnHide As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMS4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSMIColumnGroup As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIColumnUnGroup As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIColumnUnGroupAll As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDCMSRow As System.Windows.Forms.ContextMenuStrip
    Private WithEvents eDTSMIInsertRows As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIDelteRows As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMS5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSMIResetHeight As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIRowHeight As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIRowHide As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIRowUnHide As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMS6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSMIRowGroup As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIRowUnGroup As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMIRowUnGroupAll As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMFreeze As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMUnFreeze As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSMSeparator10 As System.Windows.Forms.ToolStripSeparator

    Private Sub eDDeviceLibrarySpreadSheetF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Stored first because the AddHandler below needs a worksheet that is not Nothing; the
        ' edit handler stays tied to this one worksheet object.
        eDWorkSheet = eDSpreadSheet.CurrentWorksheet
        ' Populate font-family list.
        eDTSBTextFont.Text = Control.DefaultFont.Name
        For Each family As FontFamily In FontFamily.Families
            ' Check style available for each font family.
            If family.IsStyleAvailable(FontStyle.Regular) Then
                eDTSBTextFont.Items.Add(family.Name)
            End If
        Next

        AddHandler eDWorkSheet.AfterCellEdit, AddressOf Me.grid_AfterCellEdit

        ' Items.AddRange takes an Object array, so each size is boxed with CObj before ToArray.
        Me.eDTSBTextSize.Items.AddRange(unvell.Common.Toolkit.FontSizeList.Select(Function(f) CObj(f)).ToArray())
        ' Select default zoom level to 100%.
        Me.eDTSBZoom.Text = "100%"
        ' The sheet is ready only now, so the library table is read into it last.
        LoadDataTable()
    End Sub
End Class
