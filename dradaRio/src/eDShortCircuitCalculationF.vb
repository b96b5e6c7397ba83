' Holds the declarations for a Krypton-themed Windows form: child controls from the Krypton and
' DotNetBar toolkits, plus private fields for counts, element references and values shared across
' the form's members. The attribute marks the class as designer-maintained, so these control
' fields are created and laid out elsewhere in the partial class. Each control field is Nothing
' until that happens. The private fields have no initialisers, so each starts at its type's
' default for every new form instance.
Imports Crainiate.Diagramming

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDShortCircuitCalculationF : Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other parts of this partial class handle these controls' events
    ''' with Handles clauses. Friend makes the controls reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents EHVCableToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EHVCableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportSourceB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents TwoTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDTableFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDTableFlySelectB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents eDTableFlyCloseB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The three ColumnHeader fields below appear in this ListView only once they are added to its
    ''' Columns collection.
    ''' </summary>
    Friend WithEvents eDTableDataView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PCRatingT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PTR As DevComponents.DotNetBar.PanelEx
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Unlike its DoubleInput neighbours, the quantity field is a ComboBoxEx, so its value comes
    ''' back as a selected item or text rather than as a Double.
    ''' </summary>
    Friend WithEvents PTRQtyT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents PTRkAscT As DevComponents.Editors.DoubleInput
    Friend WithEvents PTRSystemVoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PTRSecondaryVoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents PTRMVAscT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PTRImpedancePUT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PTRImpedanceOhmT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PTRPIDT As DevComponents.Editors.DoubleInput
    Friend WithEvents PTRRatingT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PTRPrimaryVoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents eDChangeDataBIcon As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents eDAddDataBIcon As DevComponents.DotNetBar.ButtonItem

    'INITIALISE GLOBAL VARIABLES FOR SHORT CIRCUIT CALCULATION
    Dim eDCellNo As Double
    ''' <summary>
    ''' These six counters are all Integer and all start at 0. As instance fields, they keep their
    ''' values across method calls for the life of the form.
    ''' </summary>
    Dim eDCableMVCount, eDCableLVCount, eDOHCCount, eDBusbarCount, eDTRCount, eDCableEHVCount As Integer

    'DECLARE NEW SHAPE FOR SLD DIAGRAM

    'DECLARE NEW CLASS FOR CABLE, TRANSFORMER AND SWITCHGEAR
    Dim eDTreeLine As TreeLine
    ''' <summary>
    ''' These three element references start as Nothing, so any code reading their members must
    ''' assign them first.
    ''' </summary>
    Dim eDParentElement As eDElements
    Dim eDCurrentElement As eDElements
    Dim eDChildElement As eDElements

    'INITIALISE MODIFICATION GLOBAL VARIABLES FOR ELEMENT MODIFICATION
    Dim eDClassImpOhm As Double
    Dim eDClassQty As Double
    Dim eDClassLength As Double
    Dim eDClassPID As Double
    Dim eDClassImpPU As Double
    Dim eDClassMVAsc As Double
    Dim eDClasskAsc As Double
    Dim eDClassSystemVoltage As Double
    Dim eDClassRating As String
    Dim eDClassRatedVoltage As String
    Dim eDString As String
    'ADD VARIABLE TO STORE IN BUS AND OUT BUS OF ANY CLASS ELEMENT
    Dim eDInBus As String
    Dim eDOutBus As String

    'ADD POP UP FORM VARIABLE

    'ADD LIST OF ITEMS FROM MATERIAL OR REACTOR TREEVIEW
End Class
