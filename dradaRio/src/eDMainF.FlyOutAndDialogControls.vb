Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports System.Data.SqlClient
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Newtonsoft.Json
Imports dradaRioAnimations
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Partial Public Class eDMainF
    Inherits KryptonForm

#Region "Properties"
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind these controls' events,
    ''' and assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Private WithEvents LabelItem1 As LabelItem
    Private WithEvents ButtonItem1 As ButtonItem
    ''' <summary>
    ''' Public, so code outside this form can reach or replace it.
    ''' </summary>
    Public WithEvents eDFlyClose As KryptonButton
    Public WithEvents eDSaveDlg As SaveFileDialog
    Public WithEvents eDMsgBoxIcon As ImageList
#End Region

End Class
