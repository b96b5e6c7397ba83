' Designer-generated half of a Krypton-styled form, where the constructor builds its controls and
' Dispose frees the designer's component container before the base cleanup.
Imports System.Runtime.InteropServices
Imports System.ServiceProcess
Imports ComponentFactory.Krypton.Navigator
Imports eDTG_1_4
Imports System.Threading
Imports System.IO.Compression
Imports Newtonsoft.Json


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class dradaRioMainSetup
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Declarations"

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on an explicit Dispose rather than finalization, and only when a container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so base cleanup still runs if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
