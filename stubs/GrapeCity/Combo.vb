' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' Combo, a ComboBox whose items carry a text, a description and a value. The list shows each
' item's text with its description beside it. A DataSource with ValueMember, DisplayMember and
' DescriptionMember is read into such items.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    Public MustInherit Class ListItemBase
        Public Property Text As String
        Public Property Description As Object
        Public Property Value As Object

        Public Overrides Function ToString() As String
            Return If(Text, "")
        End Function
    End Class

    Public Class ComboItem
        Inherits ListItemBase

        Public Property ImageIndex As Integer
        Public Property Image As Image
        Public Property BackColor As Color = Color.Transparent
        Public Property ForeColor As Color = Color.Empty
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Sub New()
        End Sub

        Public Sub New(imageIndex As Integer, image As Image, text As String, description As Object, value As Object)
            Me.ImageIndex = imageIndex : Me.Image = image
            Me.Text = text : Me.Description = description : Me.Value = value
        End Sub

        Public Sub New(imageIndex As Integer, image As Image, text As String, description As Object, value As Object,
                       backColor As Color, enabled As Boolean, foreColor As Color, tag As Object, visible As Boolean)
            Me.New(imageIndex, image, text, description, value)
            Me.BackColor = backColor : Me.Enabled = enabled : Me.ForeColor = foreColor : Me.Tag = tag : Me.Visible = visible
        End Sub
    End Class

    ''' <summary>The items of a Combo, kept in the ComboBox's own list.</summary>
    Public Class ListItemCollection
        Implements IEnumerable

        Private ReadOnly m_list As ComboBox.ObjectCollection

        Friend Sub New(list As ComboBox.ObjectCollection)
            m_list = list
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ComboItem
            Get
                Return DirectCast(m_list(index), ComboItem)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return m_list.Count
            End Get
        End Property

        Public Function Add(item As ComboItem) As Integer
            Return m_list.Add(item)
        End Function

        Public Sub AddRange(items As ComboItem())
            m_list.AddRange(items)
        End Sub

        Public Sub Insert(index As Integer, item As ComboItem)
            m_list.Insert(index, item)
        End Sub

        Public Sub Remove(item As ComboItem)
            m_list.Remove(item)
        End Sub

        Public Sub RemoveAt(index As Integer)
            m_list.RemoveAt(index)
        End Sub

        Public Sub Clear()
            m_list.Clear()
        End Sub

        Public Function IndexOf(item As ComboItem) As Integer
            Return m_list.IndexOf(item)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    <DefaultEvent("SelectedIndexChanged")>
    Public Class Combo
        Inherits ComboBox
        Implements ISupportInitialize

        Private ReadOnly m_items As ListItemCollection
        Private m_dataSource As Object
        Private m_valueMember As String = ""
        Private m_displayMember As String = ""
        Private m_descriptionMember As String = ""
        Private m_format As MaskFormat
        Private m_showMenu As Boolean = True

        Public Sub New()
            m_items = New ListItemCollection(MyBase.Items)
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        ''' <summary>
        ''' Only two of these properties are read anywhere in this stub: DescriptionWidth when items
        ''' are drawn, and Shortcuts in ProcessCmdKey. The others just hold a value, so setting
        ''' AutoDropDown, Spin or DisabledBackColor changes nothing here, whereas in InputMan these
        ''' properties change how the control behaves and looks.
        ''' </summary>
        Public Property DescriptionWidth As Integer
        Public Property DescriptionAutoFit As Boolean
        Public Property AutoDropDown As Boolean
        Public Property AutoSelect As Boolean
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property ControlEffect As ControlEffect
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property SingleBorderColor As Color
        Public Shadows Property DropDown As DropDown
        Public Property DropDownShadow As Boolean
        Public Property HighlightText As HighlightText
        Public Property ImageWidth As Integer
        Public Property ListBoxStyle As ListBoxStyle
        Public Property PromptChar As Char
        Public Property ScrollBarMode As ScrollBarMode
        Public Property Shortcuts As ShortcutCollection
        Public Property Spin As Spin
        Public Property TextHAlign As AlignHorizontal
        Public Property TextVAlign As AlignVertical
        Public Property TextMargins As Margins
        Public Property TipInfo As TipInfo

        Public Property ShowContextMenu As Boolean
            Get
                Return m_showMenu
            End Get
            Set(value As Boolean)
                m_showMenu = value
                ContextMenu = If(value, Nothing, New ContextMenu())
            End Set
        End Property

        ''' <summary>What may be typed: a pattern starting \D takes digits only, {m,n} at its end limits the length.</summary>
        Public Shadows Property Format As MaskFormat
            Get
                Return m_format
            End Get
            Set(value As MaskFormat)
                m_format = value
                If value IsNot Nothing AndAlso value.MaxLength > 0 Then MaxLength = value.MaxLength
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Items As ListItemCollection
            Get
                Return m_items
            End Get
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shadows Property SelectedItem As ComboItem
            Get
                Return TryCast(MyBase.SelectedItem, ComboItem)
            End Get
            Set(value As ComboItem)
                MyBase.SelectedItem = value
            End Set
        End Property

        ''' <summary>The selected item's value; setting it selects the item with that value (none for Nothing or "").</summary>
        <Bindable(True)>
        Public Property Value As Object
            Get
                Dim it = SelectedItem
                Return If(it Is Nothing, Nothing, it.Value)
            End Get
            Set(value As Object)
                Dim s As String = If(value Is Nothing, "", value.ToString())
                SelectedIndex = If(s = "", -1, FindStringExact(s, -1, TargetMember.Value))
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                FillFromDataSource()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return m_valueMember
            End Get
            Set(value As String)
                m_valueMember = If(value, "")
                FillFromDataSource()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return m_displayMember
            End Get
            Set(value As String)
                m_displayMember = If(value, "")
                FillFromDataSource()
            End Set
        End Property

        Public Property DescriptionMember As String
            Get
                Return m_descriptionMember
            End Get
            Set(value As String)
                m_descriptionMember = If(value, "")
                FillFromDataSource()
            End Set
        End Property

        ''' <summary>Makes one item per row of the data source, from the columns the three members name.</summary>
        Private Sub FillFromDataSource()
            If m_dataSource Is Nothing Then Return
            Dim rows = ListBindingHelper.GetList(m_dataSource)
            BeginUpdate()
            Try
                MyBase.Items.Clear()
                For Each row As Object In DirectCast(rows, IEnumerable)
                    Dim props = TypeDescriptor.GetProperties(row)
                    Dim v = Field(row, props, m_valueMember)
                    Dim t = Field(row, props, m_displayMember)
                    Dim d = Field(row, props, m_descriptionMember)
                    MyBase.Items.Add(New ComboItem(0, Nothing, If(t, If(v, "")).ToString(), d, v))
                Next
            Finally
                EndUpdate()
            End Try
        End Sub

        Private Shared Function Field(row As Object, props As PropertyDescriptorCollection, member As String) As Object
            If member = "" Then Return Nothing
            Dim p = props.Find(member, True)
            If p Is Nothing Then Return Nothing
            Dim v = p.GetValue(row)
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function

        Public Shadows Function FindString(s As String) As Integer
            Return Find(s, -1, TargetMember.Text, False)
        End Function

        Public Shadows Function FindString(s As String, startIndex As Integer) As Integer
            Return Find(s, startIndex, TargetMember.Text, False)
        End Function

        Public Shadows Function FindString(s As String, Optional startIndex As Integer = -1, Optional target As TargetMember = TargetMember.Text) As Integer
            Return Find(s, startIndex, target, False)
        End Function

        Public Shadows Function FindStringExact(s As String) As Integer
            Return Find(s, -1, TargetMember.Text, True)
        End Function

        Public Shadows Function FindStringExact(s As String, startIndex As Integer) As Integer
            Return Find(s, startIndex, TargetMember.Text, True)
        End Function

        Public Shadows Function FindStringExact(s As String, Optional startIndex As Integer = -1, Optional target As TargetMember = TargetMember.Text) As Integer
            Return Find(s, startIndex, target, True)
        End Function

        ''' <summary>Index of the first item after startIndex (wrapping round) whose text, value or description
        ''' equals s (exact) or starts with it; -1 when none. Case is ignored.</summary>
        Private Function Find(s As String, startIndex As Integer, target As TargetMember, exact As Boolean) As Integer
            If s Is Nothing Then Return -1
            Dim n As Integer = MyBase.Items.Count
            For k As Integer = 1 To n
                Dim i As Integer = (startIndex + k + n) Mod n
                Dim it = TryCast(MyBase.Items(i), ComboItem)
                If it Is Nothing Then Continue For
                Dim o As Object
                Select Case target
                    Case TargetMember.Value, TargetMember.ListItemValue : o = it.Value
                    Case TargetMember.Description : o = it.Description
                    Case Else : o = it.Text
                End Select
                Dim t As String = If(o Is Nothing, "", o.ToString())
                If If(exact, String.Equals(t, s, StringComparison.OrdinalIgnoreCase),
                          t.StartsWith(s, StringComparison.OrdinalIgnoreCase)) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Empties the combo: its items (and data source) go, and the text.</summary>
        Public Sub Clear()
            m_dataSource = Nothing
            MyBase.Items.Clear()
            Text = ""
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < MyBase.Items.Count Then
                Dim it = TryCast(MyBase.Items(e.Index), ComboItem)
                Dim text As String = If(it Is Nothing, MyBase.Items(e.Index).ToString(), it.ToString())
                Dim desc As String = If(it Is Nothing OrElse it.Description Is Nothing, "", it.Description.ToString())
                Dim fore As Color = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor)
                Dim r As Rectangle = e.Bounds
                Dim editPart As Boolean = (e.State And DrawItemState.ComboBoxEdit) <> 0
                If desc <> "" AndAlso Not editPart Then
                    Dim dw As Integer = If(DescriptionWidth > 0, Math.Min(DescriptionWidth, r.Width * 2 \ 3), r.Width * 2 \ 3)
                    Dim tr As New Rectangle(r.X, r.Y, r.Width - dw, r.Height)
                    Dim dr As New Rectangle(r.Right - dw, r.Y, dw, r.Height)
                    TextRenderer.DrawText(e.Graphics, text, Font, tr, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    TextRenderer.DrawText(e.Graphics, desc, Font, dr, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Else
                    TextRenderer.DrawText(e.Graphics, text, Font, r, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        '''<summary>The list opens at least as wide as the box, whatever width is set.</summary>
        Public Shadows Property DropDownWidth As Integer
            Get
                Return MyBase.DropDownWidth
            End Get
            Set(value As Integer)
                m_iDropDownWidth = value
                MyBase.DropDownWidth = Math.Max(value, Width)
            End Set
        End Property
        Private m_iDropDownWidth As Integer

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            MyBase.DropDownWidth = Math.Max(m_iDropDownWidth, Width)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If m_format IsNot Nothing AndAlso m_format.DigitsOnly AndAlso Not Char.IsControl(e.KeyChar) AndAlso
               Not Char.IsDigit(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If Not DroppedDown AndAlso IsShortcut(Shortcuts, keyData) Then
                MoveNext(Me)
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
