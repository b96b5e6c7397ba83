' Stand-in for DotNetBar's DevComponents.DotNetBar, DevComponents.DotNetBar.Controls, DevComponents.DotNetBar.Validator
' and DevComponents.Editors enumerations, written from this project's calls (only the members its code names).
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
    End Enum

    Public Enum eShortcut
        None
        F2
        AltDown
        AltDownArrow
    End Enum

    Public Enum eTooltipColor
        System
        Gray
        Yellow
        Lemon
        Green
        Blue
        Magenta
        White
        Silver
        Lime
        LightOrange
        Lightest
        Office
        Office2003
        Office2007
        Office2007Yellow
        Office2010
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Office2010
        Office2010Silver
        OfficeMobile2014
        Metro
        VS2010
    End Enum

    Public Enum eStyle
        Office2007
        Office2010
        Office2013
        VisualStudio2012
        Metro
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBackground
        BarDockedBackground2
        BarDockedBorder
        CalendarNavigationBackground
        CalendarNavigationBackground2
        CalendarTitleBackground
        CalendarTitleBackground2
        ItemPressedBackground
        ItemPressedBackground2
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        None
        [Single]
        SingleLine
        Solid
        SolidLine
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eBorderSide
        None
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eItemAlignment
        Near
        Far
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    ''' <summary>Buttons of a task dialog; flags, combined with Or.</summary>
    <Flags()>
    Public Enum eTaskDialogButton
        None = 0
        Ok = 1
        Yes = 2
        No = 4
        Cancel = 8
        Retry = 16
        Close = 32
    End Enum

    ''' <summary>What the user chose in a task dialog. Custom1..3 and CustomButton1..3 name the same command buttons.</summary>
    Public Enum eTaskDialogResult
        None = 0
        Ok = 1
        Yes = 2
        No = 4
        Cancel = 8
        Retry = 16
        Close = 32
        CustomButton1 = 101
        CustomButton2 = 102
        CustomButton3 = 103
        Custom1 = CustomButton1
        Custom2 = CustomButton2
        Custom3 = CustomButton3
    End Enum

    ''' <summary>Icons the programs pass by number to a task dialog.</summary>
    Public Enum eTaskDialogIcon
        None = 0
        Exclamation = 3
        Warning = 7
        [Stop] = 9
        QuestionMark = 10
        Information = 11
        Info = 13
        [Error] = 18
    End Enum

    Public Enum eTaskDialogBackgroundColor
        [Default] = 0
        White = 1
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Enum eFlyoutDisplayMode
        Manual
        MouseOver
        MouseHover
        AutoExpand
        AutoHide
        PopupForm
        TransparentForm
    End Enum

    <Flags()>
    Public Enum eFlyoutCloseMode
        Manual = 0
        ClickOutside = 1
        ParentFormDeactivate = 2
        LostFocus = 4
    End Enum

    Public Enum ePointerSide
        Top
        Left
    End Enum

    Public Enum eAlertPosition
        TopLeft = 0
        TopRight = 1
        BottomRight = 2
        BottomLeft = 3
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor
        None
        Orange
        Green
        Blue
        DarkBlue
    End Enum
End Namespace

Namespace DevComponents.Editors
    <Flags()>
    Public Enum eInputFieldNavigation
        None = 0
        Enter = 1
        Field = 2
        Group = 4
        Numeric = 8
        Character = 16
        ClearSelect = 32
        TabNewLine = 64
        Spaces = 128
        Period = 256
        Centered = 512
        HomeEnd = 1024
        AllowChildrenWrap = 2048
        [Select] = 4096
    End Enum

    Public Enum eTextAlignment
        Left
        Right
        Center
    End Enum
End Namespace
