' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' DateTimeEx, the date a Date control holds. A class, so that an empty control's Value is Nothing,
' convertible to and from Date and comparable, with ToString(format) as Date has.
Namespace GrapeCity.Win.Input

    Public Class DateTimeEx
        Implements IComparable

        Private ReadOnly m_date As DateTime

        Public Sub New(value As DateTime)
            m_date = value
        End Sub

        Public ReadOnly Property DateTime As DateTime
            Get
                Return m_date
            End Get
        End Property

        Public Shared Function Parse(s As String) As DateTimeEx
            Return New DateTimeEx(DateTime.Parse(s))
        End Function

        Public Overrides Function ToString() As String
            Return m_date.ToString()
        End Function

        Public Overloads Function ToString(format As String) As String
            Return m_date.ToString(format)
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim o = TryCast(obj, DateTimeEx)
            Return o IsNot Nothing AndAlso o.m_date = m_date
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return m_date.GetHashCode()
        End Function

        Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
            If obj Is Nothing Then Return 1
            If TypeOf obj Is DateTime Then Return m_date.CompareTo(DirectCast(obj, DateTime))
            Return m_date.CompareTo(DirectCast(obj, DateTimeEx).m_date)
        End Function

        ''' <summary>Date's Nothing (0001/01/01) becomes Nothing, an empty date, so that a round trip
        ''' through a Date variable keeps an empty control empty.</summary>
        Public Shared Widening Operator CType(d As DateTime) As DateTimeEx
            Return If(d = DateTime.MinValue, Nothing, New DateTimeEx(d))
        End Operator

        ''' <summary>Nothing becomes Date's Nothing (0001/01/01), as VB does for Nothing.</summary>
        Public Shared Widening Operator CType(d As DateTimeEx) As DateTime
            Return If(d Is Nothing, Nothing, d.m_date)
        End Operator

        Private Shared Function Cmp(a As DateTimeEx, b As DateTimeEx) As Integer?
            If a Is Nothing OrElse b Is Nothing Then Return Nothing
            Return a.m_date.CompareTo(b.m_date)
        End Function

        Public Shared Operator =(a As DateTimeEx, b As DateTimeEx) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            Return a.m_date = b.m_date
        End Operator
        Public Shared Operator <>(a As DateTimeEx, b As DateTimeEx) As Boolean
            Return Not a = b
        End Operator
        Public Shared Operator <(a As DateTimeEx, b As DateTimeEx) As Boolean
            Return Cmp(a, b).GetValueOrDefault(0) < 0
        End Operator
        Public Shared Operator >(a As DateTimeEx, b As DateTimeEx) As Boolean
            Return Cmp(a, b).GetValueOrDefault(0) > 0
        End Operator
        Public Shared Operator <=(a As DateTimeEx, b As DateTimeEx) As Boolean
            Dim c = Cmp(a, b)
            Return c.HasValue AndAlso c.Value <= 0
        End Operator
        Public Shared Operator >=(a As DateTimeEx, b As DateTimeEx) As Boolean
            Dim c = Cmp(a, b)
            Return c.HasValue AndAlso c.Value >= 0
        End Operator

    End Class

End Namespace
