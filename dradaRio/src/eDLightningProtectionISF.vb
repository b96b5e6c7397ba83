' Declares part of a Krypton-styled Windows form that holds revision-number and revision-date
' inputs, a header group whose grid lists stored calculations with open, report, delete and copy
' buttons, save and open button specs, and private fields for a data table and several Double
' values.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Graphics
Imports ComponentFactory.Krypton.Ribbon
Imports System.Drawing.Drawing2D
Imports eDCrypt
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly, and WithEvents lets
    ''' Handles clauses bind to their events; assigning a new instance to one of these fields moves
    ''' those handlers to the new instance.
    ''' </summary>
    Friend WithEvents eDKLRevisionNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RevisionDateT As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents RevisionNoT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents eDRevisionR0 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR1 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR2 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR3 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR4 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR5 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR6 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR7 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR8 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR9 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR10 As DevComponents.Editors.ComboItem
    Friend WithEvents eDKLRevisionDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FactorEP As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents StoredCalculationG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' Its columns ProjectName, DesignID, RevisionNo and RevisionDate differ from the input fields
    ''' RevisionNoT and RevisionDateT only by the T suffix, so check which one a change targets.
    ''' </summary>
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

#Region "Declaration"

    ''' <summary>
    ''' Dim at class level makes this field Private, and it stays Nothing until it is assigned.
    ''' </summary>
    Dim eDDataTable As DataTable
    ''' <summary>
    ''' These Double fields, like those below, start at 0 until they are set.
    ''' </summary>
    Dim H, W, L As Double
    Dim H1, H3 As Double
    Dim H2 As Double
    Dim CollectionArea As Double

#End Region

End Class
