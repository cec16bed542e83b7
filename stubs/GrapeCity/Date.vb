' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' Date, a date input box. Value is a DateTimeEx, Nothing while the box is empty; Number is the
' same date as a yyyyMMddHHmmss number, 0 while empty. Typed text is taken when the box is left;
' F4 or Alt+Down drops down a calendar.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    <DefaultEvent("ValueChanged")>
    Public Class [Date]
        Inherits InputTextBase

        Private m_value As DateTimeEx
        Private m_showing As Boolean
        Private m_drop As ToolStripDropDown
        Private m_calendar As MonthCalendar
        Private m_format As DateFormat = New DateFormat("yyyy/MM/dd", "", "")
        Private m_display As DateDisplayFormat = New DateDisplayFormat("yyyy/MM/dd", "", "")

        Public Event ValueChanged As EventHandler

        Public Property MinDate As DateTimeEx = New DateTimeEx(DateTime.MinValue)
        Public Property MaxDate As DateTimeEx = New DateTimeEx(DateTime.MaxValue)
        ''' <summary>
        ''' Of these, only DropDown is read, and only for its Position in OnKeyDown. CursorPosition
        ''' and the DropDownCalendar settings are kept but never used here, so they have no effect,
        ''' unlike in InputMan.
        ''' </summary>
        Public Property DropDown As DropDown
        Public Property CursorPosition As DateCursorPosition
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DropDownCalendar As New DropDownCalendar()

        Public Property Format As DateFormat
            Get
                Return m_format
            End Get
            Set(value As DateFormat)
                m_format = value
                ShowValue()
            End Set
        End Property

        Public Property DisplayFormat As DateDisplayFormat
            Get
                Return m_display
            End Get
            Set(value As DateDisplayFormat)
                m_display = value
                ShowValue()
            End Set
        End Property

        ''' <summary>The date, or Nothing when empty. A date outside MinDate..MaxDate is refused with ArgumentOutOfRangeException.</summary>
        <Bindable(True)>
        Public Property Value As DateTimeEx
            Get
                Return m_value
            End Get
            Set(value As DateTimeEx)
                If value IsNot Nothing AndAlso (value < MinDate OrElse value > MaxDate) Then
                    Throw New ArgumentOutOfRangeException(NameOf(value), value.ToString(), "The date is outside MinDate..MaxDate.")
                End If
                Dim changed As Boolean = Not (value = m_value)
                m_value = value
                ShowValue()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The date as yyyyMMddHHmmss, 0 when empty; setting 0 empties the box.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Number As Long
            Get
                Return If(m_value Is Nothing, 0L, Long.Parse(m_value.ToString("yyyyMMddHHmmss")))
            End Get
            Set(value As Long)
                If value = 0 Then
                    Me.Value = Nothing
                Else
                    Me.Value = DateTime.ParseExact(value.ToString("00000000000000"), "yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
                End If
            End Set
        End Property

        ''' <summary>Setting the text reads it as a date at once (empty text empties the value).</summary>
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
                Dim f As DateFormat = If(Focused, m_format, m_display)
                MyBase.Text = If(m_value Is Nothing, "", m_value.ToString(If(f, m_format).NetPattern))
            Finally
                m_showing = False
            End Try
        End Sub

        ''' <summary>Takes the typed text as the value; text that is no date, or lies outside the limits, is put back.</summary>
        Private Sub TakeText()
            Dim s As String = MyBase.Text.Trim()
            Dim d As DateTime
            If s = "" Then
                Value = Nothing
            ElseIf DateTime.TryParse(s, d) AndAlso d >= MinDate.DateTime AndAlso d <= MaxDate.DateTime Then
                Value = d
            ElseIf DateTime.TryParseExact(s, {"yyyyMMdd", "yyMMdd"}, Nothing, Globalization.DateTimeStyles.None, d) AndAlso
                   d >= MinDate.DateTime AndAlso d <= MaxDate.DateTime Then
                Value = d
            Else
                ShowValue()
            End If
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

        ''' <summary>
        ''' Only these keys open the calendar, because the stub is a plain TextBox and draws no
        ''' drop-down button; InputMan's Date shows one for the mouse.
        ''' </summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.F4 OrElse (e.KeyCode = Keys.Down AndAlso e.Alt)) AndAlso Not Me.ReadOnly AndAlso
               (DropDown Is Nothing OrElse DropDown.Position <> ButtonPosition.None) Then
                e.Handled = True
                ShowCalendar()
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Sub ShowCalendar()
            If m_drop Is Nothing Then
                m_calendar = New MonthCalendar With {.MaxSelectionCount = 1}
                m_drop = New ToolStripDropDown With {.Padding = Padding.Empty}
                m_drop.Items.Add(New ToolStripControlHost(m_calendar) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
                AddHandler m_calendar.DateSelected, Sub(s, a)
                                                        m_drop.Close()
                                                        Value = a.Start.Date
                                                    End Sub
            End If
            m_calendar.MinDate = If(MinDate.DateTime < DateTimePicker.MinimumDateTime, DateTimePicker.MinimumDateTime, MinDate.DateTime)
            m_calendar.MaxDate = If(MaxDate.DateTime > DateTimePicker.MaximumDateTime, DateTimePicker.MaximumDateTime, MaxDate.DateTime)
            If m_value IsNot Nothing Then m_calendar.SetDate(m_value.DateTime)
            m_drop.Show(Me, New Point(0, Height))
            m_calendar.Focus()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso m_drop IsNot Nothing Then m_drop.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
