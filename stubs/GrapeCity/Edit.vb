' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' the text input controls Edit and CharMask, and the TextBox base that Date and Number share.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    ''' <summary>A TextBox with what the input controls share: Enter (or another shortcut key) moves on,
    ''' TextHAlign aligns the text, ShowContextMenu = False leaves no context menu.</summary>
    <ToolboxItem(False)>
    Public MustInherit Class InputTextBase
        Inherits TextBox
        Implements ISupportInitialize

        Private m_hAlign As AlignHorizontal = AlignHorizontal.Left
        Private m_showMenu As Boolean = True

        Public Property Shortcuts As ShortcutCollection
        Public Property ControlEffect As ControlEffect
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property SingleBorderColor As Color
        Public Property TextVAlign As AlignVertical
        Public Property TextMargins As Margins

        Public Property TextHAlign As AlignHorizontal
            Get
                Return m_hAlign
            End Get
            Set(value As AlignHorizontal)
                m_hAlign = value
                TextAlign = ToTextAlign(value)
            End Set
        End Property

        Public Property ShowContextMenu As Boolean
            Get
                Return m_showMenu
            End Get
            Set(value As Boolean)
                m_showMenu = value
                ContextMenu = If(value, Nothing, New ContextMenu())
            End Set
        End Property

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If IsShortcut(Shortcuts, keyData) Then
                MoveNext(Me)
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Edit
        Inherits InputTextBase

        Public Property AutoConvert As Boolean
        Public Property LengthAsByte As Boolean
    End Class

    ''' <summary>A row of character boxes shown as one box: as many characters as CharBoxes,
    ''' Format "9" takes digits only.</summary>
    Public Class CharMask
        Inherits InputTextBase

        Private m_boxes As CharBoxCollection

        Public Property Format As String
        Public Property AllowSpace As AllowSpace
        Public Property ExitOnLastChar As Boolean
        Public Property ExitOnLeftRightKey As ExitOnLeftRightKey
        Public Property CharBoxHAlign As AlignHorizontal
        Public Property CharBoxVAlign As AlignVertical
        Public Property CharBoxMargin As Padding

        Public Property CharBoxes As CharBoxCollection
            Get
                Return m_boxes
            End Get
            Set(value As CharBoxCollection)
                m_boxes = value
                MaxLength = If(value Is Nothing OrElse value.Count = 0, 32767, value.Count)
            End Set
        End Property

        Public Property Value As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Format = "9" AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If ExitOnLastChar AndAlso Focused AndAlso TextLength = MaxLength Then MoveNext(Me)
        End Sub
    End Class

End Namespace
