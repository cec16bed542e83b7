' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' the enumerations the SanpaiWEB forms name.
Namespace GrapeCity.Win.Input

    Public Enum AlignHorizontal
        [Default] = -1
        Left = 0
        Center = 1
        Right = 2
        Near = 3
        Far = 4
    End Enum

    Public Enum AlignVertical
        [Default] = -1
        Top = 0
        Middle = 1
        Bottom = 2
        Center = 3
    End Enum

    Public Enum ButtonPosition
        None
        Left
        Right
    End Enum

    Public Enum Visibility
        None
        NotShown
        Auto
        Always
        Visible
        ShowAlways
        Focused
        VisibleWhenHover
    End Enum

    Public Enum ControlEffect
        Flat
        [Single]
        Shadow
        Raised
        Point
        FadeIn
        XP
        ColorBorder
        Office2007
        Flat3D
    End Enum

    Public Enum ListBoxStyle
        Standard
        List
        FlatList
        Row
        MultiColumn
        VisualStyle
        AutoCompletingListBoxStyle
        FormattingEnabled
    End Enum

    ''' <summary>What a shortcut key does; every one of these moves the focus on.</summary>
    Public Enum KeyActions
        NextControl
        [Next]
        FocusNext
        TabForward
    End Enum

    Public Enum DateCursorPosition
        None
        Whole
        [End]
        DayLeft
        DayText
        MonthFirstDigit
    End Enum

    Public Enum HighlightText
        None
        All
    End Enum

    Public Enum ScrollBarMode
        None
        Automatic
    End Enum

    Public Enum LineStyle
        None
        [Single]
    End Enum

    Public Enum CharBoxStyle
        [Default]
    End Enum

    Public Enum AllowSpace
        None
        Both
    End Enum

    Public Enum ExitOnLeftRightKey
        None
        Both
    End Enum

    Public Enum IconType
        None
        Information
        Warning
        Exclamation
        ImageWarning
    End Enum

    Public Enum TextEffect
        Plain
    End Enum

    Public Enum ImagePosition
        None
        Left
    End Enum

    Public Enum Orientation
        [Default]
    End Enum

    Public Enum ApplyToChild
        None
        All
    End Enum

    ''' <summary>Which part of a list item Combo.FindString/FindStringExact compare.</summary>
    Public Enum TargetMember
        Text
        Value
        Description
        ListItemValue
    End Enum

    ''' <summary>The keys of a FunctionKey bar; the numbers are those of System.Windows.Forms.Keys.</summary>
    Public Enum ButtonKeys
        PageUp = Keys.PageUp
        PageDown = Keys.PageDown
        [End] = Keys.End
        Home = Keys.Home
        F1 = Keys.F1
        F2 = Keys.F2
        F3 = Keys.F3
        F4 = Keys.F4
        F5 = Keys.F5
        F6 = Keys.F6
        F7 = Keys.F7
        F8 = Keys.F8
        F9 = Keys.F9
        F10 = Keys.F10
        F11 = Keys.F11
        F12 = Keys.F12
    End Enum

End Namespace
