Option Explicit On

Imports System.Math


Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Holds Krypton header-group controls of a designer-generated form; WithEvents lets methods
    ''' subscribe to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents eDPhaseConductorB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' Friend access makes this group reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents CorrosionConditionG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents eDCorrosionProtectionB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup

    'DEFINING VARIABLES

    Dim eDDataTableView As DataView

End Class
