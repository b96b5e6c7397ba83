' Stand-in for DotNetBar's DevComponents.Editors.DateTimeAdv (DateTimeInput), written from this project's calls.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors.DateTimeAdv
    ''' <summary>Settings of the drop-down calendar; the values the designers set are held.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size = New Size(1, 1)
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date = Date.Today
    End Class

    ''' <summary>Date input: a date picker whose Text is the short date.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property DisabledBackColor As Color = Color.Empty
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkColor As Color = SystemColors.GrayText
        Public Property WatermarkText As String = ""

        ''' <summary>The short date, also while the picker has not been shown yet (Mono's picker gives "" until then).</summary>
        Public Overrides Property Text As String
            Get
                Return If(IsHandleCreated, MyBase.Text, Value.ToShortDateString())
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Private _popupOpen As Boolean
        ''' <summary>True while the calendar is dropped down.</summary>
        Public Property IsPopupCalendarOpen As Boolean
            Get
                Return _popupOpen
            End Get
            Set(value As Boolean)
                _popupOpen = value
            End Set
        End Property

        Protected Overrides Sub OnDropDown(e As EventArgs)
            _popupOpen = True
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnCloseUp(e As EventArgs)
            _popupOpen = False
            MyBase.OnCloseUp(e)
        End Sub
    End Class
End Namespace
