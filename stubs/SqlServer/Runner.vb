' Stand-in for Microsoft SQL Server (TDS front end to MariaDB).
' Runner: runs the statements of one batch on the session's MariaDB connection and writes
' COLMETADATA / ROW / DONE / ERROR tokens the way SQL Server answers them.
Imports MySqlConnector

Friend Class Runner
    Public ReadOnly Conn As MySqlConnection
    ''' <summary>Descriptor of the open transaction (0 = none).</summary>
    Public TranId As Long
    Private Shared nextTran As Long = 1
    ''' <summary>Messages of the errors raised (the tool mode prints them).</summary>
    Public ReadOnly Errors As New List(Of String)
    Public Verbose As Boolean

    Private running As MySqlCommand

    ''' <summary>Cancels the statement that is running (attention from the client).</summary>
    Public Sub Cancel()
        Try
            Dim c = running
            If c IsNot Nothing Then c.Cancel()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub New(conn As MySqlConnection)
        Me.Conn = conn
    End Sub

    ''' <summary>Opens the MariaDB connection of a session with SQL Server-like settings.</summary>
    Public Shared Function Open(baseConnection As String, user As String, password As String) As MySqlConnection
        Dim csb As New MySqlConnectionStringBuilder(baseConnection) With {
            .UserID = user, .Password = password, .AllowUserVariables = True, .GuidFormat = MySqlGuidFormat.None,
            .TreatTinyAsBoolean = True, .ConvertZeroDateTime = True, .Pooling = False, .CharacterSet = "utf8mb4",
            .DefaultCommandTimeout = 0, .IgnoreCommandTransaction = True, .AllowPublicKeyRetrieval = True}
        If csb.SslMode = MySqlSslMode.Preferred Then csb.SslMode = MySqlSslMode.None
        Dim c As New MySqlConnection(csb.ConnectionString)
        c.Open()
        ' SQL Server pads char(n) values; the program's schema lives in the database "ralbeto".
        Using cmd As New MySqlCommand("SET SESSION sql_mode = CONCAT(@@sql_mode, ',PAD_CHAR_TO_FULL_LENGTH')", c)
            cmd.ExecuteNonQuery()
        End Using
        If DatabaseExists(c, "ralbeto") Then c.ChangeDatabase("ralbeto")
        Return c
    End Function

    Public Shared Function DatabaseExists(c As MySqlConnection, name As String) As Boolean
        Using cmd As New MySqlCommand("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @n", c)
            cmd.Parameters.AddWithValue("@n", name)
            Return Convert.ToInt64(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Private Sub Exec(sql As String)
        Using cmd As New MySqlCommand(sql, Conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- transactions (TM requests) ----

    Public Sub BeginTran(o As TdsBuf)
        Exec("START TRANSACTION")
        TranId = Threading.Interlocked.Increment(nextTran)
        Tds.WriteEnvBytes(o, 8, BitConverter.GetBytes(TranId), Array.Empty(Of Byte)())
    End Sub

    Public Sub EndTran(o As TdsBuf, commit As Boolean)
        Exec(If(commit, "COMMIT", "ROLLBACK"))
        If TranId <> 0 Then
            Tds.WriteEnvBytes(o, If(commit, 9, 10), Array.Empty(Of Byte)(), BitConverter.GetBytes(TranId))
        End If
        TranId = 0
    End Sub

    Private ReadOnly Property InXact As Integer
        Get
            Return If(TranId <> 0, Tds.DONE_INXACT, 0)
        End Get
    End Property

    ''' <summary>
    ''' Runs a batch (or the statement of sp_executesql when inProc) and writes its tokens. The last DONE of a
    ''' batch carries no DONE_MORE. Returns False when an error ended it.
    ''' </summary>
    Public Function Run(o As TdsBuf, sql As String, params As List(Of KeyValuePair(Of String, Object)), inProc As Boolean) As Boolean
        Dim token As Integer = If(inProc, Tds.TOKEN_DONEINPROC, Tds.TOKEN_DONE)
        Dim lastDone As Integer = -1
        Dim lastStatus As Integer = 0
        Dim ok As Boolean = True
        Dim current As String = sql
        Try
            For Each st In TSql.Translate(sql)
                current = st.Sql
                If Verbose Then Console.WriteLine("  > " & current.Replace(vbCr, " ").Replace(vbLf, " "))
                Using cmd As New MySqlCommand(st.Sql, Conn)
                    cmd.CommandTimeout = 0
                    running = cmd
                    If params IsNot Nothing Then
                        For Each p In params
                            cmd.Parameters.AddWithValue(p.Key, p.Value)
                        Next
                    End If
                    Dim hadResult As Boolean = False
                    Dim affected As Integer
                    Using rdr = cmd.ExecuteReader()
                        Do
                            If rdr.FieldCount > 0 Then
                                hadResult = True
                                Dim cols = rdr.GetColumnSchema().Select(Function(c) ResultCol.FromMySql(CType(c, MySqlDbColumn))).ToList()
                                o.B(&H81) : o.U16(cols.Count)
                                For Each c In cols
                                    c.WriteMeta(o)
                                Next
                                Dim n As Long = 0
                                Dim vals(cols.Count - 1) As Object
                                Dim row As New TdsBuf()
                                While rdr.Read()
                                    rdr.GetValues(vals)
                                    row.Reset()
                                    row.B(&HD1)
                                    For k = 0 To cols.Count - 1
                                        cols(k).WriteValue(row, vals(k))
                                    Next
                                    o.Append(row)
                                    n += 1
                                End While
                                lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact Or Tds.DONE_COUNT
                                Tds.WriteDone(o, token, lastStatus, &HC1, n)
                            End If
                        Loop While rdr.NextResult()
                        affected = rdr.RecordsAffected
                    End Using
                    running = Nothing
                    If Not hadResult Then
                        Dim counted As Boolean = st.CurCmd <> 0 AndAlso affected >= 0
                        lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact Or If(counted, Tds.DONE_COUNT, 0)
                        Tds.WriteDone(o, token, lastStatus, st.CurCmd, If(counted, affected, 0))
                    End If
                End Using
            Next
        Catch ex As Exception
            running = Nothing
            ok = False
            Errors.Add(ex.Message)
            Console.WriteLine("error (" & ex.Message & ") in: " & current.Replace(vbCr, " ").Replace(vbLf, " "))
            Tds.WriteError(o, 50000, 16, ex.Message)
            lastDone = o.Length : lastStatus = Tds.DONE_MORE Or Tds.DONE_ERROR Or InXact
            Tds.WriteDone(o, token, lastStatus, 0, 0)
            If TypeOf ex Is MySqlException AndAlso Conn.State <> Data.ConnectionState.Open Then Throw
        End Try
        If lastDone < 0 Then
            lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact
            Tds.WriteDone(o, token, lastStatus, 0, 0)
        End If
        If Not inProc Then o.PatchU16(lastDone + 1, lastStatus And Not Tds.DONE_MORE)
        Return ok
    End Function
End Class
