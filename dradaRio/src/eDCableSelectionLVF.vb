' Declares the controls and form-level state of a Krypton form: labels, a divider line, three
' DoubleInput editors, a data table and view, a pop-up form, counters, cable size and count
' fields, a stream and a ReoGrid worksheet. Because the class is Partial, code in its other
' declarations can read and set these members directly.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Data
Imports unvell.ReoGrid.Events
Imports unvell.ReoGrid.Formula
Imports unvell.ReoGrid.Utility
Imports unvell.ReoGrid.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonLabel113 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Line40 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents KryptonLabel112 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel102 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel103 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel114 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel115 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel116 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel117 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel118 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ProtectiveSwitchgearRatingSetIS As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel120 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel119 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ComplianceIS1 As DevComponents.Editors.DoubleInput
    Friend WithEvents ComplianceIS2 As DevComponents.Editors.DoubleInput

    ''' <summary>
    ''' Neither field is created here, so each stays Nothing until assigned, and using it earlier
    ''' throws NullReferenceException.
    ''' </summary>
    Dim eDDataTable As DataTable
    Dim eDDataTableView As DataView
    ''' <summary>
    ''' This field is not WithEvents, so a Handles clause cannot target its events and any handler
    ''' must be attached with AddHandler.
    ''' </summary>
    Dim eDSelectedDFLVPopUP As New eDPopUpF
    ''' <summary>
    ''' All three start at 0 until code sets them.
    ''' </summary>
    Dim eDRecordNo, eDRowNoLV, eDCellNo As Integer
    Dim eDValue As Double
    'LV
    Dim CableSizeLVLoadT, CableSizeLVSCRT, CableSizeLVVDT, CableSizeLVSVDT, CableSizeSelectedLVT As String
    ''' <summary>
    ''' These Doubles start at 0.
    ''' </summary>
    Dim NoOfCablesLoadLVT, NoOfCablesLVSCRT, NoOfCablesLVVDT, NoOfCablesLVSVDT, NoOfCablesSelectedLVT As Double
    ''' <summary>
    ''' Stream is abstract, so this field holds Nothing until some concrete stream is assigned.
    ''' </summary>
    Dim eDFileStream As Stream
    Dim eDWorkSheet As unvell.ReoGrid.Worksheet
End Class
