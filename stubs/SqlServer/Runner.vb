' Stand-in for Microsoft SQL Server (TDS front end to MariaDB).
' Runner: runs the statements of one batch on the session's MariaDB connection and writes
' COLMETADATA / ROW / DONE / ERROR tokens the way SQL Server answers them.
Imports System.Text.RegularExpressions
Imports MySqlConnector

Friend Class Runner
    Public ReadOnly Conn As MySqlConnection
    Public NoCount As Boolean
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

    ' ---- transactions (TM requests and BEGIN TRAN / COMMIT / ROLLBACK in batches) ----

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
                current = If(st.Sql = "", st.Kind.ToString(), st.Sql)
                If Verbose Then Console.WriteLine("  > " & current.Replace(vbCr, " ").Replace(vbLf, " "))
                Select Case st.Kind
                    Case StmtKind.NoOp, StmtKind.Use
                        If st.Kind = StmtKind.Use AndAlso DatabaseExists(Conn, st.Sql) Then Conn.ChangeDatabase(st.Sql)
                        lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact
                        Tds.WriteDone(o, token, lastStatus, 0, 0)
                    Case StmtKind.NoCount
                        NoCount = st.Flag
                        lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact
                        Tds.WriteDone(o, token, lastStatus, 0, 0)
                    Case StmtKind.BeginTran, StmtKind.CommitTran, StmtKind.RollbackTran
                        If st.Kind = StmtKind.BeginTran Then
                            If TranId = 0 Then BeginTran(o)
                        Else
                            EndTran(o, st.Kind = StmtKind.CommitTran)
                        End If
                        lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact
                        Tds.WriteDone(o, token, lastStatus, 0, 0)
                    Case Else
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
                                        lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact Or If(NoCount, 0, Tds.DONE_COUNT)
                                        Tds.WriteDone(o, token, lastStatus, &HC1, n)
                                    End If
                                Loop While rdr.NextResult()
                                affected = rdr.RecordsAffected
                            End Using
                            running = Nothing
                            If Not hadResult Then
                                Dim counted As Boolean = st.CurCmd <> 0 AndAlso Not NoCount AndAlso affected >= 0
                                lastDone = o.Length : lastStatus = Tds.DONE_MORE Or InXact Or If(counted, Tds.DONE_COUNT, 0)
                                Tds.WriteDone(o, token, lastStatus, st.CurCmd, If(counted, affected, 0))
                            End If
                        End Using
                End Select
            Next
        Catch ex As Exception
            running = Nothing
            ok = False
            Dim e = MapError(ex)
            Errors.Add("Msg " & e.Number & ": " & e.Message)
            Console.WriteLine("error " & e.Number & " (" & ex.Message & ") in: " & current.Replace(vbCr, " ").Replace(vbLf, " "))
            Tds.WriteError(o, e.Number, e.Cls, e.Message)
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

    ' ---- errors ----

    Public Structure SqlError
        Public Number As Integer
        Public Cls As Integer
        Public Message As String
    End Structure

    Private Shared Function Quoted(msg As String, Optional index As Integer = 0) As String
        Dim ms = Regex.Matches(msg, "'([^']*)'")
        Return If(ms.Count > index, ms(index).Groups(1).Value, "")
    End Function

    ''' <summary>A MariaDB error as the SQL Server error that the same fault raises.</summary>
    Public Shared Function MapError(ex As Exception) As SqlError
        Dim m = TryCast(ex, MySqlException)
        If m Is Nothing Then Return New SqlError With {.Number = 50000, .Cls = 16, .Message = ex.Message}
        Dim msg = m.Message
        Dim num As Integer = 50000
        Dim cls As Integer = 16
        Dim text As String = msg
        Select Case m.Number
            Case 1146
                num = 208 : text = "Invalid object name '" & Quoted(msg) & "'."
            Case 1054
                num = 207 : text = "Invalid column name '" & Quoted(msg) & "'."
            Case 1062
                Dim key = Quoted(msg, 1)
                If key.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) OrElse key.EndsWith(".PRIMARY", StringComparison.OrdinalIgnoreCase) Then
                    num = 2627 : cls = 14 : text = "Violation of PRIMARY KEY constraint '" & key & "'. Cannot insert duplicate key. The duplicate key value is (" & Quoted(msg) & ")."
                Else
                    num = 2601 : cls = 14 : text = "Cannot insert duplicate key row with unique index '" & key & "'. The duplicate key value is (" & Quoted(msg) & ")."
                End If
            Case 1048, 1364
                num = 515 : text = "Cannot insert the value NULL into column '" & Quoted(msg) & "'; column does not allow nulls. INSERT fails."
            Case 1406
                num = 8152 : text = "String or binary data would be truncated."
            Case 1264, 1690
                num = 8115 : text = "Arithmetic overflow error converting expression to data type " & Quoted(msg) & "."
            Case 1292
                num = 241 : text = "Conversion failed when converting date and/or time from character string."
            Case 1366
                num = 245 : text = "Conversion failed when converting the value '" & Quoted(msg) & "' to a column data type."
            Case 1064, 1149
                Dim near = Regex.Match(msg, "near '(.*?)' at line")
                Dim word = If(near.Success, near.Groups(1).Value.Trim(), "")
                If word.Contains(" ") Then word = word.Substring(0, word.IndexOf(" "c))
                num = 102 : cls = 15 : text = "Incorrect syntax near '" & word & "'."
            Case 1050
                num = 2714 : text = "There is already an object named '" & Quoted(msg) & "' in the database."
            Case 1051, 1091
                num = 3701 : cls = 11 : text = "Cannot drop the table '" & Quoted(msg) & "', because it does not exist or you do not have permission."
            Case 1451, 1452
                num = 547 : text = "The statement conflicted with the FOREIGN KEY constraint. " & msg
            Case 1213
                num = 1205 : cls = 13 : text = "Transaction was deadlocked on lock resources with another process and has been chosen as the deadlock victim. Rerun the transaction."
            Case 1205
                num = 1222 : text = "Lock request time out period exceeded."
            Case 1045, 1044, 1698
                num = 18456 : cls = 14 : text = "Login failed for user '" & Quoted(msg) & "'."
            Case 1049
                num = 4060 : cls = 11 : text = "Cannot open database """ & Quoted(msg) & """ requested by the login. The login failed."
            Case 1365
                num = 8134 : text = "Divide by zero error encountered."
            Case 1305, 1630
                num = 195 : cls = 15 : text = "'" & Quoted(msg) & "' is not a recognized built-in function name."
            Case 1060
                num = 2705 : text = "Column names in each table must be unique. Column name '" & Quoted(msg) & "' is specified more than once."
        End Select
        Return New SqlError With {.Number = num, .Cls = cls, .Message = text}
    End Function
End Class
