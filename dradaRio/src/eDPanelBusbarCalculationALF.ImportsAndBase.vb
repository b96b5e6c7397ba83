Imports eDCrypt
Imports dradaRio.eDFunctions2015
Imports dradaRio.eDStandardValues
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Renderers
Imports eDDiagramM
Imports System.Deployment.Application
Partial Class eDPanelBusbarCalculationALF

    Inherits KryptonForm

End Class
