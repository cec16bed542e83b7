Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' 共通ＤＢ・環境ヘルパー
''' </summary>
''' <remarks>
''' Every call opens its own connection on the program's connection string (schema ralbeto) and
''' closes it again. Values always go to the server as parameters.
''' </remarks>
Public Class CSmsdb

#Region "定数"
    ''' <summary>
    ''' This prefix goes on every table name used here and is also the schema filtered in the
    ''' INFORMATION_SCHEMA checks.
    ''' </summary>
    Private Const DB_SCHEMA As String = "ralbeto"
    ''' <summary>
    ''' Age limit in days for LogDelete.
    ''' </summary>
    Private Const LOG_DAYS As Integer = 30              'ログ保存日数
    ''' <summary>
    ''' Lowest major server version for which GetTransOn returns True.
    ''' </summary>
    Private Const SQL_VERSION As Integer = 10           'トランザクションを使えるＳＱＬ Server（2008）
#End Region

#Region "環境"
    ''' <summary>
    ''' 環境変数の取得（未設定は ""）
    ''' </summary>
    Public Shared Function GetEnvironmentVariable(ByVal sName As String) As String
        ' An unset variable becomes "", so callers need no Nothing check.
        Dim sRet As String = Environment.GetEnvironmentVariable(sName)

        If sRet Is Nothing Then sRet = ""
        Return sRet
    End Function

    ''' <summary>
    ''' 古いログの削除
    ''' </summary>
    ''' <param name="iSystem">システムＩＤ（1024＝産廃ＷＥＢ）</param>
    ''' <remarks>Deletes the *.log files of the system's log folder that are older than 30 days.</remarks>
    Public Shared Sub LogDelete(ByVal iSystem As Integer)
        Dim sDir As String

        ' System 1024 cleans the folder CWebUtl.ASP_LOG itself; any other system uses the parent
        ' folder of that path.
        Select Case iSystem
            Case 1024
                sDir = CWebUtl.ASP_LOG
            Case Else
                sDir = Path.GetDirectoryName(CWebUtl.ASP_LOG)
        End Select

        ' Any error, such as a locked file, ends the loop silently, and the files after it are
        ' left in place.
        Try
            If Directory.Exists(sDir) = False Then Exit Sub

            For Each sFile As String In Directory.GetFiles(sDir, "*.log")
                ' The cutoff is midnight 30 days before today, so a file written at any time on
                ' that day or later is kept.
                If File.GetLastWriteTime(sFile) < Now.Date.AddDays(-LOG_DAYS) Then
                    File.Delete(sFile)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "値の変換"
    ''' <summary>
    ''' 日付チェック（年月日のそろった日付のみ True）
    ''' </summary>
    ''' <remarks>Numbers and short texts such as "3-4" are not dates here, although IsDate takes them.</remarks>
    Public Shared Function IsDateEx(ByVal sDate As String) As Boolean
        Dim dt As DateTime

        If sDate Is Nothing Then Return False
        sDate = sDate.Trim
        ' TryParse also accepts numbers and partial texts. The extra check keeps only texts whose
        ' date part, before the first space, splits into exactly three pieces on "/", "-" or ".".
        If DateTime.TryParse(sDate, dt) = False Then Return False

        Dim sDay As String = sDate.Split(" "c)(0)
        Return sDay.Split(New Char() {"/"c, "-"c, "."c}).GetLength(0) = 3
    End Function

    ''' <summary>
    ''' Null を空白に変換
    ''' </summary>
    ''' <param name="oVal">値</param>
    ''' <param name="iMode">1：""　2：0（数値）</param>
    Public Shared Function NullToBlank(ByVal oVal As Object, Optional ByVal iMode As Integer = 1) As Object
        ' Mode 2 also turns blank or whitespace-only text into 0, while mode 1 returns such text
        ' unchanged and maps only Nothing and DBNull to "". For example, NullToBlank("  ", 2)
        ' gives 0, but NullToBlank("  ") gives "  ".
        If oVal Is Nothing OrElse IsDBNull(oVal) OrElse (iMode = 2 AndAlso oVal.ToString.Trim = "") Then
            If iMode = 2 Then
                Return 0
            Else
                Return ""
            End If
        End If
        Return oVal
    End Function
#End Region

#Region "RALBETO_CODE"
    ''' <summary>
    ''' コード値の取得
    ''' </summary>
    ''' <param name="iCode">CODE_ID</param>
    ''' <param name="iNo">CODE_NO</param>
    ''' <param name="iField">1：値（CODE_NAME）　2：値２（CODE_YOBI）　3：コメント（MEMO）</param>
    ''' <returns>"" when the row, the field or the database is missing</returns>
    Public Shared Function GetRalbetoCode(ByVal iCode As Integer, ByVal iNo As Integer, ByVal iField As Integer) As String
        Dim sCol As String

        ' Only these three fixed column names can enter the SQL text. Any other field number
        ' returns "" without touching the database.
        Select Case iField
            Case 1
                sCol = "CODE_NAME"
            Case 2
                sCol = "CODE_YOBI"
            Case 3
                sCol = "MEMO"
            Case Else
                Return ""
        End Select

        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand("SELECT " & sCol & " FROM " & DB_SCHEMA & ".RALBETO_CODE WHERE CODE_ID = @id AND CODE_NO = @no ORDER BY AUTO_NUM", cn)
                cmd.Parameters.AddWithValue("@id", iCode)
                cmd.Parameters.AddWithValue("@no", iNo)
                ' ExecuteScalar gives the first column of the row with the smallest AUTO_NUM. No
                ' row gives Nothing, which NullToBlank turns into "".
                Return NullToBlank(cmd.ExecuteScalar()).ToString
            End Using
        Catch ex As Exception
            ' Connection and query errors also end in "".
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' コード値の登録（なければ追加、あれば更新）
    ''' </summary>
    ''' <param name="iCode">CODE_ID</param>
    ''' <param name="iNo">CODE_NO</param>
    ''' <param name="sVal1">値（CODE_NAME）</param>
    ''' <param name="sVal2">値２（CODE_YOBI）</param>
    ''' <param name="iUser">更新担当者</param>
    ''' <param name="sComment">コメント（MEMO）</param>
    Public Shared Function SetRalbetoCode(ByVal iCode As Integer, ByVal iNo As Integer, ByVal sVal1 As String, ByVal sVal2 As String, _
                                          ByVal iUser As Integer, ByVal sComment As String) As Boolean
        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand("UPDATE " & DB_SCHEMA & ".RALBETO_CODE SET CODE_NAME = @v1, CODE_YOBI = @v2, MEMO = @memo, U_DATE = @date, U_TANTO = @user WHERE CODE_ID = @id AND CODE_NO = @no", cn)
                ' Nothing in a text becomes "", so these columns receive empty text rather than
                ' NULL.
                cmd.Parameters.AddWithValue("@v1", NullToBlank(sVal1))
                cmd.Parameters.AddWithValue("@v2", NullToBlank(sVal2))
                cmd.Parameters.AddWithValue("@memo", NullToBlank(sComment))
                cmd.Parameters.AddWithValue("@date", Now)
                cmd.Parameters.AddWithValue("@user", iUser)
                cmd.Parameters.AddWithValue("@id", iCode)
                cmd.Parameters.AddWithValue("@no", iNo)

                ' The update runs first. When it touches no row, the same command and parameters
                ' are reused for the insert, with LEARN_CNT starting at 0.
                If cmd.ExecuteNonQuery() = 0 Then
                    cmd.CommandText = "INSERT INTO " & DB_SCHEMA & ".RALBETO_CODE (CODE_ID, CODE_NO, CODE_NAME, CODE_YOBI, LEARN_CNT, MEMO, U_DATE, U_TANTO) " & _
                                      "VALUES (@id, @no, @v1, @v2, 0, @memo, @date, @user)"
                    cmd.ExecuteNonQuery()
                End If
            End Using
            Return True
        Catch ex As Exception
            ' Any failure in the update or the insert, or in opening the connection, returns
            ' False.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' コードの登録有無
    ''' </summary>
    Public Shared Function IsRalbetoCode(ByVal iCode As Integer, ByVal iNo As Integer) As Boolean
        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand("SELECT COUNT(*) FROM " & DB_SCHEMA & ".RALBETO_CODE WHERE CODE_ID = @id AND CODE_NO = @no", cn)
                cmd.Parameters.AddWithValue("@id", iCode)
                cmd.Parameters.AddWithValue("@no", iNo)
                ' COUNT(*) includes duplicates, so several rows with the same keys still give
                ' True.
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "データベース"
    ''' <summary>
    ''' テーブルの存在チェック
    ''' </summary>
    Public Shared Function IsExistsTable(ByVal sTable As String) As Boolean
        Try
            ' The table name goes in as a parameter, so any text can be checked without changing
            ' the SQL.
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand("SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_SCHEMA = @schema AND TABLE_NAME = @table", cn)
                cmd.Parameters.AddWithValue("@schema", DB_SCHEMA)
                cmd.Parameters.AddWithValue("@table", sTable)
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' フィールドの存在チェック（すべて存在する場合 True）
    ''' </summary>
    Public Shared Function IsExistsField(ByVal sTable As String, ByVal sFields() As String) As Boolean
        ' An empty or missing field list returns False before any connection is made.
        If sFields Is Nothing OrElse sFields.GetLength(0) = 0 Then Return False

        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand()
                Dim sIn As String = ""

                cmd.Connection = cn
                cmd.Parameters.AddWithValue("@schema", DB_SCHEMA)
                cmd.Parameters.AddWithValue("@table", sTable)
                For i As Integer = 0 To sFields.GetLength(0) - 1
                    ' For example, three fields give "@f0, @f1, @f2", each bound to its own name.
                    sIn &= If(i = 0, "", ", ") & "@f" & i.ToString
                    cmd.Parameters.AddWithValue("@f" & i.ToString, sFields(i))
                Next
                cmd.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = @schema AND TABLE_NAME = @table AND COLUMN_NAME IN (" & sIn & ")"

                ' Duplicates in the list count once, compared case-insensitively, so {"A", "a",
                ' "B"} needs two matching columns.
                Return CInt(cmd.ExecuteScalar()) >= sFields.Distinct(StringComparer.OrdinalIgnoreCase).Count
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ＳＱＬの実行
    ''' </summary>
    ''' <returns>True：成功　False：失敗</returns>
    Public Shared Function RunSqlQuery(ByVal sSql As String) As Boolean
        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand(sSql, cn)
                ' The text runs as given, with no parameters. Any error, including a failed
                ' connection, ends in False.
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' トランザクションの使用可否（バージョンチェック）
    ''' </summary>
    ''' <remarks>True from SQL Server 2008 (version 10) on, the first to keep a TransactionScope local.</remarks>
    Public Shared Function GetTransOn() As Boolean
        Dim iVer As Integer = 0

        Try
            Using cn As SqlConnection = Open_()
                ' Only the major number before the first dot of ServerVersion counts. A major part
                ' of 10 or more gives True and 9 gives False; a failed connection leaves 0, which
                ' also gives False.
                Integer.TryParse(cn.ServerVersion.Split("."c)(0), iVer)
            End Using
        Catch ex As Exception
            iVer = 0
        End Try

        Return iVer >= SQL_VERSION
    End Function
#End Region

#Region "マニフェスト"
    ''' <summary>
    ''' マニフェスト台帳の項目値（ない場合は ""）
    ''' </summary>
    ''' <param name="sField">msdata の列名</param>
    ''' <param name="iKey">key_num</param>
    Public Shared Function GetMsdata(ByVal sField As String, ByVal iKey As Integer) As String
        ' Section 0 is passed but never bound, because this condition has no @kukan.
        Return GetField_("msdata", sField, "key_num = @key", iKey, 0)
    End Function

    ''' <summary>
    ''' マニフェスト運搬区間の項目値（ない場合は ""）
    ''' </summary>
    ''' <param name="sField">msdata_un の列名</param>
    ''' <param name="iKey">key_num</param>
    ''' <param name="iKukan">区間</param>
    Public Shared Function GetMsdataUn(ByVal sField As String, ByVal iKey As Integer, ByVal iKukan As Integer) As String
        Return GetField_("msdata_un", sField, "key_num = @key AND kukan = @kukan", iKey, iKukan)
    End Function

    Private Shared Function GetField_(ByVal sTable As String, ByVal sField As String, ByVal sWhere As String, ByVal iKey As Integer, ByVal iKukan As Integer) As String
        ' A column name cannot be a parameter, so only a plain identifier is let through.
        If sField Is Nothing OrElse Regex.IsMatch(sField, "^[A-Za-z_][A-Za-z0-9_]*$") = False Then Return ""

        Try
            Using cn As SqlConnection = Open_(), cmd As New SqlCommand("SELECT " & sField & " FROM " & DB_SCHEMA & "." & sTable & " WHERE " & sWhere, cn)
                cmd.Parameters.AddWithValue("@key", iKey)
                ' @kukan is bound only when the condition uses it, so GetMsdata and GetMsdataUn
                ' can share this query builder.
                If sWhere.Contains("@kukan") Then cmd.Parameters.AddWithValue("@kukan", iKukan)
                ' No row, or a NULL value, becomes "".
                Return NullToBlank(cmd.ExecuteScalar()).ToString
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
#End Region

    Private Shared Function Open_() As SqlConnection
        ' The connection string comes from the application settings. Each caller owns the opened
        ' connection and disposes it in its Using block.
        Dim cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)

        ' A failed Open throws, and each public caller catches that and returns its own failure
        ' value.
        cn.Open()
        Return cn
    End Function

End Class
