' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' Number, a numeric input box. Value is an Object holding a Decimal, Nothing while the box is empty
' (so CDec of an empty box gives 0), kept within MinValue..MaxValue. Typed text is taken when the box is left.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    <DefaultEvent("ValueChanged")>
    Public Class Number
        Inherits InputTextBase

        Private m_value As Decimal?
        Private m_showing As Boolean
        Private m_format As NumberFormat = New NumberFormat("#########", "", "", "-", "", "", "")
        Private m_display As NumberDisplayFormat = New NumberDisplayFormat("#########", "", "", "-", "", "", "")

        Public Event ValueChanged As EventHandler

        Public Property MinValue As Decimal = Decimal.MinValue
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property DropDown As DropDown

        Public Property Format As NumberFormat
            Get
                Return m_format
            End Get
            Set(value As NumberFormat)
                m_format = value
                ShowValue()
            End Set
        End Property

        Public Property DisplayFormat As NumberDisplayFormat
            Get
                Return m_display
            End Get
            Set(value As NumberDisplayFormat)
                m_display = value
                ShowValue()
            End Set
        End Property

        ''' <summary>The number (a Decimal), or Nothing when empty. A number outside MinValue..MaxValue is refused with ArgumentOutOfRangeException.</summary>
        <Bindable(True)>
        Public Property Value As Object
            Get
                Return m_value
            End Get
            Set(o As Object)
                Dim value As Decimal? = If(o Is Nothing, New Decimal?, CDec(o))
                If value.HasValue AndAlso (value.Value < MinValue OrElse value.Value > MaxValue) Then
                    Throw New ArgumentOutOfRangeException(NameOf(value), value.Value, "The number is outside MinValue..MaxValue.")
                End If
                Dim changed As Boolean = Not Nullable.Equals(value, m_value)
                m_value = value
                ShowValue()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Setting the text reads it as a number at once (empty text empties the value).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If Not m_showing Then TakeText()
            End Set
        End Property

        Public Shadows Sub Clear()
            Value = Nothing
        End Sub

        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Sub ShowValue()
            m_showing = True
            Try
                Dim f As NumberFormat = If(Focused, m_format, m_display)
                Dim s As String = ""
                If m_value.HasValue Then
                    s = m_value.Value.ToString(If(f, m_format).Pattern, Globalization.CultureInfo.InvariantCulture)
                    If s = "" OrElse s = "-" Then s = "0"
                End If
                MyBase.Text = s
            Finally
                m_showing = False
            End Try
        End Sub

        ''' <summary>Takes the typed text as the value; text that is no number, or lies outside the limits, is put back.</summary>
        Private Sub TakeText()
            Dim s As String = MyBase.Text.Trim()
            Dim d As Decimal
            If s = "" Then
                Value = Nothing
            ElseIf Decimal.TryParse(s, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) AndAlso
                   d >= MinValue AndAlso d <= MaxValue Then
                Value = Math.Round(d, If(m_format, m_display).Decimals)
            Else
                ShowValue()
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim c As Char = e.KeyChar
            If Not (Char.IsControl(c) OrElse Char.IsDigit(c) OrElse (c = "-"c AndAlso MinValue < 0) OrElse
                    (c = "."c AndAlso If(m_format, m_display).Decimals > 0)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            ShowValue()
            SelectAll()
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            TakeText()
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            ShowValue()
        End Sub
    End Class

End Namespace
