Imports eDTreeColumnView.Controls.Tree
''' <summary>
''' One row of the tree-column view. Only the constructor rounds the impedance and fault values for
''' display; the property setters store whatever they are given.
''' </summary>
Public Class eDElements
    Inherits Node
    ''' <summary>
    ''' Backing fields for the public properties below; each property reads and writes its field
    ''' directly, and the constructor assigns through the properties rather than to these fields.
    ''' </summary>
    Private eD_eDElementID As String
    Private eD_eDElementType As String
    Private eD_eDElementName As String
    Private eD_eDElementRating As String
    Private eD_eDElementRatedVoltage As String
    ''' <summary>
    ''' Its prefix differs in case from the other fields, which Visual Basic ignores in identifiers;
    ''' the eDElementNominalSystemVoltage property reads and writes it.
    ''' </summary>
    Private ed_eDElementNominalSystemVoltage As Double
    Private eD_eDElementQty As Integer
    Private eD_eDElementLength As Double
    Private eD_eDElementImpedanceOhm As Double
    Private eD_eDElementImpedancePU As Double
    Private eD_eDElementMVAsc As Double
    Private eD_eDElementkAsc As Double
    Private eD_eDElementPID As Double
    Private eD_eDInBus As String
    Private eD_eDOutBus As String
    ''' <summary>
    ''' Copies the identification, rating, quantity, length and voltage values unchanged and rounds
    ''' only the impedance and fault values; the setters it calls add no checks, so this is the only
    ''' place rounding happens.
    ''' </summary>
    Public Sub New(eDEID As String, eDEType As String, eDEName As String, eDERating As String, eDERatedVoltage As String, eDESystemVoltage As Double, eDEQty As Integer, eDELength As Double, eDEImpedanceOhm As Double, eDEImpedancePU As Double, eDEMVAsc As Double, eDEkAsc As Double, eDEPID As Double, eDInBus As String, eDOutBus As String)
        eDElementID = eDEID
        eDElementType = eDEType
        eDElementName = eDEName
        eDElementRating = eDERating
        eDElementRatedVoltage = eDERatedVoltage
        eDElementNominalSystemVoltage = eDESystemVoltage
        eDElementQty = eDEQty
        eDElementLength = eDELength
        If eDEImpedanceOhm = 0 Then
            eDElementImpedanceOhm = eDEImpedanceOhm
        Else
            ' Keeps at most six decimals, so 0.12345678 becomes 0.123457.
            eDElementImpedanceOhm = Convert.ToDouble(eDEImpedanceOhm.ToString("###.######"))
        End If
        ' Same zero guard as above; rounding zero to two places just returns zero.
        If eDEImpedancePU = 0 Then
            eDElementImpedancePU = Math.Round(eDEImpedancePU, 2)
        Else
            ' Rounds first to six decimals, then to two using Math.Round's default
            ' round-half-to-even rule. For example, 0.1249996 becomes 0.125 and then 0.12.
            eDElementImpedancePU = Math.Round(Convert.ToDouble(eDEImpedancePU.ToString("###.######")), 2)
        End If
        ' The six # placeholders before the point do not limit the integer digits, so 1234567.891
        ' formats as 1234567.891 and is then rounded to 1234567.89.
        If eDEMVAsc = 0 Then
            eDElementMVAsc = Math.Round(eDEMVAsc, 2)
        Else
            ' Three decimals, then two: 245.6789 becomes 245.679, then 245.68.
            eDElementMVAsc = Math.Round(Convert.ToDouble(eDEMVAsc.ToString("######.###")), 2)
        End If
        If eDEkAsc = 0 Then
            eDElementkASC = Math.Round(eDEkAsc, 2)
        Else
            ' Four decimals, then two.
            eDElementkASC = Math.Round(Convert.ToDouble(eDEkAsc.ToString("###.####")), 2)
        End If
        ' Stored without rounding, like the length and system voltage.
        eDElementPID = eDEPID
        ' The parameters share the property names, so Me. is required. Without it each parameter
        ' would be assigned to itself and both buses would stay Nothing.
        Me.eDInBus = eDInBus
        Me.eDOutBus = eDOutBus
    End Sub
    ''' <summary>
    ''' The properties from here on are plain pass-throughs, so a caller that assigns impedance or
    ''' fault values after construction must round them itself for the row to match constructed
    ''' rows.
    ''' </summary>
    Public Property eDElementID As String
        Get
            Return eD_eDElementID
        End Get
        Set(value As String)
            eD_eDElementID = value
        End Set
    End Property
    Public Property eDElementType As String
        Get
            Return eD_eDElementType
        End Get
        Set(value As String)
            eD_eDElementType = value
        End Set
    End Property
    Public Property eDElementName As String
        Get
            Return eD_eDElementName
        End Get
        Set(value As String)
            eD_eDElementName = value
        End Set
    End Property
    Public Property eDElementRating As String
        Get
            Return eD_eDElementRating
        End Get
        Set(value As String)
            eD_eDElementRating = value
        End Set
    End Property
    Public Property eDElementRatedVoltage As String
        Get
            Return eD_eDElementRatedVoltage
        End Get
        Set(value As String)
            eD_eDElementRatedVoltage = value
        End Set
    End Property
    Public Property eDElementNominalSystemVoltage As Double
        Get
            Return ed_eDElementNominalSystemVoltage
        End Get
        Set(value As Double)
            ed_eDElementNominalSystemVoltage = value
        End Set
    End Property
    Public Property eDElementQty As Integer
        Get
            Return eD_eDElementQty
        End Get
        Set(value As Integer)
            eD_eDElementQty = value
        End Set
    End Property
    Public Property eDElementLength As Double
        Get
            Return eD_eDElementLength
        End Get
        Set(value As Double)
            eD_eDElementLength = value
        End Set
    End Property
    Public Property eDElementImpedanceOhm As Double
        Get
            Return eD_eDElementImpedanceOhm
        End Get
        Set(value As Double)
            eD_eDElementImpedanceOhm = value
        End Set
    End Property
    Public Property eDElementImpedancePU As Double
        Get
            Return eD_eDElementImpedancePU
        End Get
        Set(value As Double)
            eD_eDElementImpedancePU = value
        End Set
    End Property
    Public Property eDElementMVAsc As Double
        Get
            Return eD_eDElementMVAsc
        End Get
        Set(value As Double)
            eD_eDElementMVAsc = value
        End Set
    End Property
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so the constructor's eDElementkASC assignments and any
    ''' eDElementkAsc spelling refer to this same property.
    ''' </summary>
    Public Property eDElementkASC As Double
        Get
            Return eD_eDElementkAsc
        End Get
        Set(value As Double)
            eD_eDElementkAsc = value
        End Set
    End Property
    Public Property eDElementPID As Double
        Get
            Return eD_eDElementPID
        End Get
        Set(value As Double)
            eD_eDElementPID = value
        End Set
    End Property
    ''' <summary>
    ''' The constructor must assign this property through Me., because inside it the bare name means
    ''' the parameter of the same name.
    ''' </summary>
    Public Property eDInBus As String
        Get
            Return eD_eDInBus
        End Get
        Set(value As String)
            eD_eDInBus = value
        End Set
    End Property
    ''' <summary>
    ''' Assigned through Me. in the constructor for the same reason; like the other string
    ''' properties, a Nothing value is stored as given.
    ''' </summary>
    Public Property eDOutBus As String
        Get
            Return eD_eDOutBus
        End Get
        Set(value As String)
            eD_eDOutBus = value
        End Set
    End Property
End Class
