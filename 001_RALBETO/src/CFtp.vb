Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' ＦＴＰクライアント（パッシブモード）
''' </summary>
''' <remarks>
''' The connection and login are made at the first command. A reply that is not the expected one
''' is raised as an IOException carrying the server's text, e.g. "Could not get file size." for
''' SIZE of a missing file.
''' </remarks>
Public Class CFtp

#Region "定数"
    ''' <summary>
    ''' Buffer size in bytes for copying between a local file and a data connection, used in both
    ''' directions.
    ''' </summary>
    Private Const BLOCK_SIZE As Integer = 8192
    ''' <summary>
    ''' Applied to the send and receive timeouts of the control socket and of every data socket, so
    ''' a silent server ends a blocking call with an exception after 60 seconds.
    ''' </summary>
    Private Const TIME_OUT As Integer = 60000           '送受信タイムアウト（ミリ秒）
#End Region

#Region "変数"
    ''' <summary>
    ''' Used at the first login. With the parameterless constructor the host stays empty, and Login_
    ''' refuses it because GetIP_ returns "" for an empty name.
    ''' </summary>
    Private m_sHost As String = ""
    ''' <summary>
    ''' This field is only stored and returned. The server's working directory changes only through
    ''' ChangeDirectory, which updates this field after a successful CWD.
    ''' </summary>
    Private m_sRemotePath As String = "."
    Private m_sUser As String = "anonymous"
    Private m_sPass As String = ""
    Private m_iPort As Integer = 21

    ''' <summary>
    ''' This control connection state is shared by every command. Login_ creates the socket and the
    ''' reader, and CloseConnection disposes them and clears m_bLogin so that the next command logs
    ''' in again.
    ''' </summary>
    Private m_oSocket As Socket = Nothing               '制御コネクション
    Private m_oReader As StreamReader = Nothing
    Private m_bLogin As Boolean = False
    ''' <summary>
    ''' Each ReadReply_ overwrites these two fields, so every method checks the code right after the
    ''' command whose answer it needs.
    ''' </summary>
    Private m_iCode As Integer = 0                      '応答コード
    Private m_sReply As String = ""                     '応答文字列（コードを除く）
#End Region

#Region "コンストラクタ"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' 接続コンストラクタ
    ''' </summary>
    ''' <param name="sHost">ホスト名</param>
    ''' <param name="sPath">作業ディレクトリ名</param>
    ''' <param name="sUser">ユーザー名</param>
    ''' <param name="sPass">パスワード</param>
    ''' <param name="iPort">ポート</param>
    Public Sub New(ByVal sHost As String, ByVal sPath As String, ByVal sUser As String, ByVal sPass As String, ByVal iPort As Integer)
        ' The values are only stored; no connection is made until the first command calls Login_.
        m_sHost = sHost
        m_sRemotePath = sPath
        m_sUser = sUser
        m_sPass = sPass
        m_iPort = iPort
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 作業ディレクトリ（ChangeDirectory で移動）
    ''' </summary>
    Public Property RemotePath() As String
        Get
            Return m_sRemotePath
        End Get
        Set(ByVal value As String)
            m_sRemotePath = value
        End Set
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' ディレクトリ移動
    ''' </summary>
    Public Sub ChangeDirectory(ByVal sPath As String)
        ' The path is normalised first. An empty result only makes sure of the login and changes
        ' nothing on the server.
        Dim sDir As String = ToRemote_(sPath)

        Login_()
        If sDir = "" Then Exit Sub

        SendCommand_("CWD " & sDir)
        If m_iCode <> 250 Then Throw New IOException(m_sReply)
        ' The stored path is the text as given, not the normalised form that was sent in CWD.
        m_sRemotePath = sPath
    End Sub

    ''' <summary>
    ''' ファイル一覧（NLST）
    ''' </summary>
    ''' <param name="sMask">検索文字</param>
    Public Function GetFileList(ByVal sMask As String) As String()
        Dim oList As New List(Of String)
        Dim oData As Socket

        Login_()
        ' In passive mode the data connection has to be opened through PASV before NLST is sent on
        ' the control connection.
        oData = CreateDataSocket_()
        Try
            SendCommand_("NLST " & sMask)
            ' 125 and 150 are the preliminary replies that mean the transfer is starting; any
            ' other code is a refusal.
            If m_iCode <> 125 AndAlso m_iCode <> 150 Then Throw New IOException(m_sReply)

            ' The stream does not own the socket, so closing is left to the Finally block. Names
            ' are read until the server closes the data connection, and empty lines are dropped.
            Using oStream As New NetworkStream(oData, False), oRead As New StreamReader(oStream, Encoding.Default)
                Dim sLine As String = oRead.ReadLine()
                Do While sLine IsNot Nothing
                    If sLine <> "" Then oList.Add(sLine)
                    sLine = oRead.ReadLine()
                Loop
            End Using
        Finally
            oData.Close()
        End Try

        ' The completion reply arrives on the control connection only after the data transfer
        ' ends, so it is read once the data socket is closed.
        ReadReply_()
        If m_iCode <> 226 AndAlso m_iCode <> 250 Then Throw New IOException(m_sReply)

        Return oList.ToArray
    End Function

    ''' <summary>
    ''' ファイルサイズ（SIZE）
    ''' </summary>
    Public Function GetFileSize(ByVal sFile As String) As Long
        Login_()
        ' For example, the reply "213 1024" leaves "1024" in m_sReply, which parses to 1024 bytes.
        SendCommand_("SIZE " & ToRemote_(sFile))
        If m_iCode <> 213 Then Throw New IOException(m_sReply)

        Return Long.Parse(m_sReply.Trim)
    End Function

    ''' <summary>
    ''' アップロード（STOR、作業ディレクトリへ同名で）
    ''' </summary>
    ''' <param name="sFile">ローカルファイル</param>
    ''' <param name="bResume">True：サーバー側のサイズから続きを送る</param>
    Public Function UploadFile(ByVal sFile As String, ByVal bResume As Boolean) As Boolean
        ' Only the file name is sent, so the file lands in the server's current directory under
        ' the same name.
        Dim sName As String = Path.GetFileName(sFile)
        Dim lOffset As Long = 0
        Dim oData As Socket

        Login_()
        ' A failing SIZE, such as for a file the server does not have yet, turns into offset 0 and
        ' a full upload.
        If bResume Then
            Try
                lOffset = GetFileSize(sName)
            Catch ioEx As IOException
                lOffset = 0
            End Try
        End If

        Using oFile As New FileStream(sFile, FileMode.Open, FileAccess.Read)
            ' Example: a local file of 10000 bytes with 4096 bytes already on the server sends
            ' REST 4096, seeks the local file to byte 4096 and sends the remaining 5904 bytes.
            If lOffset > 0 Then
                SendCommand_("REST " & lOffset.ToString)
                If m_iCode <> 350 Then Throw New IOException(m_sReply)
                oFile.Seek(lOffset, SeekOrigin.Begin)
            End If

            ' The command order is REST (when resuming), then PASV, then STOR.
            oData = CreateDataSocket_()
            Try
                SendCommand_("STOR " & sName)
                If m_iCode <> 125 AndAlso m_iCode <> 150 Then Throw New IOException(m_sReply)

                Using oStream As New NetworkStream(oData, False)
                    oFile.CopyTo(oStream, BLOCK_SIZE)
                End Using
                ' Shutting down the send side marks the end of the file for the server before the
                ' socket is closed.
                oData.Shutdown(SocketShutdown.Send)
            Finally
                oData.Close()
            End Try
        End Using

        ' The final 226 or 250 for STOR comes only after the data connection has ended.
        ReadReply_()
        If m_iCode <> 226 AndAlso m_iCode <> 250 Then Throw New IOException(m_sReply)

        Return True
    End Function

    ''' <summary>
    ''' ダウンロード（RETR）
    ''' </summary>
    ''' <param name="sWebFile">サーバーファイル</param>
    ''' <param name="sLocalFile">ローカルファイル</param>
    ''' <param name="bResume">True：ローカルファイルの続きから受ける</param>
    Public Function DownloadFile(ByVal sWebFile As String, ByVal sLocalFile As String, ByVal bResume As Boolean) As Boolean
        Dim lOffset As Long = 0
        Dim oData As Socket

        Login_()
        ' The resume offset is the current length of the local file. A missing file, or bResume
        ' False, starts from byte 0.
        If bResume AndAlso File.Exists(sLocalFile) Then
            lOffset = New FileInfo(sLocalFile).Length
        End If
        If lOffset > 0 Then
            ' 350 means the server accepted the restart point.
            SendCommand_("REST " & lOffset.ToString)
            If m_iCode <> 350 Then Throw New IOException(m_sReply)
        End If

        oData = CreateDataSocket_()
        Try
            SendCommand_("RETR " & ToRemote_(sWebFile))
            If m_iCode <> 125 AndAlso m_iCode <> 150 Then Throw New IOException(m_sReply)

            ' With an offset, the received bytes are appended after the existing local bytes;
            ' without one, the local file is created or truncated. Example: a 4096-byte local file
            ' with bResume sends REST 4096 and appends the rest of the server file behind it.
            Using oFile As New FileStream(sLocalFile, If(lOffset > 0, FileMode.Append, FileMode.Create), FileAccess.Write), _
                  oStream As New NetworkStream(oData, False)
                oStream.CopyTo(oFile, BLOCK_SIZE)
            End Using
        Finally
            oData.Close()
        End Try

        ReadReply_()
        If m_iCode <> 226 AndAlso m_iCode <> 250 Then Throw New IOException(m_sReply)

        Return True
    End Function

    ''' <summary>
    ''' パーミッション（SITE CHMOD）
    ''' </summary>
    ''' <param name="sFile">ファイル名</param>
    ''' <param name="iMode">モード（777 など、そのまま送る）</param>
    Public Function SetPermission(ByVal sFile As String, ByVal iMode As Integer) As Boolean
        Login_()
        ' The mode is sent as its decimal text, so 755 gives "SITE CHMOD 755 name". A refusal
        ' returns False rather than throwing.
        SendCommand_("SITE CHMOD " & iMode.ToString & " " & ToRemote_(sFile))

        Return m_iCode = 200
    End Function

    ''' <summary>
    ''' ファイル削除（DELE）
    ''' </summary>
    Public Function DeleteFile(ByVal sFile As String) As Boolean
        Login_()
        ' Only reply 250 counts as success; any other reply returns False without an exception.
        SendCommand_("DELE " & ToRemote_(sFile))

        Return m_iCode = 250
    End Function

    ''' <summary>
    ''' 切断
    ''' </summary>
    Public Sub CloseConnection()
        ' QUIT is sent only after a completed login, and any error from it is ignored so that the
        ' reader and socket are still released. Calling this with no connection just resets the
        ' fields.
        If m_oSocket IsNot Nothing Then
            Try
                If m_bLogin Then SendCommand_("QUIT")
            Catch ex As Exception
            End Try
            If m_oReader IsNot Nothing Then m_oReader.Dispose()
            m_oSocket.Close()
        End If
        m_oReader = Nothing
        m_oSocket = Nothing
        m_bLogin = False
    End Sub
#End Region

#Region "データコネクション"
    ''' <summary>
    ''' ホスト名からＩＰアドレス（IPv4）を取得（取れない場合は ""）
    ''' </summary>
    Protected Overridable Function GetIP_(ByVal sName As String) As String
        ' The result is the first IPv4 address of the host. A resolution failure, or a host with
        ' only IPv6 addresses, gives "", which Login_ reports as unresolvable.
        If sName Is Nothing OrElse sName = "" Then Return ""

        Try
            For Each oAdr As IPAddress In Dns.GetHostAddresses(sName)
                If oAdr.AddressFamily = AddressFamily.InterNetwork Then Return oAdr.ToString
            Next
        Catch ex As Exception
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' データコネクション（PASV の応答アドレスへ接続）
    ''' </summary>
    Protected Overridable Function CreateDataSocket_() As Socket
        ' An empty address makes CreateDataSocketEx_ connect to the address taken from the PASV
        ' reply itself.
        Return CreateDataSocketEx_("")
    End Function

    ''' <summary>
    ''' データコネクション（PASV のポートへ、指定アドレスで接続）
    ''' </summary>
    ''' <param name="sIP">接続先アドレス（"" の場合は PASV の応答アドレス）</param>
    Protected Function CreateDataSocketEx_(ByVal sIP As String) As Socket
        Dim iStart As Integer
        Dim iEnd As Integer
        Dim sPart() As String
        Dim oData As Socket

        ' Every transfer sends its own PASV, so each data socket serves exactly one transfer.
        SendCommand_("PASV")
        If m_iCode <> 227 Then Throw New IOException(m_sReply)

        ' 227 Entering Passive Mode (h1,h2,h3,h4,p1,p2)
        iStart = m_sReply.IndexOf("(")
        iEnd = m_sReply.IndexOf(")", iStart + 1)
        If iStart < 0 OrElse iEnd < 0 Then Throw New IOException("Malformed PASV reply: " & m_sReply)
        ' The text in parentheses holds six comma-separated numbers: four address parts, then the
        ' port as a high byte and a low byte.
        sPart = m_sReply.Substring(iStart + 1, iEnd - iStart - 1).Split(","c)
        If sPart.GetLength(0) <> 6 Then Throw New IOException("Malformed PASV reply: " & m_sReply)

        If sIP Is Nothing OrElse sIP = "" Then
            ' The first four numbers joined with dots form the address; a non-empty sIP replaces
            ' them and keeps only the port.
            sIP = String.Join(".", sPart, 0, 4)
        End If

        oData = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        oData.ReceiveTimeout = TIME_OUT
        oData.SendTimeout = TIME_OUT
        Try
            ' The port is p1 * 256 + p2; for example, p1 = 19 and p2 = 137 give port 5001.
            oData.Connect(IPAddress.Parse(sIP), CInt(sPart(4)) * 256 + CInt(sPart(5)))
        Catch ex As Exception
            ' The failed socket is closed before the wrapped exception is raised, so the caller
            ' never gets a half-made socket.
            oData.Close()
            Throw New IOException("Can't connect to remote server", ex)
        End Try

        Return oData
    End Function
#End Region

#Region "制御コネクション"
    Private Sub Login_()
        ' The login runs once per connection; later commands return here at once until
        ' CloseConnection clears the flag.
        If m_bLogin Then Exit Sub

        Dim sIP As String = GetIP_(m_sHost)
        If sIP = "" Then Throw New IOException("Couldn't resolve the host " & m_sHost & ".")

        m_oSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        m_oSocket.ReceiveTimeout = TIME_OUT
        m_oSocket.SendTimeout = TIME_OUT
        Try
            m_oSocket.Connect(IPAddress.Parse(sIP), m_iPort)
        Catch ex As Exception
            m_oSocket.Close()
            m_oSocket = Nothing
            Throw New IOException("Couldn't connect to remote server", ex)
        End Try
        ' The reader does not own the socket, which is why CloseConnection disposes the reader and
        ' closes the socket separately. Encoding.Default is also the encoding SendCommand_ uses
        ' for commands.
        m_oReader = New StreamReader(New NetworkStream(m_oSocket, False), Encoding.Default)

        Try
            ' The server's 220 greeting must be read before the first command is sent.
            ReadReply_()
            If m_iCode <> 220 Then Throw New IOException(m_sReply)

            SendCommand_("USER " & m_sUser)
            ' PASS is sent only when USER answers 331. A 230 or 202 after either step means the
            ' login succeeded.
            If m_iCode = 331 Then SendCommand_("PASS " & m_sPass)
            If m_iCode <> 230 AndAlso m_iCode <> 202 Then Throw New IOException(m_sReply)

            ' Binary type keeps byte counts exact, and the SIZE results and REST offsets depend on
            ' that.
            SendCommand_("TYPE I")
            If m_iCode <> 200 Then Throw New IOException(m_sReply)
        Catch ex As Exception
            ' CloseConnection sends no QUIT here because m_bLogin is still False; the socket is
            ' released and the original error is rethrown.
            CloseConnection()
            Throw
        End Try

        m_bLogin = True
    End Sub

    Private Sub SendCommand_(ByVal sCmd As String)
        ' Each command ends with CRLF and is followed at once by reading its reply, so after this
        ' returns m_iCode belongs to this command.
        Dim bCmd() As Byte = Encoding.Default.GetBytes(sCmd & vbCrLf)

        m_oSocket.Send(bCmd, bCmd.Length, SocketFlags.None)
        ReadReply_()
    End Sub

    ''' <summary>
    ''' 応答の読込み（複数行応答は最終行まで）
    ''' </summary>
    Private Sub ReadReply_()
        Dim sLine As String = m_oReader.ReadLine()

        If sLine Is Nothing Then Throw New IOException("Connection closed by the server.")
        ' A reply of several lines starts with "nnn-" and ends with the line "nnn ".
        If sLine.Length >= 4 AndAlso sLine.Chars(3) = "-"c Then
            ' The closing line repeats the three-digit code followed by a space; the lines between
            ' are skipped.
            Dim sEnd As String = sLine.Substring(0, 3) & " "
            Do
                sLine = m_oReader.ReadLine()
                If sLine Is Nothing Then Throw New IOException("Connection closed by the server.")
            Loop Until sLine.StartsWith(sEnd)
        End If

        ' Only the last line is parsed. For example, "226 Transfer complete" gives code 226 and
        ' the reply "Transfer complete", while a line of exactly "200 " gives an empty reply.
        If sLine.Length < 3 OrElse Integer.TryParse(sLine.Substring(0, 3), m_iCode) = False Then
            Throw New IOException("Malformed reply: " & sLine)
        End If
        m_sReply = If(sLine.Length > 4, sLine.Substring(4), "")
    End Sub

    ''' <summary>
    ''' サーバー側のパス表記に直す（\ を / に、末尾の / を除く）
    ''' </summary>
    Private Function ToRemote_(ByVal sPath As String) As String
        ' Example: "dir\sub\" becomes "dir/sub". A lone "/" is kept because the loop stops at
        ' length 1, and Nothing becomes "".
        If sPath Is Nothing Then Return ""

        sPath = sPath.Replace("\"c, "/"c)
        Do While sPath.Length > 1 AndAlso sPath.EndsWith("/")
            sPath = sPath.Substring(0, sPath.Length - 1)
        Loop
        Return sPath
    End Function
#End Region

End Class
