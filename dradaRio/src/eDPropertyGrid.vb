Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' The property grid of eDDataEntryF. Its items are added at run time (Item.Add) and shown as the
''' grid's properties; an item with a Datasource offers those values in a drop-down list.
''' </summary>
Public Class eDPropertyGrid
    Inherits PropertyGrid

    ''' <summary>
    ''' The collection is created once and never replaced, so the Item property and every view built
    ''' by Refresh share the same list. Callers add items through Item and then call Refresh to show
    ''' them.
    ''' </summary>
    Private ReadOnly eDItems As New eDPropertyItemCollection

    ''' <summary>
    ''' Hiding the property from the property browser and from designer serialization keeps the
    ''' run-time items out of the form's generated code and out of the grid's own property list.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Item As eDPropertyItemCollection
        Get
            Return eDItems
        End Get
    End Property

    ''' <summary>Shows the items as they are now.</summary>
    Public Overrides Sub Refresh()
        ' Each Refresh wraps the current collection in a new view object, so the grid asks for its
        ' descriptors again. Items added or hidden since the last call only appear or disappear
        ' after this.
        SelectedObject = New eDPropertyItemsView(eDItems)
        MyBase.Refresh()
    End Sub
End Class

Public Class eDPropertyItem
    Public Sub New(ByVal name As String, ByVal value As Object, ByVal isReadOnly As Boolean, ByVal category As String, ByVal description As String, ByVal visible As Boolean)
        Me.Name = name
        Me.Value = value
        Me.IsReadOnly = isReadOnly
        Me.Category = category
        Me.Description = description
        Me.Visible = visible
    End Sub

    Public Property Name As String
    Public Property Value As Object
    Public Property IsReadOnly As Boolean
    Public Property Category As String
    Public Property Description As String
    Public Property Visible As Boolean
    ''' <summary>The values offered in the item's drop-down list; Nothing for none.</summary>
    Public Property Datasource As IEnumerable
End Class

Public Class eDPropertyItemCollection
    Inherits System.Collections.ObjectModel.Collection(Of eDPropertyItem)

    ''' <summary>
    ''' The overload builds the item, stores it through the base Collection.Add and returns it, so
    ''' the caller can still set Datasource on it before the next Refresh.
    ''' </summary>
    Public Overloads Function Add(ByVal name As String, ByVal value As Object, ByVal isReadOnly As Boolean, ByVal category As String, ByVal description As String, ByVal visible As Boolean) As eDPropertyItem
        Dim eDItem As New eDPropertyItem(name, value, isReadOnly, category, description, visible)
        Add(eDItem)
        Return eDItem
    End Function
End Class

''' <summary>Presents the items to the PropertyGrid as the properties of one object.</summary>
Friend Class eDPropertyItemsView
    Implements ICustomTypeDescriptor

    Private ReadOnly eDItems As eDPropertyItemCollection

    Public Sub New(ByVal eDPropertyItems As eDPropertyItemCollection)
        eDItems = eDPropertyItems
    End Sub

    ''' <summary>
    ''' Only items whose Visible is True become descriptors, in collection order. The attributes
    ''' filter is ignored, so every call returns the same list. With no visible items the grid shows
    ''' nothing.
    ''' </summary>
    Public Function GetProperties(attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
        Dim eDList As New List(Of PropertyDescriptor)
        For Each eDItem As eDPropertyItem In eDItems
            If eDItem.Visible Then eDList.Add(New eDPropertyItemDescriptor(eDItem))
        Next
        Return New PropertyDescriptorCollection(eDList.ToArray())
    End Function

    Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
        Return GetProperties(Nothing)
    End Function

    ''' <summary>
    ''' These members return empty collections or Nothing, so the grid uses its defaults: no class
    ''' or component name, no events, no default property and no editor.
    ''' </summary>
    Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
        Return AttributeCollection.Empty
    End Function

    Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
        Return Nothing
    End Function

    Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
        Return Nothing
    End Function

    Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
        Return Nothing
    End Function

    Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
        Return Nothing
    End Function

    Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
        Return Nothing
    End Function

    Public Function GetEditor(editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
        Return Nothing
    End Function

    Public Function GetEvents(attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
        Return EventDescriptorCollection.Empty
    End Function

    Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
        Return EventDescriptorCollection.Empty
    End Function

    ''' <summary>
    ''' The view itself is the owner, so the grid passes it as the component to the descriptors,
    ''' which ignore it and work on their own item.
    ''' </summary>
    Public Function GetPropertyOwner(pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
        Return Me
    End Function
End Class

Friend Class eDPropertyItemDescriptor
    Inherits PropertyDescriptor

    Private ReadOnly eDItem As eDPropertyItem
    Private ReadOnly eDType As Type

    Public Sub New(ByVal eDPropertyItem As eDPropertyItem)
        ' Name, category and description are fixed here. The category groups the row in the grid
        ' and the description fills the help pane, so later changes to these item fields show only
        ' after Refresh builds new descriptors.
        MyBase.New(eDPropertyItem.Name, {New CategoryAttribute(eDPropertyItem.Category), New DescriptionAttribute(eDPropertyItem.Description)})
        eDItem = eDPropertyItem
        ' The property type comes from the initial value, and Nothing or DBNull falls back to
        ' String. For example, a Value of 415.0 gives Double, so the grid edits the row as a
        ' number.
        eDType = If(eDItem.Value Is Nothing OrElse IsDBNull(eDItem.Value), GetType(String), eDItem.Value.GetType())
    End Sub

    Public Overrides ReadOnly Property ComponentType As Type
        Get
            Return GetType(eDPropertyItemsView)
        End Get
    End Property

    Public Overrides ReadOnly Property IsReadOnly As Boolean
        Get
            Return eDItem.IsReadOnly
        End Get
    End Property

    Public Overrides ReadOnly Property PropertyType As Type
        Get
            Return eDType
        End Get
    End Property

    Public Overrides ReadOnly Property Converter As TypeConverter
        Get
            ' Without a Datasource the type's standard converter is used, which already gives a
            ' drop-down for types such as Boolean. With one, the list converter supplies the
            ' values instead.
            If eDItem.Datasource Is Nothing Then Return TypeDescriptor.GetConverter(eDType)
            Return New eDListConverter(eDType, eDItem.Datasource)
        End Get
    End Property

    ''' <summary>
    ''' Reset is disabled, so the grid offers no reset for a row, and ResetValue does nothing.
    ''' </summary>
    Public Overrides Function CanResetValue(component As Object) As Boolean
        Return False
    End Function

    Public Overrides Function GetValue(component As Object) As Object
        Return eDItem.Value
    End Function

    Public Overrides Sub ResetValue(component As Object)
    End Sub

    Public Overrides Sub SetValue(component As Object, value As Object)
        ' The new value is written straight to the item, so code holding the item sees it at once.
        ' OnValueChanged then notifies any ValueChanged handlers on this descriptor.
        eDItem.Value = value
        OnValueChanged(component, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Returning False means the grid never shows the value in bold as changed from a default.
    ''' </summary>
    Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
        Return False
    End Function
End Class

''' <summary>Offers an item's Datasource values in a drop-down list; other typed values are taken too.</summary>
Friend Class eDListConverter
    Inherits TypeConverter

    Private ReadOnly eDType As Type
    Private ReadOnly eDBase As TypeConverter
    Private ReadOnly eDValues As IEnumerable

    Public Sub New(ByVal eDValueType As Type, ByVal eDSource As IEnumerable)
        eDType = eDValueType
        eDBase = TypeDescriptor.GetConverter(eDValueType)
        eDValues = eDSource
    End Sub

    Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
        ' Strings are always accepted so typed text can be converted. Other source types are
        ' accepted only if the value type's converter takes them.
        Return sourceType Is GetType(String) OrElse eDBase.CanConvertFrom(context, sourceType)
    End Function

    Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
        ' Text for a String item passes through unchanged. Otherwise the base converter parses it,
        ' for example "0.415" into 0.415 for a Double item. Text it cannot parse throws, and the
        ' grid reports that as an invalid value.
        If TypeOf value Is String AndAlso eDType Is GetType(String) Then Return value
        Return eDBase.ConvertFrom(context, culture, value)
    End Function

    Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As CultureInfo, value As Object, destinationType As Type) As Object
        Return eDBase.ConvertTo(context, culture, value, destinationType)
    End Function

    Public Overrides Function GetStandardValuesSupported(context As ITypeDescriptorContext) As Boolean
        ' Supporting standard values turns the value box into a drop-down list.
        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(context As ITypeDescriptorContext) As Boolean
        ' A non-exclusive list keeps the box editable, so values that are not in the Datasource
        ' can still be typed.
        Return False
    End Function

    Public Overrides Function GetStandardValues(context As ITypeDescriptorContext) As StandardValuesCollection
        Dim eDList As New List(Of Object)
        For Each eDValue As Object In eDValues
            ' Each entry goes through its text form into the item's type. For a Double item every
            ' entry must therefore parse as a Double in the current culture, and no entry may be
            ' Nothing.
            eDList.Add(If(eDType Is GetType(String), eDValue.ToString(), eDBase.ConvertFrom(Nothing, CultureInfo.CurrentCulture, eDValue.ToString())))
        Next
        Return New StandardValuesCollection(eDList)
    End Function
End Class
