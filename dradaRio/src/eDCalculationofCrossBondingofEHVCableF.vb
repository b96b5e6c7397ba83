' Declares, as one part of a Krypton form class, its labels, a numeric input, and a navigator page
' holding a spreadsheet inside a header group with two header buttons, plus the data fields kept
' alongside them.
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Imports unvell.ReoGrid.CellTypes
Imports Microsoft.VisualBasic
Imports System.Windows.Forms.DataVisualization.Charting
Imports Crainiate.Diagramming.Layers
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDCalculationofCrossBondingofEHVCableF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' DoubleInput holds a floating-point value; being WithEvents, its events can be handled with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents CableLayingLength2TT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SizingTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDSpreadSheetContainer As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' Header-group button specs are shown in the group's header; WithEvents lets their clicks be
    ''' handled.
    ''' </summary>
    Friend WithEvents ExportExcelB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDSpreadSheet As unvell.ReoGrid.ReoGridControl
    Friend WithEvents OpenEnlargeViewB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup

    '-------------------------------------------------------------------
    'DataTable 
    '-------------------------------------------------------------------
    Private eDPopUpForm As New eDPopUpF
    ''' <summary>
    ''' These three fields start as Nothing, unlike the pop-up form, which is created when the form
    ''' is constructed.
    ''' </summary>
    Private eDDataTable As DataTable
    Private eDFileStream As Stream
    Private eDWorkSheet As unvell.ReoGrid.Worksheet


End Class
