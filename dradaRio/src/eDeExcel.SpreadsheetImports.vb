Imports dradaRio.IgnoreProofing
Imports ReoGridCustom
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Navigator.VisualOffice2010
Imports ComponentFactory.Krypton.Docking
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.IO.OpenXML
Imports unvell.ReoGrid.Rendering
Imports unvell.ReoGrid.Print
Imports unvell.Common
Imports unvell.ReoGrid.Actions
Imports unvell.ReoGrid.Main
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Interaction

Partial Class eDeExcel
    Inherits KryptonForm

End Class
