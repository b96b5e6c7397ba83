' Stand-in for DotNetBar's DevComponents.DotNetBar style objects (BackgroundStyle, Border, panel Style),
' written from this project's calls: they hold the values the designers set.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>Look of a control part: the style properties the designers set, held as values.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType = eCornerType.Square
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopColor As Color = Color.Empty
        Public Property BorderBottomColor As Color = Color.Empty
        Public Property BorderLeftColor As Color = Color.Empty
        Public Property BorderRightColor As Color = Color.Empty
        Public Property BorderTopWidth As Integer
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
    End Class

    ''' <summary>A colour given either directly or as a part of the colour scheme.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Style of a PanelEx: colours, border, text alignment and background image.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
        Public Property BackgroundImage As Image
    End Class

    ''' <summary>Sets the look of the program's DotNetBar controls; the chosen style is held.</summary>
    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
    End Class
End Namespace
