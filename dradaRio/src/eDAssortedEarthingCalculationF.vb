' Holds the designer-side part of a Krypton form: a button spec, fields for a ReoGrid worksheet, a
' stream, a data table, raw bytes and a cell index, and two fixed two-column numeric tables. The
' constructor builds the controls, and Dispose releases the designer container before the base
' form cleans up.
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports eDCrypt.eDEncrypt
Imports DevComponents.DotNetBar
Imports DevComponents
Imports DevComponents.DotNetBar.Validator
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.Data
Imports System.IO
Imports unvell.ReoGrid.Graphics
Imports unvell.ReoGrid.Rendering
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Actions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class eDAssortedEarthingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConductingConcreteB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

    Dim eDCurrentWorkSheet As unvell.ReoGrid.Worksheet
    Dim eDFileStream As Stream
    Dim eDDataTable As DataTable
    Dim eDFileByteData As Byte()
    Dim eDCellNo As Integer

    ''' <summary>
    ''' Each row pairs a first-column key with a second-column value; keys rise from 2 to 20 but
    ''' skip 11, 13, 15, 17 and 19, so a key between rows has no exact match.
    ''' </summary>
    Dim Table6(,) As Double = {{2, 2.71},
                               {3, 4.51},
                               {4, 5.46},
                               {5, 6.14},
                               {6, 6.63},
                               {7, 7.03},
                               {8, 7.3},
                               {9, 7.65},
                               {10, 7.9},
                               {12, 8.22},
                               {14, 8.67},
                               {16, 8.95},
                               {18, 9.22},
                               {20, 9.4}}

    ''' <summary>
    ''' Keys rise from 2 to 8.2 with 5 and 7 absent, and 8.1 and 8.2 are separate rows with
    ''' different values.
    ''' </summary>
    Dim Table7(,) As Double = {{2, 0.0412},
                               {3, 0.0257},
                               {4, 0.0241},
                               {6, 0.0216},
                               {8.1, 0.0178},
                               {8.2, 0.0211}}

    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before the new instance is
    ''' used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose call, not from a finalizer
            ' pass, and is skipped when it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, this runs even if disposing the container throws, so the base
            ' form is always cleaned up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
