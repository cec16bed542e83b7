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

Friend Class Stmt
    Public Sql As String = ""
    ''' <summary>TDS CurCmd of the DONE token without a result set: 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE, 0 = no row count.</summary>
    Public CurCmd As Integer
End Class

Friend Module TSql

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
            ElseIf c = "["c Then
                i = sql.IndexOf("]"c, i) + 1
                r.Add(New Tok(TokKind.Ident, sql.Substring(st, i - st), sql.Substring(st + 1, i - st - 2)))
            ElseIf Char.IsDigit(c) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                r.Add(New Tok(TokKind.Number, sql.Substring(st, i - st)))
            ElseIf IsWordChar(c) Then
                While i < n AndAlso (IsWordChar(sql(i)) OrElse Char.IsDigit(sql(i)) OrElse sql(i) = "$"c)
                    i += 1
                End While
                r.Add(New Tok(TokKind.Word, sql.Substring(st, i - st)))
            Else
                i += 1
                r.Add(New Tok(TokKind.Symbol, sql.Substring(st, 1)))
            End If
        End While
        Return r
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse (AscW(c) > 127 AndAlso Not Char.IsWhiteSpace(c) AndAlso Not Char.IsPunctuation(c) AndAlso Not Char.IsSymbol(c))
    End Function

    ''' <summary>
    ''' Splits a batch into statements (at ';' and, as T-SQL allows, where an INSERT begins without one)
    ''' and rewrites each for MariaDB.
    ''' </summary>
    Public Function Translate(sql As String) As List(Of Stmt)
        Dim result As New List(Of Stmt)
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For Each t In Tokenize(sql)
            ' Statement breaks come only from ';' or a top-level INSERT. SQL Server finds them
            ' from its grammar, so here any other statement that follows without ';' stays joined
            ' to the one before.
            If depth = 0 AndAlso (t.IsSym(";") OrElse t.IsWord("INSERT")) Then
                AddStmt(result, cur)
                cur = New List(Of Tok)
                If t.IsSym(";") Then Continue For
            End If
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth = Math.Max(0, depth - 1)
            cur.Add(t)
        Next
        AddStmt(result, cur)
        Return result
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
            Case "INSERT" : s.CurCmd = &HC3
            Case "DELETE" : s.CurCmd = &HC4
            Case "UPDATE" : s.CurCmd = &HC5
            Case "CREATE"
                If w2 = "SCHEMA" Then
                    ' IF NOT EXISTS makes a repeated CREATE SCHEMA a no-op here, whereas SQL
                    ' Server fails with an object-exists error.
                    s.Sql = "CREATE DATABASE IF NOT EXISTS " & Quote(sig(2).Value) & " CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
                    Return s
                End If
                If w2 = "TABLE" Then toks = CreateTable(toks)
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
                    Else
                        sb.Append(t.Text)
                    End If
                Case TokKind.Word
                    Dim u As String = t.Text.ToUpperInvariant()
                    Dim callNext As Boolean = nextTok IsNot Nothing AndAlso nextTok.IsSym("(")
                    ' Only TOP followed by a single token right after SELECT becomes LIMIT. TOP
                    ' (n), TOP n PERCENT and WITH TIES, which SQL Server accepts, are not handled.
                    If u = "TOP" AndAlso prev IsNot Nothing AndAlso prev.IsWord("SELECT") AndAlso nextTok IsNot Nothing Then
                        limits(depth) = nextTok.Text
                        i = nx + 1
                        prev = t
                        Continue While
                    ElseIf u = "ISNULL" AndAlso callNext Then
                        sb.Append("IFNULL")
                    ElseIf u = "GETDATE" AndAlso callNext Then
                        sb.Append("NOW(3)")
                        i = MatchParen(toks, nx) + 1
                        prev = t
                        Continue While
                    ElseIf u = "SCOPE_IDENTITY" AndAlso callNext Then
                        ' After a multi-row insert, LAST_INSERT_ID gives the first generated
                        ' value, whereas SCOPE_IDENTITY gives the last.
                        sb.Append("LAST_INSERT_ID")
                    ElseIf u = "CONCAT" AndAlso callNext Then
                        ' SQL Server's CONCAT takes NULL as ''; MariaDB's CONCAT_WS('', ...) skips NULLs the same way.
                        sb.Append("CONCAT_WS('', ")
                        sb.Append(Rewrite(toks.GetRange(nx + 1, MatchParen(toks, nx) - nx - 1)))
                        sb.Append(")")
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

    ' ---- DDL ----

    ''' <summary>T-SQL column type to MariaDB column type (int, smallint, decimal and varchar are the same in both).</summary>
    Private Function MapType(name As String) As String
        Select Case name.ToLowerInvariant()
            Case "bit" : Return "TINYINT(1)"
            Case "tinyint" : Return "TINYINT UNSIGNED"
            Case "datetime" : Return "DATETIME(3)"
            Case "nchar" : Return "CHAR"
            Case "nvarchar" : Return "VARCHAR"
        End Select
        Return name
    End Function

    Private Function W(text As String) As Tok
        Return New Tok(TokKind.Word, text)
    End Function

    ''' <summary>CREATE TABLE: the type (second word) of each column as MariaDB's, IDENTITY(1,1) as AUTO_INCREMENT.</summary>
    Private Function CreateTable(toks As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim depth As Integer = 0
        Dim nth As Integer = 0
        Dim k As Integer = 0
        While k < toks.Count
            Dim t = toks(k)
            If t.IsWord("IDENTITY") Then
                out.Add(W("AUTO_INCREMENT"))
                ' The seed and increment of IDENTITY are dropped, so numbering follows
                ' AUTO_INCREMENT's defaults instead of the values SQL Server would honour.
                k = MatchParen(toks, k + 1) + 1
                Continue While
            End If
            If t.Kind <> TokKind.Space Then nth += 1
            out.Add(If(depth = 1 AndAlso nth = 2, W(MapType(t.Value)), t))
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 1 AndAlso (t.IsSym("(") OrElse t.IsSym(",")) Then nth = 0
            k += 1
        End While
        out.Add(W(" ENGINE=InnoDB DEFAULT CHARSET=utf8mb4"))
        Return out
    End Function

End Module
