' Declares part of a Krypton-styled form: its designer-placed controls, held WithEvents so
' handlers in the class can attach with Handles clauses, plus two private fields.
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.Editors
Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors.DateTimeAdv

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDDGCostManagerF
  Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  Friend WithEvents Line8 As DevComponents.DotNetBar.Controls.Line
  Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
  ''' <summary>
  ''' ButtonSpecAny buttons are hosted by another Krypton control through its ButtonSpecs
  ''' collection.
  ''' </summary>
  Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
  Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
  Friend WithEvents EngineModelT As DevComponents.DotNetBar.Controls.TextBoxX
  Friend WithEvents DGSetModelT As DevComponents.DotNetBar.Controls.TextBoxX

  'Declaration of variables
  '########################

  Dim eDRecordNo As Long
  ''' <summary>
  ''' Dim at class level makes these fields private; they start as zero and Nothing until assigned.
  ''' </summary>
  Dim eDDataTable As DataTable

End Class
