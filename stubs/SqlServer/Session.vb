' Stand-in for Microsoft SQL Server (TDS front end to MariaDB).
' Session: one TDS connection: packets, PRELOGIN, LOGIN7, SQL batch, RPC (sp_executesql),
' transaction-manager requests and attention; one MariaDB connection behind it.
Imports System.IO
Imports System.Net.Sockets
Imports MySqlConnector

Friend Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly mariaDb As String
    Private ReadOnly spid As Integer
    Private ReadOnly verbose As Boolean
    Private packetSize As Integer = 4096
    Private runner As Runner
    Private catalog As String = "master"

    Private Const PKT_BATCH As Integer = &H1
    Private Const PKT_RPC As Integer = &H3
    Private Const PKT_REPLY As Integer = &H4
    Private Const PKT_ATTENTION As Integer = &H6
    Private Const PKT_TM As Integer = &HE
    Private Const PKT_LOGIN7 As Integer = &H10
    Private Const PKT_PRELOGIN As Integer = &H12

    Public Sub New(client As TcpClient, mariaDb As String, spid As Integer, verbose As Boolean)
        Me.client = client
        Me.stream = client.GetStream()
        Me.mariaDb = mariaDb
        Me.spid = spid
        Me.verbose = verbose
    End Sub

    ' Requests are read by a reader thread; an attention cancels the statement that is running, its
    ' answer is dropped and the attention is acknowledged (DONE with DONE_ATTN) in its place.
    Private ReadOnly queue As New System.Collections.Concurrent.BlockingCollection(Of (Integer, Byte()))
    Private attention As Boolean

    Private Sub ReadLoop()
        Try
            Do
                Dim type As Integer
                Dim payload = ReadMessage(type)
                If payload Is Nothing Then Exit Do
                If type = PKT_ATTENTION Then
                    Threading.Volatile.Write(attention, True)
                    Dim r = runner
                    If r IsNot Nothing Then r.Cancel()
                End If
                queue.Add((type, payload))
            Loop
        Catch ex As Exception
        Finally
            queue.CompleteAdding()
        End Try
    End Sub

    Public Sub Run()
        Try
            Dim reader As New Threading.Thread(AddressOf ReadLoop) With {.IsBackground = True}
            reader.Start()
            For Each item In queue.GetConsumingEnumerable()
                Dim type = item.Item1
                Dim payload = item.Item2
                Select Case type
                    Case PKT_PRELOGIN
                        Prelogin()
                    Case PKT_LOGIN7
                        If Not Login(payload) Then Exit For
                    Case PKT_BATCH
                        Batch(payload)
                    Case PKT_RPC
                        Rpc(payload)
                    Case PKT_TM
                        TransactionManager(payload)
                    Case PKT_ATTENTION
                        Threading.Volatile.Write(attention, False)
                        Dim o As New TdsBuf()
                        Tds.WriteDone(o, Tds.TOKEN_DONE, Tds.DONE_ATTN, 0, 0)
                        Send(o.ToArray())
                    Case Else
                        Dim o As New TdsBuf()
                        Tds.WriteError(o, 50000, 20, "TDS packet type 0x" & type.ToString("X2") & " is not supported by this stand-in.")
                        Tds.WriteDone(o, Tds.TOKEN_DONE, Tds.DONE_ERROR, 0, 0)
                        Send(o.ToArray())
                End Select
            Next
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.WriteLine("session " & spid & " ended: " & ex.ToString())
        Finally
            If runner IsNot Nothing Then runner.Conn.Dispose()
            client.Close()
            If verbose Then Console.WriteLine("session " & spid & " closed")
        End Try
    End Sub

    ' ---- packets ----

    Private Sub ReadFully(buf As Byte(), count As Integer)
        Dim got As Integer = 0
        While got < count
            Dim n = stream.Read(buf, got, count - got)
            If n <= 0 Then Throw New EndOfStreamException()
            got += n
        End While
    End Sub

    ''' <summary>Reads one message (packets up to EOM); Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim header(7) As Byte
        Do
            Try
                ReadFully(header, 8)
            Catch ex As EndOfStreamException
                Return Nothing
            End Try
            type = header(0)
            Dim len As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim body(len - 9) As Byte
            ReadFully(body, len - 8)
            ms.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Sends the answer to a request, unless an attention came for it.</summary>
    Private Sub Reply(o As TdsBuf)
        If Threading.Volatile.Read(attention) Then Return
        Send(o.ToArray())
    End Sub

    Private Sub Send(data As Byte(), Optional type As Integer = PKT_REPLY)
        Dim max As Integer = packetSize - 8
        Dim pos As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = CByte(type)
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            pkt(4) = CByte(spid >> 8) : pkt(5) = CByte(spid And &HFF)
            pkt(6) = CByte(id And &HFF) : pkt(7) = 0
            Array.Copy(data, pos, pkt, 8, n)
            stream.Write(pkt, 0, pkt.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---- login ----

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION (= not supported), INSTOPT, THREADID, MARS
        Dim opts As New List(Of (Integer, Byte())) From {
            (0, New Byte() {15, 0, &H7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (3, Array.Empty(Of Byte)()), (4, New Byte() {0})}
        Dim o As New TdsBuf()
        Dim offset As Integer = opts.Count * 5 + 1
        For Each opt In opts
            o.B(opt.Item1)
            o.B(offset >> 8) : o.B(offset)
            o.B(opt.Item2.Length >> 8) : o.B(opt.Item2.Length)
            offset += opt.Item2.Length
        Next
        o.B(&HFF)
        For Each opt In opts
            o.Bytes(opt.Item2)
        Next
        Send(o.ToArray())
    End Sub

    Private Function LoginString(p As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(p, at)
        Dim len = BitConverter.ToUInt16(p, at + 2)
        Return Text.Encoding.Unicode.GetString(p, off, len * 2)
    End Function

    Private Function Login(p As Byte()) As Boolean
        Dim requested = BitConverter.ToInt32(p, 8)
        Dim flags3 = p(27)
        Dim user = LoginString(p, 40)
        ' The password is sent with each byte's nibbles swapped and XORed with 0xA5.
        Dim poff = BitConverter.ToUInt16(p, 44)
        Dim plen = BitConverter.ToUInt16(p, 46)
        Dim pw(plen * 2 - 1) As Byte
        For k = 0 To pw.Length - 1
            Dim b = p(poff + k) Xor &HA5
            pw(k) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim password = Text.Encoding.Unicode.GetString(pw)
        Dim database = LoginString(p, 68)
        ' The requested database is accepted here without any check, whereas SQL Server fails the
        ' login with error 4060 when the database cannot be opened.
        If database <> "" Then catalog = database
        Dim o As New TdsBuf()
        Try
            ' Credentials are passed straight to MariaDB here, unlike SQL Server, which checks
            ' them against its own logins.
            runner = New Runner(Runner.Open(mariaDb, user, password)) With {.Verbose = verbose}
        Catch ex As MySqlException
            Console.WriteLine("login failed for " & user & ": " & ex.Message)
            Tds.WriteError(o, 18456, 14, "Login failed for user '" & user & "'.")
            Tds.WriteDone(o, Tds.TOKEN_DONE, Tds.DONE_ERROR, 0, 0)
            Send(o.ToArray())
            Return False
        End Try
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        Tds.WriteEnvString(o, 1, catalog, "master")
        Tds.WriteError(o, 5701, 0, "Changed database context to '" & catalog & "'.", True)
        Tds.WriteEnvBytes(o, 7, Tds.Collation, Array.Empty(Of Byte)())
        Tds.WriteEnvString(o, 2, "us_english", "")
        Tds.WriteEnvString(o, 4, packetSize.ToString(), "4096")
        Dim ack As New TdsBuf()
        ack.B(1) : ack.B(&H74) : ack.B(0) : ack.B(0) : ack.B(4)
        ack.BVarChar("Microsoft SQL Server")
        ack.B(15) : ack.B(0) : ack.B(&H7) : ack.B(&HD0)
        Dim a = ack.ToArray()
        o.B(&HAD) : o.U16(a.Length) : o.Bytes(a)
        ' This stub acknowledges no feature extension and sends only the terminator, whereas SQL
        ' Server lists in FEATUREEXTACK the requested features it supports.
        If (flags3 And &H10) <> 0 Then o.B(&HAE) : o.B(&HFF)
        Tds.WriteDone(o, Tds.TOKEN_DONE, 0, 0, 0)
        Send(o.ToArray())
        If verbose Then Console.WriteLine("session " & spid & " login " & user & " catalog " & catalog)
        Return True
    End Function

    ' ---- requests ----

    ''' <summary>Skips ALL_HEADERS (transaction descriptor, outstanding requests).</summary>
    Private Function SkipHeaders(p As Byte()) As Integer
        If p.Length >= 4 Then
            Dim total = BitConverter.ToInt32(p, 0)
            If total >= 4 AndAlso total <= p.Length AndAlso total < 4096 Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(p As Byte())
        Dim at = SkipHeaders(p)
        Dim sql = Text.Encoding.Unicode.GetString(p, at, p.Length - at)
        If verbose Then Console.WriteLine("session " & spid & " batch: " & sql.Replace(vbCr, " ").Replace(vbLf, " "))
        Dim o As New TdsBuf()
        runner.Run(o, sql, Nothing, False)
        Reply(o)
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New TdsReader(p, SkipHeaders(p))
        Dim o As New TdsBuf()
        Dim nameLen = r.U16()
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim procId = r.U16()
            procName = If(procId = 10, "sp_executesql", "procid " & procId)
        Else
            procName = r.Uni(nameLen)
        End If
        r.U16() ' option flags
        Dim ok As Boolean = False
        Try
            ' Only sp_executesql runs in this stub. Every other procedure gets error 2812,
            ' including system procedures such as sp_prepexec that SQL Server provides.
            If Not procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso Not procName.EndsWith(".sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("Could not find stored procedure '" & procName & "'.")
            End If
            Dim stmt As String = Nothing
            Dim index As Integer = 0
            Dim params As New List(Of KeyValuePair(Of String, Object))
            While Not r.AtEnd
                If r.Data(r.Pos) = &H80 OrElse r.Data(r.Pos) = &HFF Then Exit While
                Dim name = r.BVarChar()
                ' Status flags are skipped, so output parameters get no RETURNVALUE token as they
                ' would from SQL Server. The declaration string at index 1 is never checked
                ' against the values.
                r.B() ' status flags
                Dim value = Tds.ReadParamValue(r)
                If index = 0 Then
                    stmt = Convert.ToString(value)
                ElseIf index > 1 Then
                    params.Add(New KeyValuePair(Of String, Object)(name, value))
                End If
                index += 1
            End While
            If verbose Then Console.WriteLine("session " & spid & " rpc: " & If(stmt, "").Replace(vbCr, " ").Replace(vbLf, " ") & " | " & String.Join(", ", params.Select(Function(kv) kv.Key & "=" & If(TypeOf kv.Value Is DBNull, "NULL", Convert.ToString(kv.Value)))))
            ok = runner.Run(o, If(stmt, ""), params, True)
        Catch ex As InvalidOperationException
            Tds.WriteError(o, 2812, 16, ex.Message)
        Catch ex As NotSupportedException
            Tds.WriteError(o, 50000, 16, ex.Message)
        End Try
        ' The return status is 0 here even when the statement failed, whereas sp_executesql in SQL
        ' Server returns a nonzero code on failure.
        o.B(&H79) : o.I32(0) ' RETURNSTATUS
        Tds.WriteDone(o, Tds.TOKEN_DONEPROC, If(ok, 0, Tds.DONE_ERROR), &HE0, 0)
        Reply(o)
    End Sub

    Private Sub TransactionManager(p As Byte())
        Dim r As New TdsReader(p, SkipHeaders(p))
        Dim request = r.U16()
        Dim o As New TdsBuf()
        Try
            Select Case request
                Case 5 ' TM_BEGIN_XACT
                    If runner.TranId <> 0 Then runner.EndTran(New TdsBuf(), True)
                    runner.BeginTran(o)
                Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                    runner.EndTran(o, request = 7)
                ' Savepoint requests (TM_SAVE_XACT) also land here and are refused, whereas SQL
                ' Server honours them.
                Case Else
                    Throw New NotSupportedException("Distributed transactions are not supported by this stand-in (TM request " & request & ").")
            End Select
            Tds.WriteDone(o, Tds.TOKEN_DONE, 0, 0, 0)
        Catch ex As Exception
            Tds.WriteError(o, 50000, 16, ex.Message)
            Tds.WriteDone(o, Tds.TOKEN_DONE, Tds.DONE_ERROR, 0, 0)
        End Try
        If verbose Then Console.WriteLine("session " & spid & " tm request " & request)
        Reply(o)
    End Sub
End Class
