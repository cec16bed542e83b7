' Stand-in for Microsoft SQL Server (TDS front end to MariaDB).
' Tds: byte layout of TDS 7.4 tokens and data types (writing results, reading RPC parameters).
Imports System.IO
Imports System.Numerics
Imports System.Text
Imports MySqlConnector

''' <summary>Little-endian token writer.</summary>
Friend Class TdsBuf
    Private ReadOnly ms As New MemoryStream()

    Public ReadOnly Property Length As Integer
        Get
            Return CInt(ms.Length)
        End Get
    End Property

    Public Sub B(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub

    Public Sub I32(v As Integer)
        ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Public Sub I64(v As Long)
        ms.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Public Sub Bytes(v As Byte())
        ms.Write(v, 0, v.Length)
    End Sub

    Public Sub Uni(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>B_VARCHAR: one byte of character count, then UTF-16.</summary>
    Public Sub BVarChar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(s.Length) : Uni(s)
    End Sub

    ''' <summary>US_VARCHAR: two bytes of character count, then UTF-16.</summary>
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Uni(s)
    End Sub

    ''' <summary>Overwrites a 16-bit value written earlier.</summary>
    Public Sub PatchU16(pos As Integer, v As Integer)
        Dim keep = ms.Position
        ms.Position = pos
        U16(v)
        ms.Position = keep
    End Sub

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Public Sub Reset()
        ms.SetLength(0)
    End Sub

    Public Sub Append(other As TdsBuf)
        other.ms.WriteTo(ms)
    End Sub
End Class

''' <summary>Little-endian reader over a request payload.</summary>
Friend Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data
        Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Public Function B() As Integer
        Pos += 1
        Return Data(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function

    Public Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(Data, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(Data, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Uni(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    Public Function BVarChar() As String
        Return Uni(B())
    End Function
End Class

Friend Enum ColKind
    Bit
    Int
    Dec
    DateTime
    NStr
End Enum

''' <summary>One result column as described in COLMETADATA.</summary>
Friend Class ResultCol
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer
    Public Precision As Integer
    Public Scale As Integer
    Public Plp As Boolean
    Public Nullable As Boolean = True
    Public Identity As Boolean

    ''' <summary>The TDS type that matches a MariaDB column (of the types ralbeto.sql makes; others are sent as text).</summary>
    Public Shared Function FromMySql(c As MySqlDbColumn) As ResultCol
        Dim r As New ResultCol With {.Name = If(c.ColumnName, ""), .Nullable = c.AllowDBNull.GetValueOrDefault(True), .Identity = c.IsAutoIncrement.GetValueOrDefault(False)}
        Dim chars As Integer = c.ColumnSize.GetValueOrDefault(0)
        Select Case c.ProviderType
            Case MySqlDbType.Bool
                r.Kind = ColKind.Bit
            Case MySqlDbType.UByte
                r.Kind = ColKind.Int : r.Size = 1
            Case MySqlDbType.Int16
                r.Kind = ColKind.Int : r.Size = 2
            Case MySqlDbType.Int32
                r.Kind = ColKind.Int : r.Size = 4
            Case MySqlDbType.Int64, MySqlDbType.UInt64
                r.Kind = ColKind.Int : r.Size = 8
            Case MySqlDbType.NewDecimal
                r.Kind = ColKind.Dec
                r.Precision = Math.Min(38, Math.Max(1, c.NumericPrecision.GetValueOrDefault(18)))
                r.Scale = Math.Min(r.Precision, Math.Max(0, c.NumericScale.GetValueOrDefault(0)))
            Case MySqlDbType.DateTime
                r.Kind = ColKind.DateTime
            Case Else
                r.Kind = ColKind.NStr
                r.Size = Math.Max(1, chars)
                r.Plp = chars <= 0 OrElse chars > 4000
        End Select
        Return r
    End Function

    ''' <summary>
    ''' Every string column is described with this one fixed Japanese collation. SQL Server instead
    ''' reports the collation of each column or database.
    ''' </summary>
    Private Shared ReadOnly Collation As Byte() = Tds.Collation

    Public Sub WriteMeta(o As TdsBuf)
        o.I32(0)
        o.U16(If(Nullable, 1, 0) Or &H8 Or If(Identity, &H10, 0))
        If Fixed Then
            ' SQL Server describes NOT NULL bit/int/datetime columns with the fixed-length types.
            Select Case Kind
                Case ColKind.Bit : o.B(&H32)
                Case ColKind.Int : o.B(If(Size = 1, &H30, If(Size = 2, &H34, If(Size = 4, &H38, &H7F))))
                Case ColKind.DateTime : o.B(&H3D)
            End Select
            o.BVarChar(Name)
            Return
        End If
        Select Case Kind
            Case ColKind.Bit : o.B(&H68) : o.B(1)
            Case ColKind.Int : o.B(&H26) : o.B(Size)
            Case ColKind.Dec : o.B(&H6A) : o.B(17) : o.B(Precision) : o.B(Scale)
            Case ColKind.DateTime : o.B(&H6F) : o.B(8)
            Case ColKind.NStr : o.B(&HE7) : o.U16(If(Plp, &HFFFF, Size * 2)) : o.Bytes(Collation)
        End Select
        o.BVarChar(Name)
    End Sub

    ''' <summary>NOT NULL column of a type that has a fixed-length form (no length byte before values).</summary>
    Private ReadOnly Property Fixed As Boolean
        Get
            Return Not Nullable AndAlso (Kind = ColKind.Bit OrElse Kind = ColKind.Int OrElse Kind = ColKind.DateTime)
        End Get
    End Property

    Public Sub WriteValue(o As TdsBuf, v As Object)
        If Fixed AndAlso (v Is Nothing OrElse TypeOf v Is DBNull) Then v = If(Kind = ColKind.DateTime, CObj(Tds.Base1900), CObj(0))
        WriteValueN(o, v, Not Fixed)
    End Sub

    Private Sub WriteValueN(o As TdsBuf, v As Object, withLen As Boolean)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            Select Case Kind
                Case ColKind.NStr
                    If Plp Then o.I64(-1) Else o.U16(&HFFFF)
                Case Else
                    o.B(0)
            End Select
            Return
        End If
        Select Case Kind
            Case ColKind.Bit
                If withLen Then o.B(1)
                o.B(If(Convert.ToBoolean(v), 1, 0))
            Case ColKind.Int
                Dim l As Long = If(TypeOf v Is ULong, CLng(CULng(v) And &H7FFFFFFFFFFFFFFFUL), Convert.ToInt64(v))
                If withLen Then o.B(Size)
                Dim bytes = BitConverter.GetBytes(l)
                For k = 0 To Size - 1
                    o.B(bytes(k))
                Next
            Case ColKind.Dec
                o.B(17)
                Dim d As Decimal = Convert.ToDecimal(v)
                o.B(If(d < 0, 0, 1))
                Dim m = Tds.Unscaled(Math.Abs(d), Scale)
                Dim mb = m.ToByteArray()
                For k = 0 To 15
                    o.B(If(k < mb.Length, mb(k), 0))
                Next
            Case ColKind.DateTime
                If withLen Then o.B(8)
                Dim dt As Date = Convert.ToDateTime(v)
                Dim days As Integer = (dt.Date - Tds.Base1900).Days
                Dim t300 As Long = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If t300 >= 300L * 86400 Then days += 1 : t300 = 0
                o.I32(days) : o.I32(CInt(t300))
            Case ColKind.NStr
                Dim s As String = If(TypeOf v Is Byte(), Encoding.UTF8.GetString(CType(v, Byte())), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                WriteBytes(o, Encoding.Unicode.GetBytes(s))
        End Select
    End Sub

    Private Sub WriteBytes(o As TdsBuf, data As Byte())
        If Plp Then
            o.I64(data.Length)
            If data.Length > 0 Then
                o.I32(data.Length) : o.Bytes(data)
            End If
            o.I32(0)
        Else
            o.U16(data.Length) : o.Bytes(data)
        End If
    End Sub
End Class

Friend Module Tds
    ' Japanese_CI_AS: LCID 0x0411, ignore case/kana/width, sort id 0 (client code page 932 for varchar parameters).
    Public ReadOnly Collation As Byte() = {&H11, &H4, &HD0, &H0, &H0}
    Public ReadOnly Base1900 As New Date(1900, 1, 1)

    Public Const DONE_MORE As Integer = &H1
    Public Const DONE_ERROR As Integer = &H2
    Public Const DONE_INXACT As Integer = &H4
    Public Const DONE_COUNT As Integer = &H10
    Public Const DONE_ATTN As Integer = &H20

    Public Const TOKEN_DONE As Integer = &HFD
    Public Const TOKEN_DONEPROC As Integer = &HFE
    Public Const TOKEN_DONEINPROC As Integer = &HFF

    ''' <summary>|d| * 10^scale as an integer (rounded).</summary>
    Public Function Unscaled(d As Decimal, scale As Integer) As BigInteger
        Dim bits = Decimal.GetBits(d)
        Dim dscale As Integer = (bits(3) >> 16) And &HFF
        Dim mag As BigInteger = (New BigInteger(CUInt(bits(2) And &HFFFFFFFFL)) << 64) + (New BigInteger(CUInt(bits(1) And &HFFFFFFFFL)) << 32) + New BigInteger(CUInt(bits(0) And &HFFFFFFFFL))
        If scale >= dscale Then Return mag * BigInteger.Pow(10, scale - dscale)
        Dim div = BigInteger.Pow(10, dscale - scale)
        Dim q = BigInteger.Divide(mag, div)
        If (mag - q * div) * 2 >= div Then q += 1
        Return q
    End Function

    Public Sub WriteDone(o As TdsBuf, token As Integer, status As Integer, curCmd As Integer, rows As Long)
        o.B(token) : o.U16(status) : o.U16(curCmd) : o.I64(rows)
    End Sub

    Public Sub WriteError(o As TdsBuf, number As Integer, cls As Integer, message As String, Optional info As Boolean = False)
        Dim body As New TdsBuf()
        ' The state byte is always 1, the procedure name written below is always empty and the
        ' line number is always 1. SQL Server reports the actual state, procedure and line of the
        ' statement that raised the message.
        body.I32(number) : body.B(1) : body.B(cls)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        body.UsVarChar(message)
        body.BVarChar(ServerName)
        body.BVarChar("")
        body.I32(1)
        Dim b = body.ToArray()
        o.B(If(info, &HAB, &HAA)) : o.U16(b.Length) : o.Bytes(b)
    End Sub

    Public ReadOnly Property ServerName As String
        Get
            Return Environment.MachineName
        End Get
    End Property

    ''' <summary>ENVCHANGE with B_VARCHAR values (database, language, packet size).</summary>
    Public Sub WriteEnvString(o As TdsBuf, type As Integer, newValue As String, oldValue As String)
        Dim body As New TdsBuf()
        body.B(type) : body.BVarChar(newValue) : body.BVarChar(oldValue)
        Dim b = body.ToArray()
        o.B(&HE3) : o.U16(b.Length) : o.Bytes(b)
    End Sub

    ''' <summary>ENVCHANGE with B_VARBYTE values (collation, transaction begin/commit/rollback).</summary>
    Public Sub WriteEnvBytes(o As TdsBuf, type As Integer, newValue As Byte(), oldValue As Byte())
        Dim body As New TdsBuf()
        body.B(type)
        body.B(newValue.Length) : body.Bytes(newValue)
        body.B(oldValue.Length) : body.Bytes(oldValue)
        Dim b = body.ToArray()
        o.B(&HE3) : o.U16(b.Length) : o.Bytes(b)
    End Sub

    ' ---- RPC parameter values ----

    ''' <summary>Reads TYPE_INFO and the value of one RPC parameter; returns a .NET value for MySqlConnector.</summary>
    Public Function ReadParamValue(r As TdsReader) As Object
        Dim type As Integer = r.B()
        Select Case type
            Case &H26, &H68, &H6F ' INTN, BITN, DATETIMN
                r.B() ' max length
                Dim len = r.B()
                If len = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Select Case len
                            Case 1 : Return CByte(r.B())
                            Case 2 : Dim v = BitConverter.ToInt16(r.Data, r.Pos) : r.Pos += 2 : Return v
                            Case 4 : Return r.I32()
                            Case Else : Return r.I64()
                        End Select
                    Case &H68 : Return r.B() <> 0
                    Case Else
                        ' A DATETIMN value is always read as 4 bytes of days plus 4 bytes of 1/300
                        ' seconds, whatever its length byte says. SQL Server also accepts a 4-byte
                        ' smalldatetime value here, and this stub does not tell it apart.
                        Dim days = r.I32()
                        Dim t300 As Long = CUInt(r.I32() And &HFFFFFFFFL)
                        Return Base1900.AddDays(days).AddMilliseconds(Math.Round(t300 * 1000.0 / 300.0))
                End Select
            ' Only NUMERICN is read here. SQL Server also accepts DECIMALN (0x6A) parameters,
            ' which fall through to the exception below in this stub.
            Case &H6C ' NUMERICN
                r.B()
                r.B() ' precision
                Dim scale = r.B()
                Dim len = r.B()
                If len = 0 Then Return DBNull.Value
                Dim sign = r.B()
                Dim mag = r.Bytes(len - 1)
                Dim m As New BigInteger(mag.Concat({CByte(0)}).ToArray())
                Dim d As Decimal = ToDecimal(m, scale)
                Return If(sign = 0, -d, d)
            Case &HA7, &HE7, &HEF ' BIGVARCHAR, NVARCHAR, NCHAR
                r.U16() ' max length
                Dim coll = r.Bytes(5)
                Dim len = r.U16()
                If len = &HFFFF Then Return DBNull.Value
                Dim data = r.Bytes(len)
                Return If(type = &HA7, CodePage(coll).GetString(data), Encoding.Unicode.GetString(data))
            Case &H63 ' NTEXT
                r.I32()
                r.Bytes(5)
                Dim len = r.I32()
                If len = -1 Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.Bytes(len))
        End Select
        ' Every other parameter type throws here, for example float, money, varbinary or the date
        ' and time types added in TDS 7.3. SQL Server accepts all of these.
        Throw New NotSupportedException("TDS parameter type 0x" & type.ToString("X2") & " is not supported by this stand-in.")
    End Function

    Private Function ToDecimal(m As BigInteger, scale As Integer) As Decimal
        Dim s As Integer = scale
        While m >= BigInteger.Pow(2, 96) AndAlso s > 0
            m = BigInteger.Divide(m, 10)
            s -= 1
        End While
        Dim b = m.ToByteArray().Concat(New Byte(15) {}).ToArray()
        Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), False, CByte(Math.Min(s, 28)))
    End Function

    ''' <summary>The code page of a TDS collation (LCID in the low 20 bits): Japanese 932, else 1252.</summary>
    Public Function CodePage(coll As Byte()) As Encoding
        Dim lcid As Integer = (CInt(coll(0)) Or (CInt(coll(1)) << 8) Or (CInt(coll(2)) << 16)) And &HFFFFF
        ' Only Japanese LCIDs map to code page 932, and every other collation falls back to 1252.
        ' SQL Server uses the code page that belongs to each collation, such as 936 or 1251.
        Return Encoding.GetEncoding(If((lcid And &H3FF) = &H11, 932, 1252))
    End Function
End Module
