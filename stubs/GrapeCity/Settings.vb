' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' the small setting objects the forms' designers build. Most only keep what they are given;
' the ones the controls act on say so.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    Public Class Margins
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Class

    ''' <summary>The drop-down button of a Combo or Date: Date opens its calendar only when Position is not None.</summary>
    Public Class DropDown
        Public Property Position As ButtonPosition
        Public Property Enabled As Boolean
        Public Property Visible As Visibility
        Public Property FlatStyle As FlatStyle
        Public Sub New(position As ButtonPosition, enabled As Boolean, visible As Visibility, flatStyle As FlatStyle)
            Me.Position = position : Me.Enabled = enabled : Me.Visible = visible : Me.FlatStyle = flatStyle
        End Sub
    End Class

    Public Class Spin
        Public Property Increment As Integer
        Public Property Wrap As Integer
        Public Property Enabled As Boolean
        Public Property AllowSpin As Boolean
        Public Property Position As ButtonPosition
        Public Property SpinOnWheel As Boolean
        Public Property Visible As Visibility
        Public Property FlatStyle As FlatStyle
        Public Sub New(increment As Integer, wrap As Integer, enabled As Boolean, allowSpin As Boolean, position As ButtonPosition,
                       spinOnWheel As Boolean, visible As Visibility, flatStyle As FlatStyle)
            Me.Increment = increment : Me.Wrap = wrap : Me.Enabled = enabled : Me.AllowSpin = allowSpin
            Me.Position = position : Me.SpinOnWheel = spinOnWheel : Me.Visible = visible : Me.FlatStyle = flatStyle
        End Sub
    End Class

    ''' <summary>Keys (by name, e.g. "Enter") and what they do; the input controls move the focus on for them.</summary>
    Public Class ShortcutCollection
        Private ReadOnly m_keys As New Dictionary(Of Keys, KeyActions)
        Public Sub New(keyNames As String(), actions As KeyActions())
            For i As Integer = 0 To Math.Min(keyNames.Length, actions.Length) - 1
                Dim k As Keys = CType(New KeysConverter().ConvertFromInvariantString(keyNames(i)), Keys)
                m_keys(k) = actions(i)
            Next
        End Sub
        Public Function Contains(keyData As Keys) As Boolean
            Return m_keys.ContainsKey(keyData)
        End Function
    End Class

    Public Class TipInfo
        Public Property Text As String
        Public Property Caption As String
        Public Property Icon As IconType
        Public Property Duration As Integer
        Public Sub New(text As String, textFont As Font, textBold As Boolean, textColor As Color, caption As String, captionFont As Font,
                       captionBold As Boolean, captionColor As Color, backColor As Color, icon As IconType, duration As Integer, enabled As Boolean)
            ' The fonts, bold flags, colours, back colour and enabled flag are dropped here; only
            ' text, caption, icon and duration are kept. InputMan's tip shows with those settings.
            Me.Text = text : Me.Caption = caption : Me.Icon = icon : Me.Duration = duration
        End Sub
    End Class

    ''' <summary>An input pattern: \D is a digit, followed by * (any number) or {m,n} (at most n).</summary>
    Public Class MaskFormat
        Public Property Pattern As String
        Public Sub New(pattern As String, positiveText As String, negativeText As String)
            Me.Pattern = pattern
        End Sub
        Friend ReadOnly Property DigitsOnly As Boolean
            Get
                Return Pattern IsNot Nothing AndAlso Pattern.StartsWith("\D")
            End Get
        End Property
        Friend ReadOnly Property MaxLength As Integer
            Get
                Dim m = System.Text.RegularExpressions.Regex.Match(If(Pattern, ""), "\{\d*,?(\d+)\}$")
                Return If(m.Success, Integer.Parse(m.Groups(1).Value), 0)
            End Get
        End Property
    End Class

    ''' <summary>A date pattern. Era patterns (g, e) are shown in the Western form given as the third argument.</summary>
    Public Class DateFormat
        Public Property Pattern As String
        Public Property PromptChar As String
        Public Property WesternPattern As String
        Public Sub New(pattern As String, promptChar As String, westernPattern As String)
            Me.Pattern = pattern : Me.PromptChar = promptChar : Me.WesternPattern = westernPattern
        End Sub
        Friend ReadOnly Property NetPattern As String
            Get
                If Pattern Is Nothing OrElse Pattern.IndexOfAny({"g"c, "e"c}) >= 0 Then
                    Return If(String.IsNullOrEmpty(WesternPattern), "yyyy/MM/dd", WesternPattern)
                End If
                Return Pattern
            End Get
        End Property
    End Class

    Public Class DateDisplayFormat
        Inherits DateFormat
        Public Sub New(pattern As String, promptChar As String, westernPattern As String)
            MyBase.New(pattern, promptChar, westernPattern)
        End Sub
    End Class

    ''' <summary>A number pattern in .NET custom format notation (# and 0 digits, an optional point).</summary>
    Public Class NumberFormat
        Public Property Pattern As String
        Public Property NegativeSign As String
        Public Sub New(pattern As String, positivePrefix As String, positiveSuffix As String, negativePrefix As String,
                       negativeSuffix As String, zeroText As String, nullText As String)
            ' Only the pattern and the negative prefix are kept in this stub. The positive prefix
            ' and suffix, negative suffix, zero text and null text are dropped, so Number never
            ' shows them. InputMan displays them around or in place of the number.
            Me.Pattern = pattern : Me.NegativeSign = negativePrefix
        End Sub
        Friend ReadOnly Property Decimals As Integer
            Get
                Dim p As Integer = If(Pattern, "").IndexOf("."c)
                Return If(p < 0, 0, Pattern.Length - p - 1)
            End Get
        End Property
    End Class

    Public Class NumberDisplayFormat
        Inherits NumberFormat
        Public Sub New(pattern As String, positivePrefix As String, positiveSuffix As String, negativePrefix As String,
                       negativeSuffix As String, zeroText As String, nullText As String)
            MyBase.New(pattern, positivePrefix, positiveSuffix, negativePrefix, negativeSuffix, zeroText, nullText)
        End Sub
    End Class

    Public Class Line
        Public Property Style As LineStyle
        Public Property Color As Color
        Public Sub New(style As LineStyle, color As Color)
            Me.Style = style : Me.Color = color
        End Sub
    End Class

    Public Class CharBoxBorder
        ''' <summary>
        ''' The four lines are dropped in this stub, and so are the arguments of InputBox,
        ''' CaptionFormat and Bevel below. InputMan draws character boxes, captions and bevels with
        ''' these settings.
        ''' </summary>
        Public Sub New(left As Line, top As Line, right As Line, bottom As Line)
        End Sub
    End Class

    Public MustInherit Class CharBox
    End Class

    ''' <summary>One character box of a CharMask.</summary>
    Public Class InputBox
        Inherits CharBox
        Public Sub New(isPassword As Boolean, size As Size, backColor As Color, foreColor As Color, style As CharBoxStyle,
                       margin As Padding, padding As Padding, border As CharBoxBorder, image As Object,
                       textHAlign As AlignHorizontal, textVAlign As AlignVertical)
        End Sub
    End Class

    Public Class CharBoxCollection
        Inherits System.Collections.ObjectModel.Collection(Of CharBox)
        Public Sub New(boxes As CharBox())
            For Each b In boxes
                Add(b)
            Next
        End Sub
    End Class

    Public Class CaptionFormat
        Public Sub New(width As Integer, spacing As Integer, backColor As Color, foreColor As Color, font As Font,
                       textHAlign As AlignHorizontal, textVAlign As AlignVertical, effect As TextEffect,
                       orientation As Orientation, multiline As Boolean)
        End Sub
    End Class

    Public Class Bevel
        Public Sub New(color As Color, width As Integer, highlight As Integer, shadow As Integer)
        End Sub
    End Class

    ''' <summary>The calendar a Date drops down; only its limits and size are used.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class DropDownCalendar
        Public Property HeaderFormat As String
        Public Property UseHeaderFormat As Boolean
        Public Property Size As Size = New Size(172, 187)
        Public Property MinDate As DateTimeEx
        Public Property SelectedDate As DateTimeEx
        Public Property FocusDate As DateTimeEx
    End Class

    ''' <summary>What the input controls share: shortcut keys, disabled colours, no context menu when asked.</summary>
    Friend Module InputShared
        Friend Function IsShortcut(shortcuts As ShortcutCollection, keyData As Keys) As Boolean
            Return shortcuts IsNot Nothing AndAlso shortcuts.Contains(keyData)
        End Function

        Friend Sub MoveNext(c As Control)
            Dim host As Control = If(c.FindForm(), c.Parent)
            If host IsNot Nothing Then host.SelectNextControl(c, True, True, True, True)
        End Sub

        Friend Function ToTextAlign(h As AlignHorizontal) As HorizontalAlignment
            Select Case h
                Case AlignHorizontal.Center : Return HorizontalAlignment.Center
                Case AlignHorizontal.Right, AlignHorizontal.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function
    End Module

End Namespace
