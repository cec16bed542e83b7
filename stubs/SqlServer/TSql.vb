' Stand-in for Microsoft SQL Server (TDS front end to MariaDB).
' TSql: splits a T-SQL batch into statements and rewrites each into MariaDB's dialect
' (only what the program's own SQL and its schema file use).
Imports System.Text

Friend Enum TokKind
    Space
    Word
    Number
    Str
    Ident
    Symbol
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Value As String

    Public Sub New(kind As TokKind, text As String, Optional value As String = Nothing)
        Me.Kind = kind
        Me.Text = text
        Me.Value = If(value, text)
    End Sub

    Public Function IsWord(w As String) As Boolean
        Return Kind = TokKind.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Symbol AndAlso Text = s
    End Function

    ''' <summary>Name of a word or quoted identifier, upper case (for keyword tests).</summary>
    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word OrElse Kind = TokKind.Ident, Value.ToUpperInvariant(), "")
        End Get
    End Property
End Class

Friend Enum StmtKind
    Query
    NoOp
    NoCount
    BeginTran
    CommitTran
    RollbackTran
    Use
End Enum

Friend Class Stmt
    Public Kind As StmtKind = StmtKind.Query
    Public Sql As String = ""
    Public Flag As Boolean
    ''' <summary>TDS CurCmd of the DONE token: 0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE, 0 = no row count.</summary>
    Public CurCmd As Integer
End Class

Friend Module TSql

    ' SET options of SQL Server sessions that MariaDB has no use for.
    Private ReadOnly IgnoredSet As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "ANSI_NULLS", "QUOTED_IDENTIFIER", "ANSI_PADDING", "ANSI_WARNINGS", "ARITHABORT", "XACT_ABORT",
        "NO_BROWSETABLE", "FMTONLY", "DATEFORMAT", "DATEFIRST", "LANGUAGE", "TEXTSIZE", "CONCAT_NULL_YIELDS_NULL",
        "NUMERIC_ROUNDABORT", "IMPLICIT_TRANSACTIONS", "LOCK_TIMEOUT", "DEADLOCK_PRIORITY", "ANSI_NULL_DFLT_ON",
        "ANSI_NULL_DFLT_OFF", "ANSI_DEFAULTS", "CURSOR_CLOSE_ON_COMMIT", "IDENTITY_INSERT", "STATISTICS", "SHOWPLAN_ALL",
        "SHOWPLAN_TEXT", "SHOWPLAN_XML", "ROWCOUNT", "NOEXEC", "PARSEONLY", "CONTEXT_INFO"}

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim st As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i))
                    i += 1
                End While
                r.Add(New Tok(TokKind.Space, sql.Substring(st, i - st)))
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ControlChars.Lf
                    i += 1
                End While
                r.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth As Integer = 0
                Do
                    If i + 1 < n AndAlso sql(i) = "/"c AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf i + 1 < n AndAlso sql(i) = "*"c AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While depth > 0 AndAlso i < n
                r.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim body As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            body.Append("''") : i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    body.Append(sql(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok(TokKind.Str, sql.Substring(st, Math.Min(i, n) - st), body.ToString()))
            ElseIf c = "["c OrElse c = """"c OrElse c = "`"c Then
                Dim close As Char = If(c = "["c, "]"c, c)
                Dim body As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then
                            body.Append(close) : i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    body.Append(sql(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok(TokKind.Ident, sql.Substring(st, Math.Min(i, n) - st), body.ToString()))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                If c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(sql(i))
                        i += 1
                    End While
                Else
                    While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                        i += 1
                    End While
                    If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                        Dim j As Integer = i + 1
                        If j < n AndAlso (sql(j) = "+"c OrElse sql(j) = "-"c) Then j += 1
                        If j < n AndAlso Char.IsDigit(sql(j)) Then
                            i = j
                            While i < n AndAlso Char.IsDigit(sql(i))
                                i += 1
                            End While
                        End If
                    End If
                End If
                r.Add(New Tok(TokKind.Number, sql.Substring(st, i - st)))
            ElseIf IsWordChar(c) Then
                While i < n AndAlso (IsWordChar(sql(i)) OrElse Char.IsDigit(sql(i)) OrElse sql(i) = "$"c)
                    i += 1
                End While
                r.Add(New Tok(TokKind.Word, sql.Substring(st, i - st)))
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" Then
                    i += 2
                Else
                    i += 1
                End If
                r.Add(New Tok(TokKind.Symbol, sql.Substring(st, i - st)))
            End If
        End While
        Return r
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse (AscW(c) > 127 AndAlso Not Char.IsWhiteSpace(c) AndAlso Not Char.IsPunctuation(c) AndAlso Not Char.IsSymbol(c))
    End Function

    ''' <summary>
    ''' Splits a batch into statements (at ';' and, as T-SQL allows, where a new statement begins without one)
    ''' and rewrites each for MariaDB.
    ''' </summary>
    Public Function Translate(sql As String) As List(Of Stmt)
        Dim result As New List(Of Stmt)
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        Dim first As String = ""
        Dim prev As Tok = Nothing
        Dim sawValues As Boolean = False
        For Each t In Tokenize(sql)
            Dim split As Boolean = t.IsSym(";") AndAlso depth = 0
            If Not split AndAlso t.Kind = TokKind.Word AndAlso depth = 0 AndAlso first <> "" Then
                split = StartsStatement(t.Upper, first, prev, sawValues)
            End If
            If split Then
                AddStmt(result, cur)
                cur = New List(Of Tok)
                first = "" : prev = Nothing : sawValues = False
                If t.IsSym(";") Then Continue For
            End If
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth = Math.Max(0, depth - 1)
            If t.Kind <> TokKind.Space Then
                If first = "" Then first = t.Upper
                If depth = 0 AndAlso t.IsWord("VALUES") Then sawValues = True
                prev = t
            End If
            cur.Add(t)
        Next
        AddStmt(result, cur)
        Return result
    End Function

    ''' <summary>Whether word w (at depth 0) begins a new statement after one that began with first.</summary>
    Private Function StartsStatement(w As String, first As String, prev As Tok, sawValues As Boolean) As Boolean
        If prev Is Nothing OrElse prev.IsSym(".") OrElse prev.IsWord("ON") Then Return False
        Select Case w
            Case "CREATE", "ALTER", "INSERT", "GO", "PRINT", "DECLARE", "EXEC", "EXECUTE", "USE", "TRUNCATE", "BEGIN", "COMMIT", "ROLLBACK", "SAVE"
                Return True
            Case "DROP"
                Return first <> "ALTER"
            Case "DELETE", "UPDATE"
                Return True
            Case "SET"
                Return first <> "UPDATE" AndAlso first <> "ALTER" AndAlso Not prev.IsWord("DELETE") AndAlso Not prev.IsWord("UPDATE")
            Case "SELECT"
                Select Case first
                    Case "INSERT" : Return sawValues
                    Case "WITH" : Return False
                    Case "CREATE" : Return Not prev.IsWord("AS")
                    Case "SELECT"
                        Return Not (prev.IsWord("UNION") OrElse prev.IsWord("ALL") OrElse prev.IsWord("EXCEPT") OrElse prev.IsWord("INTERSECT"))
                End Select
                Return True
        End Select
        Return False
    End Function

    Private Sub AddStmt(result As List(Of Stmt), toks As List(Of Tok))
        Dim sig = toks.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        If sig.Count = 0 Then Return
        result.Add(RewriteStatement(toks, sig))
    End Sub

    Private Function RewriteStatement(toks As List(Of Tok), sig As List(Of Tok)) As Stmt
        Dim s As New Stmt()
        Dim w1 As String = sig(0).Upper
        Dim w2 As String = If(sig.Count > 1, sig(1).Upper, "")
        Select Case w1
            Case "SELECT", "WITH" : s.CurCmd = &HC1
            Case "INSERT" : s.CurCmd = &HC3
            Case "DELETE" : s.CurCmd = &HC4
            Case "UPDATE" : s.CurCmd = &HC5
        End Select
        Select Case w1
            Case "SET"
                If w2 = "NOCOUNT" Then
                    s.Kind = StmtKind.NoCount
                    s.Flag = sig.Count > 2 AndAlso sig(2).Upper = "ON"
                    Return s
                End If
                If IgnoredSet.Contains(w2) Then
                    s.Kind = StmtKind.NoOp
                    Return s
                End If
            Case "BEGIN"
                If w2 = "TRAN" OrElse w2 = "TRANSACTION" Then
                    s.Kind = StmtKind.BeginTran
                    Return s
                End If
            Case "COMMIT"
                s.Kind = StmtKind.CommitTran
                Return s
            Case "ROLLBACK"
                If sig.Count > 2 AndAlso (w2 = "TRAN" OrElse w2 = "TRANSACTION") Then
                    s.Sql = "ROLLBACK TO SAVEPOINT " & Quote(sig(2).Value)
                    Return s
                End If
                s.Kind = StmtKind.RollbackTran
                Return s
            Case "SAVE"
                s.Sql = "SAVEPOINT " & Quote(sig(sig.Count - 1).Value)
                Return s
            Case "PRINT", "GO"
                s.Kind = StmtKind.NoOp
                Return s
            Case "USE"
                ' The catalog of the connection string (e.g. ralbeto_db) is accepted as is; the tables live
                ' in the MariaDB database named by their schema.
                s.Kind = StmtKind.Use
                s.Sql = sig(1).Value
                Return s
            Case "CREATE", "DROP"
                If w2 = "SCHEMA" Then
                    s.Sql = If(w1 = "CREATE", "CREATE DATABASE IF NOT EXISTS " & Quote(sig(2).Value) & " CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci",
                                               "DROP DATABASE " & Quote(sig(sig.Count - 1).Value))
                    Return s
                End If
                If w1 = "CREATE" AndAlso w2 = "TABLE" Then
                    toks = CreateTable(toks)
                ElseIf w1 = "CREATE" AndAlso (w2 = "INDEX" OrElse w2 = "UNIQUE" OrElse w2 = "CLUSTERED" OrElse w2 = "NONCLUSTERED") Then
                    toks = CreateIndex(toks)
                End If
            Case "ALTER"
                If w2 = "TABLE" Then toks = AlterTable(toks)
        End Select
        s.Sql = Rewrite(toks)
        Return s
    End Function

    Private Function Quote(name As String) As String
        Return "`" & name.Replace("`", "``") & "`"
    End Function

    ''' <summary>Index of the next non-space token at or after i (or -1).</summary>
    Private Function NextSig(toks As List(Of Tok), i As Integer) As Integer
        While i < toks.Count
            If toks(i).Kind <> TokKind.Space Then Return i
            i += 1
        End While
        Return -1
    End Function

    ''' <summary>Index of the ')' that closes the '(' at index open.</summary>
    Private Function MatchParen(toks As List(Of Tok), open As Integer) As Integer
        Dim depth As Integer = 0
        For i = open To toks.Count - 1
            If toks(i).IsSym("(") Then depth += 1
            If toks(i).IsSym(")") Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Return toks.Count - 1
    End Function

    ''' <summary>Token rewrite common to all statements: quoting, literals, functions, TOP.</summary>
    Public Function Rewrite(toks As List(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim depth As Integer = 0
        Dim limits As New Dictionary(Of Integer, String)
        Dim prev As Tok = Nothing
        Dim i As Integer = 0
        While i < toks.Count
            Dim t = toks(i)
            Dim nx As Integer = NextSig(toks, i + 1)
            Dim nextTok As Tok = If(nx >= 0, toks(nx), Nothing)
            Select Case t.Kind
                Case TokKind.Str
                    sb.Append("'"c).Append(t.Value.Replace("\", "\\")).Append("'"c)
                Case TokKind.Ident
                    sb.Append(Quote(t.Value))
                Case TokKind.Symbol
                    If t.Text = "(" Then
                        depth += 1
                        sb.Append("(")
                    ElseIf t.Text = ")" Then
                        If limits.ContainsKey(depth) Then
                            sb.Append(" LIMIT ").Append(limits(depth))
                            limits.Remove(depth)
                        End If
                        depth -= 1
                        sb.Append(")")
                    ElseIf t.Text = "!<" Then
                        sb.Append(">=")
                    ElseIf t.Text = "!>" Then
                        sb.Append("<=")
                    Else
                        sb.Append(t.Text)
                    End If
                Case TokKind.Word
                    Dim u As String = t.Text.ToUpperInvariant()
                    Dim callNext As Boolean = nextTok IsNot Nothing AndAlso nextTok.IsSym("(")
                    If u = "TOP" AndAlso prev IsNot Nothing AndAlso (prev.IsWord("SELECT") OrElse prev.IsWord("DISTINCT") OrElse prev.IsWord("ALL") OrElse prev.IsWord("DELETE") OrElse prev.IsWord("UPDATE")) AndAlso nextTok IsNot Nothing Then
                        Dim lim As String
                        If nextTok.IsSym("(") Then
                            Dim close = MatchParen(toks, nx)
                            lim = Rewrite(toks.GetRange(nx + 1, close - nx - 1)).Trim()
                            i = close + 1
                        Else
                            lim = nextTok.Text
                            i = nx + 1
                        End If
                        limits(depth) = lim
                        prev = t
                        Continue While
                    ElseIf u = "ISNULL" AndAlso callNext Then
                        sb.Append("IFNULL")
                    ElseIf (u = "GETDATE" OrElse u = "SYSDATETIME" OrElse u = "CURRENT_TIMESTAMP") AndAlso callNext Then
                        Dim close = MatchParen(toks, nx)
                        sb.Append(If(u = "SYSDATETIME", "NOW(6)", "NOW(3)"))
                        i = close + 1
                        prev = t
                        Continue While
                    ElseIf u = "SCOPE_IDENTITY" OrElse u = "@@IDENTITY" Then
                        sb.Append("LAST_INSERT_ID()")
                        If callNext Then
                            i = MatchParen(toks, nx) + 1
                            prev = t
                            Continue While
                        End If
                    ElseIf u = "@@ROWCOUNT" Then
                        sb.Append("ROW_COUNT()")
                    ElseIf u = "CONCAT" AndAlso callNext Then
                        ' SQL Server's CONCAT takes NULL as ''; MariaDB's CONCAT_WS('', ...) skips NULLs the same way.
                        sb.Append("CONCAT_WS('', ")
                        sb.Append(Rewrite(toks.GetRange(nx + 1, MatchParen(toks, nx) - nx - 1)))
                        sb.Append(")")
                        i = MatchParen(toks, nx) + 1
                        prev = t
                        Continue While
                    ElseIf (u = "CAST" OrElse u = "CONVERT") AndAlso callNext Then
                        sb.Append(CastCall(toks, nx, u = "CONVERT"))
                        i = MatchParen(toks, nx) + 1
                        prev = t
                        Continue While
                    ElseIf u = "LEN" AndAlso callNext Then
                        sb.Append("CHAR_LENGTH")
                    ElseIf u = "DATALENGTH" AndAlso callNext Then
                        sb.Append("LENGTH")
                    ElseIf u = "WITH" AndAlso callNext AndAlso IsTableHint(toks, nx) Then
                        i = MatchParen(toks, nx) + 1
                        prev = t
                        Continue While
                    Else
                        sb.Append(t.Text)
                    End If
                Case Else
                    sb.Append(t.Text)
            End Select
            If t.Kind <> TokKind.Space Then prev = t
            i += 1
        End While
        If limits.ContainsKey(0) Then sb.Append(" LIMIT ").Append(limits(0))
        Return sb.ToString()
    End Function

    ''' <summary>CAST(expr AS type) / CONVERT(type, expr[, style]) as MariaDB's CAST with a type it knows.</summary>
    Private Function CastCall(toks As List(Of Tok), open As Integer, isConvert As Boolean) As String
        Dim close = MatchParen(toks, open)
        Dim items = SplitItems(toks, open + 1, close)
        Dim expr As List(Of Tok)
        Dim typeToks As List(Of Tok)
        If isConvert Then
            If items.Count < 2 Then Return "CONVERT(" & Rewrite(toks.GetRange(open + 1, close - open - 1)) & ")"
            typeToks = items(0)
            expr = items(1)
        Else
            Dim inner = toks.GetRange(open + 1, close - open - 1)
            Dim depth As Integer = 0
            Dim asAt As Integer = -1
            For k = 0 To inner.Count - 1
                If inner(k).IsSym("(") Then depth += 1
                If inner(k).IsSym(")") Then depth -= 1
                If depth = 0 AndAlso inner(k).IsWord("AS") Then asAt = k
            Next
            If asAt < 0 Then Return "CAST(" & Rewrite(inner) & ")"
            expr = inner.GetRange(0, asAt)
            typeToks = inner.GetRange(asAt + 1, inner.Count - asAt - 1)
        End If
        Dim sig = typeToks.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        If sig.Count = 0 Then Return "CAST(" & Rewrite(expr) & ")"
        Dim args As String = ""
        If sig.Count > 2 AndAlso sig(1).IsSym("(") Then
            args = String.Join("", sig.GetRange(2, MatchParen(sig, 1) - 2).Select(Function(t) t.Text)).Trim()
        End If
        Dim n As Integer = 0
        Integer.TryParse(args, n)
        Dim target As String
        Select Case sig(0).Value.ToLowerInvariant()
            Case "int", "integer", "bigint", "smallint", "tinyint" : target = "SIGNED"
            Case "bit" : target = "UNSIGNED"
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname"
                target = If(n > 0, "CHAR(" & n & ")", If(args = "", "CHAR(30)", "CHAR"))
            Case "datetime" : target = "DATETIME(3)"
            Case "datetime2", "datetimeoffset" : target = "DATETIME(6)"
            Case "smalldatetime" : target = "DATETIME"
            Case "date" : target = "DATE"
            Case "time" : target = "TIME(6)"
            Case "decimal", "numeric" : target = "DECIMAL(" & If(args = "", "18,0", args) & ")"
            Case "money" : target = "DECIMAL(19,4)"
            Case "smallmoney" : target = "DECIMAL(10,4)"
            Case "float" : target = "DOUBLE"
            Case "real" : target = "FLOAT"
            Case Else : target = Rewrite(typeToks).Trim()
        End Select
        Return "CAST(" & Rewrite(expr) & " AS " & target & ")"
    End Function

    Private Function IsTableHint(toks As List(Of Tok), open As Integer) As Boolean
        Dim j = NextSig(toks, open + 1)
        If j < 0 Then Return False
        Select Case toks(j).Upper
            Case "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READUNCOMMITTED", "READCOMMITTED", "TABLOCK", "TABLOCKX", "PAGLOCK", "XLOCK", "READPAST"
                Return True
        End Select
        Return False
    End Function

    ' ---- DDL ----

    ''' <summary>T-SQL column type to MariaDB column type.</summary>
    Public Function MapType(name As String, args As String) As String
        Dim a As String = If(args, "").Trim()
        Dim isMax As Boolean = a.Equals("max", StringComparison.OrdinalIgnoreCase)
        Dim n As Integer = 0
        Integer.TryParse(a.Split(","c)(0).Trim(), n)
        Select Case name.ToLowerInvariant()
            Case "bit" : Return "TINYINT(1)"
            Case "tinyint" : Return "TINYINT UNSIGNED"
            Case "smallint" : Return "SMALLINT"
            Case "int", "integer" : Return "INT"
            Case "bigint" : Return "BIGINT"
            Case "decimal", "numeric", "dec" : Return "DECIMAL(" & If(a = "", "18,0", a) & ")"
            Case "money" : Return "DECIMAL(19,4)"
            Case "smallmoney" : Return "DECIMAL(10,4)"
            Case "float" : Return If(n > 0 AndAlso n <= 24, "FLOAT", "DOUBLE")
            Case "real" : Return "FLOAT"
            Case "datetime" : Return "DATETIME(3)"
            Case "datetime2" : Return "DATETIME(" & If(a = "", 6, Math.Min(n, 6)) & ")"
            Case "smalldatetime" : Return "DATETIME"
            Case "date" : Return "DATE"
            Case "time" : Return "TIME(" & If(a = "", 6, Math.Min(n, 6)) & ")"
            Case "datetimeoffset" : Return "DATETIME(6)"
            Case "char", "nchar" : Return If(n > 255, "VARCHAR(" & n & ")", "CHAR(" & If(a = "", 1, n) & ")")
            Case "varchar", "nvarchar" : Return If(isMax, "LONGTEXT", "VARCHAR(" & If(a = "", 1, n) & ")")
            Case "text", "ntext", "xml", "sysname" : Return If(name.ToLowerInvariant() = "sysname", "VARCHAR(128)", "LONGTEXT")
            Case "binary" : Return "BINARY(" & If(a = "", 1, n) & ")"
            Case "varbinary" : Return If(isMax, "LONGBLOB", "VARBINARY(" & If(a = "", 1, n) & ")")
            Case "image" : Return "LONGBLOB"
            Case "uniqueidentifier" : Return "CHAR(36)"
            Case "timestamp", "rowversion" : Return "BINARY(8)"
        End Select
        Return name & If(a = "", "", "(" & a & ")")
    End Function

    ''' <summary>Splits tokens [from, until) at commas of depth 0.</summary>
    Private Function SplitItems(toks As List(Of Tok), from As Integer, until As Integer) As List(Of List(Of Tok))
        Dim items As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For i = from To until - 1
            Dim t = toks(i)
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t.IsSym(",") Then
                items.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        items.Add(cur)
        Return items
    End Function

    Private Function W(text As String) As Tok
        Return New Tok(TokKind.Word, text)
    End Function

    ''' <summary>Rewrites "name type [(args)] options" of a column definition; returns whether it is an identity column.</summary>
    Private Function ColumnDef(item As List(Of Tok), out As List(Of Tok), ByRef identName As String) As Boolean
        Dim sig = item.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        If sig.Count < 2 Then
            out.AddRange(item)
            Return False
        End If
        out.Add(sig(0))
        out.Add(New Tok(TokKind.Space, " "))
        Dim j As Integer = 1
        Dim typeName As String = sig(1).Value
        j = 2
        Dim args As String = Nothing
        If j < sig.Count AndAlso sig(j).IsSym("(") Then
            Dim close = MatchParen(sig, j)
            args = String.Join("", sig.GetRange(j + 1, close - j - 1).Select(Function(t) t.Text))
            j = close + 1
        End If
        out.Add(W(MapType(typeName, args)))
        Dim isIdent As Boolean = False
        While j < sig.Count
            Dim t = sig(j)
            Dim u = t.Upper
            If u = "IDENTITY" Then
                out.Add(New Tok(TokKind.Space, " "))
                out.Add(W("AUTO_INCREMENT"))
                isIdent = True
                identName = sig(0).Value
                j += 1
                If j < sig.Count AndAlso sig(j).IsSym("(") Then j = MatchParen(sig, j) + 1
                Continue While
            ElseIf u = "CONSTRAINT" AndAlso t.Kind = TokKind.Word AndAlso j + 2 < sig.Count Then
                ' MariaDB takes no constraint names inside a column definition.
                j += 2
                Continue While
            ElseIf u = "COLLATE" Then
                j += 2
                Continue While
            ElseIf u = "ROWGUIDCOL" OrElse u = "SPARSE" OrElse u = "CLUSTERED" OrElse u = "NONCLUSTERED" Then
                j += 1
                Continue While
            End If
            out.Add(New Tok(TokKind.Space, " "))
            out.Add(t)
            j += 1
        End While
        Return isIdent
    End Function

    ''' <summary>PRIMARY KEY / UNIQUE / FOREIGN KEY / CHECK items: drops CLUSTERED, WITH (...) and ON [filegroup].</summary>
    Private Sub ConstraintDef(item As List(Of Tok), out As List(Of Tok))
        Dim sig = item.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        Dim j As Integer = 0
        While j < sig.Count
            Dim t = sig(j)
            Dim u = t.Upper
            If u = "CLUSTERED" OrElse u = "NONCLUSTERED" Then
                j += 1
                Continue While
            ElseIf u = "WITH" AndAlso j + 1 < sig.Count AndAlso sig(j + 1).IsSym("(") Then
                j = MatchParen(sig, j + 1) + 1
                Continue While
            ElseIf u = "ON" AndAlso j + 1 < sig.Count AndAlso Not sig(j + 1).IsWord("DELETE") AndAlso Not sig(j + 1).IsWord("UPDATE") Then
                j += 2
                Continue While
            End If
            out.Add(New Tok(TokKind.Space, " "))
            out.Add(t)
            j += 1
        End While
    End Sub

    Private Function IsConstraintItem(sig As List(Of Tok)) As Boolean
        If sig.Count = 0 Then Return False
        Select Case sig(0).Upper
            Case "CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX", "KEY"
                Return sig(0).Kind = TokKind.Word
        End Select
        Return False
    End Function

    Private Function CreateTable(toks As List(Of Tok)) As List(Of Tok)
        Dim open = toks.FindIndex(Function(t) t.IsSym("("))
        If open < 0 Then Return toks
        Dim close = MatchParen(toks, open)
        Dim out As New List(Of Tok)(toks.GetRange(0, open + 1))
        Dim identCol As String = Nothing
        Dim keyed As Boolean = False
        Dim first As Boolean = True
        For Each item In SplitItems(toks, open + 1, close)
            Dim sig = item.Where(Function(t) t.Kind <> TokKind.Space).ToList()
            If sig.Count = 0 Then Continue For
            If Not first Then out.Add(New Tok(TokKind.Symbol, ","))
            first = False
            out.Add(New Tok(TokKind.Space, " "))
            If IsConstraintItem(sig) Then
                ConstraintDef(item, out)
                If identCol IsNot Nothing Then
                    Dim p = sig.FindIndex(Function(t) t.IsSym("("))
                    Dim q = If(p >= 0, NextSig(sig, p + 1), -1)
                    If q >= 0 AndAlso String.Equals(sig(q).Value, identCol, StringComparison.OrdinalIgnoreCase) AndAlso
                       (sig.Any(Function(t) t.IsWord("PRIMARY")) OrElse sig.Any(Function(t) t.IsWord("UNIQUE"))) Then keyed = True
                End If
            Else
                Dim name As String = Nothing
                If ColumnDef(item, out, name) Then
                    identCol = name
                    If sig.Any(Function(t) t.IsWord("PRIMARY")) OrElse sig.Any(Function(t) t.IsWord("UNIQUE")) Then keyed = True
                End If
            End If
        Next
        ' MariaDB requires an AUTO_INCREMENT column to lead a key; SQL Server does not.
        If identCol IsNot Nothing AndAlso Not keyed Then
            out.Add(W(", KEY (" & Quote(identCol) & ")"))
        End If
        out.Add(New Tok(TokKind.Symbol, ")"))
        out.Add(W(" ENGINE=InnoDB DEFAULT CHARSET=utf8mb4"))
        Return out
    End Function

    Private Function CreateIndex(toks As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim i As Integer = 0
        While i < toks.Count
            Dim t = toks(i)
            If t.IsWord("CLUSTERED") OrElse t.IsWord("NONCLUSTERED") Then
                i += 1
                Continue While
            End If
            If t.IsWord("WITH") Then
                Dim nx = NextSig(toks, i + 1)
                If nx >= 0 AndAlso toks(nx).IsSym("(") Then
                    i = MatchParen(toks, nx) + 1
                    Continue While
                End If
            End If
            ' trailing ON [filegroup] (the first ON names the table)
            If t.IsWord("ON") AndAlso out.Any(Function(o) o.IsWord("ON")) Then Exit While
            out.Add(t)
            i += 1
        End While
        Return out
    End Function

    Private Function AlterTable(toks As List(Of Tok)) As List(Of Tok)
        Dim sig = toks.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        ' ALTER TABLE [schema.]name <action> ...
        Dim a As Integer = 3
        While a + 1 < sig.Count AndAlso sig(a).IsSym(".")
            a += 2
        End While
        If a + 1 >= sig.Count Then Return toks
        Dim action = sig(a).Upper
        Dim out As New List(Of Tok) From {W("ALTER TABLE ")}
        out.AddRange(sig.GetRange(2, a - 2))
        out.Add(New Tok(TokKind.Space, " "))
        If action = "ADD" Then
            Dim rest = sig.GetRange(a + 1, sig.Count - a - 1)
            Dim first = True
            For Each item In SplitItems(rest, 0, rest.Count)
                Dim isig = item.Where(Function(t) t.Kind <> TokKind.Space).ToList()
                If isig.Count = 0 Then Continue For
                If Not first Then out.Add(New Tok(TokKind.Symbol, ","))
                first = False
                out.Add(W(" ADD "))
                If IsConstraintItem(isig) Then
                    ConstraintDef(item, out)
                Else
                    Dim name As String = Nothing
                    If ColumnDef(item, out, name) Then out.Add(W(", ADD KEY (" & Quote(name) & ")"))
                End If
            Next
            Return out
        ElseIf action = "ALTER" AndAlso sig(a + 1).IsWord("COLUMN") AndAlso a + 2 < sig.Count Then
            out.Add(W("MODIFY COLUMN "))
            Dim name As String = Nothing
            ColumnDef(sig.GetRange(a + 2, sig.Count - a - 2), out, name)
            Return out
        End If
        Return toks
    End Function

End Module
