' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' FunctionKey, a bar of F1-F12 buttons captioned from the active key set. A click on a button,
' or the F key pressed anywhere on the form, raises FunctionKeyPress with that key.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Linq

Namespace GrapeCity.Win.Input

    Public Class KeyItem
        Private m_text As String
        Private m_enabled As Boolean
        Friend Owner As FunctionKey

        ''' <summary>
        ''' Only Text, Enabled and ToolTipText reach the buttons in this stub: ShowKeys never
        ''' applies BackColor, ForeColor or ImageIndex. In InputMan, each key shows its own colours
        ''' and image.
        ''' </summary>
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property ImageIndex As Integer
        Public Property KeyIndex As Integer
        Public Property ToolTipText As String

        Public Sub New(backColor As Color, keyIndex As Integer, enabled As Boolean, foreColor As Color, imageIndex As Integer,
                       text As String, toolTipText As String)
            Me.BackColor = backColor : Me.KeyIndex = keyIndex : m_enabled = enabled : Me.ForeColor = foreColor
            Me.ImageIndex = imageIndex : m_text = text : Me.ToolTipText = toolTipText
        End Sub

        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = value
                If Owner IsNot Nothing Then Owner.ShowKeys()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                If Owner IsNot Nothing Then Owner.ShowKeys()
            End Set
        End Property
    End Class

    ''' <summary>The items of one key set; item i belongs to key F(i+1).</summary>
    Public Class KeySet
        Inherits Collection(Of KeyItem)

        Public Sub New(items As KeyItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    Public Class KeySetCollection
        Private ReadOnly m_owner As FunctionKey
        Private ReadOnly m_sets As New Dictionary(Of String, KeySet)

        Friend Sub New(owner As FunctionKey)
            m_owner = owner
        End Sub

        Default Public ReadOnly Property Item(name As String) As KeySet
            Get
                Dim ks As KeySet = Nothing
                Return If(name IsNot Nothing AndAlso m_sets.TryGetValue(name, ks), ks, Nothing)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return m_sets.Count
            End Get
        End Property

        Public Sub Add(name As String, keySet As KeySet)
            m_sets(name) = keySet
            For Each it In keySet
                it.Owner = m_owner
            Next
            m_owner.ShowKeys()
        End Sub

        Public Sub Remove(name As String)
            m_sets.Remove(name)
            m_owner.ShowKeys()
        End Sub
    End Class

    ''' <summary>The look of the buttons; kept, not drawn.</summary>
    Public MustInherit Class StyleSet
        ''' <summary>
        ''' The constructor drops every argument, so a style set holds no font, colour, alignment or
        ''' margin in this stub. InputMan's style sets carry these settings.
        ''' </summary>
        Public Sub New(textHAlign As AlignHorizontal, textVAlign As AlignVertical, backColor As Color, font As Font, foreColor As Color,
                       imagePosition As ImagePosition, spacing As Integer, margins As Margins, effect As TextEffect, wordWrap As Boolean)
        End Sub
    End Class

    Public Class XPThemeStyleSet
        Inherits StyleSet
        Public Sub New(textHAlign As AlignHorizontal, textVAlign As AlignVertical, backColor As Color, font As Font, foreColor As Color,
                       imagePosition As ImagePosition, spacing As Integer, margins As Margins, effect As TextEffect, wordWrap As Boolean,
                       bevel As Bevel, borderStyle As BorderStyle)
            MyBase.New(textHAlign, textVAlign, backColor, font, foreColor, imagePosition, spacing, margins, effect, wordWrap)
        End Sub
    End Class

    Public Class FlatStyleSet
        Inherits StyleSet
        Public Sub New(textHAlign As AlignHorizontal, textVAlign As AlignVertical, backColor As Color, font As Font, foreColor As Color,
                       imagePosition As ImagePosition, spacing As Integer, margins As Margins, effect As TextEffect, wordWrap As Boolean)
            MyBase.New(textHAlign, textVAlign, backColor, font, foreColor, imagePosition, spacing, margins, effect, wordWrap)
        End Sub
    End Class

    Public Class ActiveFlatStyleSet
        Inherits FlatStyleSet
        Public Sub New(textHAlign As AlignHorizontal, textVAlign As AlignVertical, backColor As Color, font As Font, foreColor As Color,
                       imagePosition As ImagePosition, spacing As Integer, margins As Margins, effect As TextEffect, wordWrap As Boolean)
            MyBase.New(textHAlign, textVAlign, backColor, font, foreColor, imagePosition, spacing, margins, effect, wordWrap)
        End Sub
    End Class

    Public Class StyleSetCollection
        Inherits Dictionary(Of String, StyleSet)
    End Class

    Public Class FunctionKeyPressEventArgs
        Inherits EventArgs

        Public Sub New(key As ButtonKeys, modifiers As Keys)
            Me.Key = key
            Me.Modifiers = modifiers
        End Sub

        Public ReadOnly Property Key As ButtonKeys
        Public ReadOnly Property Modifiers As Keys
        Public Property Handled As Boolean

        Public ReadOnly Property Control As Boolean
            Get
                Return (Modifiers And Keys.Control) <> 0
            End Get
        End Property

        Public ReadOnly Property Shift As Boolean
            Get
                Return (Modifiers And Keys.Shift) <> 0
            End Get
        End Property

        Public ReadOnly Property Alt As Boolean
            Get
                Return (Modifiers And Keys.Alt) <> 0
            End Get
        End Property
    End Class

    Public Delegate Sub FunctionKeyPressEventHandler(sender As Object, e As FunctionKeyPressEventArgs)

    <DefaultEvent("FunctionKeyPress")>
    Public Class FunctionKey
        Inherits Panel

        Private Const KEY_COUNT As Integer = 12
        Private ReadOnly m_buttons(KEY_COUNT - 1) As KeyButton
        Private ReadOnly m_tips As New ToolTip()
        Private m_activeKeySet As String = "Default"
        Private m_columnGroups As String = "4|4|4"
        Private m_groupSpacing As Integer = 8
        Private m_margins As New Margins(2, 2, 2, 2)
        Private m_form As Form

        Public Event FunctionKeyPress As FunctionKeyPressEventHandler

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property KeySets As KeySetCollection
        ''' <summary>
        ''' In this stub, StyleSets, ActiveStyleSet, ControlBevel and SingleBorderColor are only
        ''' stored, and the buttons paint as plain Windows Forms buttons whatever they hold.
        ''' InputMan draws the bar in the active style set.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property StyleSets As New StyleSetCollection()
        Public Property ActiveStyleSet As String
        Public Property ControlBevel As Bevel
        Public Property SingleBorderColor As Color

        Public Sub New()
            KeySets = New KeySetCollection(Me)
            For i As Integer = 0 To KEY_COUNT - 1
                m_buttons(i) = New KeyButton With {.Tag = CType(Keys.F1 + i, ButtonKeys), .Caption = "F" & (i + 1)}
                AddHandler m_buttons(i).Click, AddressOf KeyButton_Click
            Next
            Controls.AddRange(m_buttons)
            Dim items(KEY_COUNT - 1) As KeyItem
            For i As Integer = 0 To KEY_COUNT - 1
                items(i) = New KeyItem(Color.Empty, i, True, Color.Empty, -1, "F" & (i + 1), "")
            Next
            KeySets.Add("Default", New KeySet(items))
        End Sub

        ''' <summary>The name of the key set whose captions the buttons show.</summary>
        Public Property ActiveKeySet As String
            Get
                Return m_activeKeySet
            End Get
            Set(value As String)
                m_activeKeySet = value
                ShowKeys()
            End Set
        End Property

        ''' <summary>How many buttons stand in each group, e.g. "4|4|4".</summary>
        Public Property ColumnGroups As String
            Get
                Return m_columnGroups
            End Get
            Set(value As String)
                m_columnGroups = value
                PerformLayout()
            End Set
        End Property

        Public Property GroupSpacing As Integer
            Get
                Return m_groupSpacing
            End Get
            Set(value As Integer)
                m_groupSpacing = value
                PerformLayout()
            End Set
        End Property

        Public Property Margins As Margins
            Get
                Return m_margins
            End Get
            Set(value As Margins)
                m_margins = If(value, New Margins(0, 0, 0, 0))
                PerformLayout()
            End Set
        End Property

        ''' <summary>Puts the active key set's captions and enabled states on the buttons.</summary>
        Friend Sub ShowKeys()
            Dim ks As KeySet = KeySets(m_activeKeySet)
            For i As Integer = 0 To KEY_COUNT - 1
                Dim it As KeyItem = If(ks IsNot Nothing AndAlso i < ks.Count, ks(i), Nothing)
                m_buttons(i).Caption = If(it Is Nothing, "", it.Text)
                m_buttons(i).Enabled = it IsNot Nothing AndAlso it.Enabled
                m_tips.SetToolTip(m_buttons(i), If(it Is Nothing, "", it.ToolTipText))
            Next
        End Sub

        Private Function KeyEnabled(key As ButtonKeys) As Boolean
            Dim i As Integer = key - ButtonKeys.F1
            Return Enabled AndAlso Visible AndAlso i >= 0 AndAlso i < KEY_COUNT AndAlso m_buttons(i).Enabled
        End Function

        Protected Overridable Sub OnFunctionKeyPress(e As FunctionKeyPressEventArgs)
            RaiseEvent FunctionKeyPress(Me, e)
        End Sub

        Private Sub KeyButton_Click(sender As Object, e As EventArgs)
            Dim key = DirectCast(DirectCast(sender, Control).Tag, ButtonKeys)
            If KeyEnabled(key) Then OnFunctionKeyPress(New FunctionKeyPressEventArgs(key, ModifierKeys))
        End Sub

        ' The form's keys reach the bar through the form's KeyDown, so KeyPreview is switched on.
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            HookForm()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            HookForm()
        End Sub

        Private Sub HookForm()
            Dim f As Form = FindForm()
            If f Is m_form Then Return
            If m_form IsNot Nothing Then RemoveHandler m_form.KeyDown, AddressOf Form_KeyDown
            m_form = f
            If m_form IsNot Nothing Then
                m_form.KeyPreview = True
                AddHandler m_form.KeyDown, AddressOf Form_KeyDown
            End If
        End Sub

        Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode < Keys.F1 OrElse e.KeyCode > Keys.F12 Then Return
            Dim key = CType(e.KeyCode, ButtonKeys)
            If Not KeyEnabled(key) Then Return
            Dim a As New FunctionKeyPressEventArgs(key, e.Modifiers)
            OnFunctionKeyPress(a)
            If a.Handled Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If m_buttons(KEY_COUNT - 1) Is Nothing Then Return
            Dim groups As New List(Of Integer)
            For Each s In If(m_columnGroups, "").Split("|"c)
                Dim n As Integer
                If Integer.TryParse(s, n) AndAlso n > 0 Then groups.Add(n)
            Next
            If groups.Sum() <> KEY_COUNT Then groups = New List(Of Integer) From {KEY_COUNT}
            Dim inner As Rectangle = New Rectangle(m_margins.Left, m_margins.Top,
                                                   ClientSize.Width - m_margins.Left - m_margins.Right,
                                                   ClientSize.Height - m_margins.Top - m_margins.Bottom)
            Dim w As Double = Math.Max(0, inner.Width - m_groupSpacing * (groups.Count - 1)) / KEY_COUNT
            Dim x As Double = inner.Left
            Dim b As Integer = 0
            For g As Integer = 0 To groups.Count - 1
                For j As Integer = 1 To groups(g)
                    m_buttons(b).SetBounds(CInt(x), inner.Top, Math.Max(1, CInt(x + w) - CInt(x) - 1), Math.Max(1, inner.Height))
                    x += w
                    b += 1
                Next
                x += m_groupSpacing
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                If m_form IsNot Nothing Then RemoveHandler m_form.KeyDown, AddressOf Form_KeyDown
                m_tips.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>A button that takes no focus, so a click leaves the focus where the user was;
        ''' its caption is drawn on one line.</summary>
        Private Class KeyButton
            Inherits Button

            Private m_caption As String = ""

            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
                TabStop = False
            End Sub

            Public Property Caption As String
                Get
                    Return m_caption
                End Get
                Set(value As String)
                    m_caption = If(value, "")
                    Invalidate()
                End Set
            End Property

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                TextRenderer.DrawText(e.Graphics, m_caption, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End Sub
        End Class
    End Class

End Namespace
