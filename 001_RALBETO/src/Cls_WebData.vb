' Connects the desktop program to a web ASP server. DoNew_ runs from the constructors or the
' AspKbn setter: it picks a server for the requested kind, reads the member number and password
' from the Cn_kaisya table, and derives every endpoint URL from that server. It also records
' server and local time and tidies the local exchange folder. The check functions combine the
' SANPAI environment variable, stored codes read through CSmsdb and network probes, then defer to
' MaintenanceEx, which maps the maintenance script's numeric reply to allow or refuse. Dispose
' waits for m_iThread to return to 0, then uploads registered pending files over FTP before
' finishing.
Imports System.IO
Imports System.Windows.Forms
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Threading
Imports System.Runtime.InteropServices

''' <summary>
''' WEBデータ処理クラス
''' </summary>
''' <remarks>
''' 2014.04.01
''' </remarks>
Partial Public Class Cls_WebData
    Implements IDisposable

    Private Declare Function GetWindowThreadProcessId Lib "user32" (ByVal hwnd As Int32, ByRef lpdwprocessid As Int32) As Int32

    Public Declare Function InternetGetConnectedState Lib "wininet.dll" ( _
        ByRef lpdwFlags As Integer, _
        ByVal dwReserved As Integer) _
    As Boolean

    ''' <summary>
    ''' WEBDATA_SVRURL is the lookup endpoint that DoNew_ passes to GetAspSvr for the WEBDATA_HCD
    ''' kind.
    ''' </summary>
    Private Const WEBDATA_SVRURL = "https://www.webcenter.example/usesvr.php"
    Private Const WEBDATA_SVRURL3 = "https://www.webcenter.example/usesvr.php"
    'Private Const WEBDATA_SVRDEMO = "http://www4.webcenter.example/usesvr.php"
    'Private Const WEBDATA_SVRDEVP = "https://www4.webcenter.example/usesvr.php"
    Private Const WEBDATA_SVRURL5 = "https://www5.webcenter.example/usesvr.php"
    Private Const WEBDATA_SVRURL6 = "https://www6.webcenter.example/usesvr.php"
    Private Const WEBDATA_SVRURL7 = "https://www7.webcenter.example/usesvr.php"

    'ログインユーザ（ＡＳＰ固定）
    'ログインパスワード（ＡＳＰ固定）
    'Private Const WEBDATA_PASS = "<FTP_PASSWORD>"

    '廃棄物情報・大項目コード
    Private Const WEBDATA_CNST = 1

    'ALERT メッセージタイトル

    'RALBETO_DBのバージョン（SQL2008）
    Private m_sEnv As String = CSmsdb.GetEnvironmentVariable("RALBETO_USER")
    '受渡情報・ローカルパス
    Private m_sLPath As String = ""

    '転送時エラーの場合、処理対象のファイル
    Private m_sLFile As String = ""
    Private m_sLine() As String = Nothing

    ''' <summary>
    ''' Kind codes used as iKbn and m_iWeb. DoNew_ has a dedicated branch only for WEBDATA_HCD; it
    ''' also accepts the raw values 8 and 9, and any other nonzero kind is rejected with a message.
    ''' </summary>
    Private Const WEBDATA_NONE = 0
    Private Const WEBDATA_HCD = 1
    Private Const WEBDATA_TCD = 2
    Private Const WEBDATA_SCD = 3

    '作業スレットのスリープタイム(1000=1sec)
    Private m_iSleep As Integer = 1000

    '会員登録番号
    Private m_iRalbeto As Integer = 0
    'パスワード
    Private m_sPass As String = ""

    '排他フラグ（スレッド処理=1:非同期実行中、0:同期地待機中)
    Private m_iThread As Integer = 0
    ''' <summary>
    ''' Reset to False on every DoNew_ run, together with m_iThread and m_bDownFlg.
    ''' </summary>
    Private m_bFtpOn As Boolean = False

    ''' <summary>
    ''' FTP credentials, filled by DoNew_ only once an ASP server is known.
    ''' </summary>
    Private m_sFtpUser As String = ""
    Private m_sFtpPass As String = ""

    'FTPサーバ
    Private m_sFtpSvr As String = ""

    ''' <summary>
    ''' Remote FTP upload and download directories plus the transfer mode. Dispose prefixes m_sFtpDW
    ''' to each pending file's renamed output.
    ''' </summary>
    Private m_sFtpUP As String = ""
    Private m_sFtpDW As String = ""
    Private m_sFtpMode As String = ""

    ''' <summary>
    ''' HTTP transfer endpoints, all built by DoNew_ under m_sAspSvr plus "/http/"; the upload and
    ''' download file paths are the same folder.
    ''' </summary>
    Private m_sHtpUpUrl As String = ""
    Private m_sHtpDwUrl As String = ""
    Private m_sHtpDeUrl As String = ""
    Private m_sHtpFlUrl As String = ""
    Private m_sHtpFsUrl As String = ""
    Private m_sHtpUpPth As String = ""
    Private m_sHtpDwPth As String = ""

    ''' <summary>
    ''' m_sUrl doubles as the "server is configured" flag: MaintenanceEx and Dispose do nothing
    ''' while it is empty. MaintenanceEx derives the maintenance script URL by swapping its file
    ''' name.
    ''' </summary>
    Private m_sUrl As String = ""
    Private m_sJwnet As String = ""
    Private m_sYlist As String = ""

    Private m_sUseCk As String = ""
    Private m_sUseAct As String = ""

    Private m_sReUrl As String = ""
    Private m_sLicense As String = ""

    ''' <summary>
    ''' m_iWeb holds the kind passed to DoNew_, and is forced back to WEBDATA_NONE only when no ASP
    ''' server was set. m_bFtp comes from CheckFtp_ and defaults to True.
    ''' </summary>
    Private m_iWeb As Integer = 0
    Private m_bFtp As Boolean = True

    Private m_sAspSvr As String = ""
    '時刻情報
    Private m_datTime() As DateTime = Nothing
    ''' <summary>
    ''' Starts with one empty entry, so Dispose treats a length of 1 as "no pending upload files"
    ''' and only uploads when more entries exist. Entries are matched against full paths returned by
    ''' Directory.GetFiles.
    ''' </summary>
    Private m_sFile() As String = {""}
    Private m_bDownFlg As Boolean = False
    ''' <summary>
    ''' Request time read from code 1001-20. It falls back to 120 when the code is missing or not an
    ''' integer, because TryParse leaves 0.
    ''' </summary>
    Private m_iReqTime As Integer = 0
    Private disposedValue As Boolean = False
#Region "プロパティ"
    ''' <summary>
    ''' ｉi = 1:伊チロー、i = 2:中間ビュー、i = 3:最終
    ''' </summary>
    Public Property AspKbn() As Integer
        Get
            ' Returns the kind recorded by the last DoNew_ run, not necessarily a working server
            ' kind.
            Return m_iWeb
        End Get
        Set(ByVal Value As Integer)
            ' Setting the kind reruns the whole DoNew_ initialisation: database reads, the server
            ' time request, log deletion and possible folder archiving. It is not a cheap field
            ' assignment.
            DoNew_(Value)
        End Set
    End Property
    ''' <summary>
    ''' 受渡情報のローカルパスを設定・取得する
    ''' </summary>
    Public Property GetSanpaiLocalTextPath() As String
        Get
            ' DoNew_ overwrites this path with the fixed exchange folder whenever a web kind is
            ' initialised, so a value set earlier does not survive a later AspKbn assignment.
            Return m_sLPath
        End Get
        Set(ByVal Value As String)
            m_sLPath = Value
        End Set
    End Property

    ''' <summary>
    ''' 会員登録番号を設定する
    ''' </summary>
    Public WriteOnly Property Set_RalbetoID() As Integer
        Set(ByVal Value As Integer)
            m_iRalbeto = Value
        End Set
    End Property

    ''' <summary>
    ''' ユーザIDを設定する
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Writes straight into My.Settings.UserID. The same setting is passed as the user for
            ' every SetRalbetoCode call in this class.
            My.Settings.UserID = Value
        End Set
    End Property

    ''' <summary>
    ''' 会員登録番号を取得する
    ''' </summary>
    ''' <returns>会員登録番号</returns>
    Public ReadOnly Property Get_RalbetoID() As Integer
        Get
            Return m_iRalbeto
        End Get
    End Property
    ''' <summary>
    ''' ＡＳＰサーバを取得する
    ''' </summary>
    ''' <returns>ＡＳＰサーバ</returns>
    Public ReadOnly Property GetAspServer() As String
        Get
            Return m_sAspSvr
        End Get
    End Property

    ''' <summary>
    ''' アップロードファイルを取得する
    ''' </summary>
    Public ReadOnly Property GetUpFile() As String
        Get
            ' Delegates to GetAspFile_ with selector 1.
            Return GetAspFile_(1)
        End Get
    End Property
    ''' <summary>
    ''' ダウンロード中止フラグを設定する
    ''' </summary>
    Public WriteOnly Property SetDownCancel() As Boolean
        Set(ByVal Value As Boolean)
            ' Stored in m_bDownFlg, which DoNew_ clears back to False on each initialisation.
            m_bDownFlg = Value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' コンストラクタ処理
    ''' </summary>
    Public Sub New()
        ' The parameterless constructor initialises with WEBDATA_NONE, so no server, URL or member
        ' number is loaded. It only runs the config-restore check.
        DoNew_(WEBDATA_NONE)
    End Sub
    ''' <summary>
    ''' コンストラクタ処理
    ''' </summary>
    Public Sub New(ByVal iKbn As Integer)
        DoNew_(iKbn)
    End Sub
    ''' <summary>
    ''' コンストラクタ処理
    ''' </summary>
    Private Sub DoNew_(ByVal iKbn As Integer)
        ' Builds the full paths of SanpaiWEB.Exe, its config and Ichiro.Exe.config in the
        ' application folder, used by the restore check below.
        Dim sRalbetoID As String = ""
        Dim sConfig As String = My.Application.Info.DirectoryPath & "\SanpaiWEB.Exe.config"
        Dim sExec As String = My.Application.Info.DirectoryPath & "\SanpaiWEB.Exe"
        Dim sIchiroConf As String = My.Application.Info.DirectoryPath & "\Ichiro.Exe.config"

        ' The kind is stored before the restore check, so if iKbn is later downgraded to
        ' WEBDATA_NONE, m_iWeb still keeps the requested value.
        m_iWeb = iKbn

        ' When SanpaiWEB.Exe and Ichiro.Exe.config exist but SanpaiWEB.Exe.config is missing, the
        ' config is restored from a copy with "_" appended to its name. With no such copy, the
        ' rest of the initialisation is skipped.
        If File.Exists(sExec) = True AndAlso File.Exists(sConfig) = False AndAlso File.Exists(sIchiroConf) = True Then

            If File.Exists(sConfig & "_") = True Then
                File.Copy(sConfig & "_", sConfig)
                SetConfig_()
            Else
                iKbn = WEBDATA_NONE
            End If
        End If

        If iKbn <> WEBDATA_NONE Then
            ' Web setup proceeds only in the ZENDAVO environment or when both SanpaiWEB.Exe and
            ' Ichiro.Exe are present in the application folder.
            If CSmsdb.GetEnvironmentVariable("SANPAI") = "ZENDAVO" OrElse IsExistsAsp_() = True Then
                '擬似ローカルフォルダ設定
                m_sLPath = "C:\Soft\RALBETO\Dat\Web\"
                If Directory.Exists(m_sLPath) = False Then
                    'フォルダ作成
                    Directory.CreateDirectory(m_sLPath)
                End If
                '会員登録番号取得
                Dim dtCnConfig As dsAspData.Cn_kaisyaDataTable = Nothing
                ' The table adapter reads the company row for constant 1. Only the first row is
                ' used, and an empty result leaves the member number at 0.
                Using daCnConfig As New dsAspDataTableAdapters.Cn_kaisyaTableAdapter
                    dtCnConfig = daCnConfig.GetDataByCnst(WEBDATA_CNST)
                    If dtCnConfig.Count > 0 Then
                        ' A null RALBETO_ID leaves the member number at 0 and the password unread.
                        If dtCnConfig(0).IsRALBETO_IDNull() Then
                            m_iRalbeto = 0
                        Else
                            m_iRalbeto = dtCnConfig(0).RALBETO_ID
                            m_sPass = dtCnConfig(0).PASSWORD
                        End If
                    Else
                        m_iRalbeto = 0
                    End If
                End Using
                If dtCnConfig IsNot Nothing Then
                    dtCnConfig.Dispose()
                End If
                'FTPチェック
                m_bFtp = CheckFtp_()

                ' A server-specific number is requested only for a positive member number.
                ' Otherwise sRalbetoID stays empty and the HCD branch uses "2".
                If m_iRalbeto > 0 AndAlso iKbn > WEBDATA_NONE Then
                    sRalbetoID = GetAspNo(m_iRalbeto, iKbn)
                End If

                ' Kind 1 resolves through GetAspSvr and then fixes m_sAspSvr to the www3 host.
                ' Kind 8 uses the www4 host over https and kind 9 the same host over http. Kinds 2
                ' and 3 land in Case Else, show the message and leave every URL empty.
                Select Case iKbn
                    Case WEBDATA_NONE
                        Exit Sub
                    Case WEBDATA_HCD
                        If sRalbetoID = "" Then
                            sRalbetoID = "2"
                        End If
                        GetAspSvr(WEBDATA_SVRURL, m_sFtpSvr, sRalbetoID)
                        m_sAspSvr = "https://www3.webcenter.example"

                    Case 8
                        m_sAspSvr = "https://www4.webcenter.example"
                        m_sFtpSvr = "www4.webcenter.example"

                    Case 9
                        m_sAspSvr = "http://www4.webcenter.example"
                        m_sFtpSvr = "www4.webcenter.example"

                    Case Else
                        MessageBox.Show("起動引数が不正です。", "コンストラクタ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                End Select

                ' An empty server turns web mode off; otherwise every endpoint is derived from it.
                ' For example, a server "X" gives m_sUrl "X/upload.php" and m_sHtpUpUrl
                ' "X/http/HttpUpload.php".
                If m_sAspSvr = "" Then
                    m_iWeb = WEBDATA_NONE
                Else
                    m_sUrl = m_sAspSvr & "/upload.php"
                    m_sUseCk = m_sAspSvr & "/usecheck.php"
                    m_sUseAct = m_sAspSvr & "/useraccount.php"
                    m_sJwnet = m_sAspSvr & "/JwnetUpload.php"
                    m_sReUrl = m_sAspSvr & "/reupload.php"
                    m_sYlist = m_sAspSvr & "/yoyakulist.php"
                    m_sLicense = m_sAspSvr & "/userlicense.php"

                    m_sHtpUpUrl = m_sAspSvr & "/http/HttpUpload.php"
                    m_sHtpDwUrl = m_sAspSvr & "/http/HttpDownload.php"
                    m_sHtpDeUrl = m_sAspSvr & "/http/HttpDelete.php"
                    m_sHtpFlUrl = m_sAspSvr & "/http/HttpFileExists.php"
                    m_sHtpFsUrl = m_sAspSvr & "/http/HttpFileSize.php"
                    m_sHtpUpPth = m_sAspSvr & "/http/files/"
                    m_sHtpDwPth = m_sAspSvr & "/http/files/"

                    m_sFtpUser = WEBDATA_USER
                    m_sFtpPass = WEBDATA_PASS

                    m_sFtpUP = "/home/html/upload/"
                    m_sFtpDW = "/home/html/download/"
                    m_sFtpMode = "PASV"

                    ' Code 1001-20 supplies the request time.
                    Integer.TryParse(CSmsdb.GetRalbetoCode(1001, 20, 1), m_iReqTime)
                    If m_iReqTime = 0 Then
                        m_iReqTime = 120
                    End If

                    m_iSleep = 1000
                    ' Sized to index WEBDATA_TCD (2), giving slots 0 to 2. Slot 1 receives the
                    ' server's time and slot 2 the local time.
                    If m_datTime Is Nothing Then
                        ReDim m_datTime(WEBDATA_TCD)
                    End If

                    Dim sResTxt As String = ""
                    Dim sUrl As String = "https://www.webcenter.example/SystemTime.php"
                    Dim sResErr As String = Nothing
                    Dim exWeb As WebException = Nothing

                    ' Fetches the server clock synchronously. If the reply does not parse as a
                    ' date, TryParse leaves m_datTime(1) at DateTime.MinValue. Slot 2 is filled by
                    ' round-tripping Now through its string form.
                    RunScript_(sUrl, sResTxt, Nothing, sResErr, exWeb, False, "", "", "")
                    DateTime.TryParse(sResTxt, m_datTime(1))
                    DateTime.TryParse(Now, m_datTime(2))
                    m_iThread = 0
                    m_bFtpOn = False
                    m_bDownFlg = False

                    ' Creating debug.cfg in the exchange folder keeps the .log files; without it
                    ' they are all deleted on every initialisation.
                    If File.Exists("C:\Soft\RALBETO\Dat\Web\debug.cfg") = False Then
                        For Each sFileName As String In Directory.GetFiles("C:\Soft\RALBETO\Dat\Web", "*.log")
                            File.Delete(sFileName)
                        Next
                    End If

                    ' Runs only while code 1013 is still empty. It seeds a header row plus six
                    ' entries, where CInt turns "0221" into 221, so the block runs once per
                    ' database. It also archives the exchange folder's files into a subfolder
                    ' named after today's date.
                    If CSmsdb.GetRalbetoCode(1013, 0, 3).Length = 0 Then
                        Dim sJwCmnt As String() = {"0221", "0710", "0810", "0910", "1501", "1502"}
                        Call CSmsdb.SetRalbetoCode(1013, 0, "", "", My.Settings.UserID, "===　ＪＷＮＥＴ　建設系廃棄物コード　===")
                        For Each sJwCd As String In sJwCmnt
                            Call CSmsdb.SetRalbetoCode(1013, CInt(sJwCd), "", "", My.Settings.UserID, "")
                        Next

                        Dim sUpPath As String = "C:\Soft\RALBETO\Dat\Web\" & Now.ToString("yyyyMMdd")
                        Dim sSrcPath As String = ""
                        Dim sDstPath As String = ""

                        If Directory.Exists(sUpPath) = False Then
                            'フォルダ作成
                            Directory.CreateDirectory(sUpPath)
                        End If

                        ' GetFiles lists only the top level, so the dated subfolder itself is not
                        ' rescanned. A file whose name already exists in the subfolder is left in
                        ' place rather than overwritten.
                        For Each sSrcPath In Directory.GetFiles("C:\Soft\RALBETO\Dat\Web")
                            sDstPath = sUpPath & "\" & Path.GetFileName(sSrcPath)
                            If File.Exists(sDstPath) = False Then
                                File.Copy(sSrcPath, sDstPath)
                                File.Delete(sSrcPath)
                            End If
                        Next
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' The disposing argument is not consulted; the cleanup runs once, guarded by disposedValue,
    ''' and only for an initialised kind.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If disposedValue = False Then
            If m_iWeb <> 0 Then
                Dim dtTimer As DateTime

                ' Waits at most 60 seconds, polling every m_iSleep milliseconds, for a running
                ' asynchronous job to set m_iThread back to 0. After the deadline it continues
                ' anyway.
                dtTimer = Now.AddSeconds(60)
                DebugLog("5" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & dtTimer & vbTab & m_iThread & vbTab & dtTimer, Nothing)
                ' 処理中なら待機
                Do While dtTimer >= Now
                    If m_iThread = 0 Then
                        Exit Do
                    End If
                    System.Threading.Thread.Sleep(m_iSleep)  '待機処理
                Loop

                Dim cFtp As CFtpEx = Nothing
                Dim sUpPath As String = ""
                Dim bExt As Boolean = False

                ' Upload runs only with a member number, a configured server, at least one
                ' registered pending file (beyond the initial empty entry) and an FTP connection
                ' that opens.
                If m_iRalbeto <> 0 AndAlso m_sUrl <> "" AndAlso m_sFile.GetLength(0) > 1 AndAlso FtpOpen_(cFtp) = True Then
                    dtTimer = Now.AddSeconds(60)

                    ' Only files listed in m_sFile are handled. The loop waits up to the shared
                    ' deadline for each one to disappear, which means another process consumed it.
                    For Each sUpFile As String In Directory.GetFiles("C:\Soft\RALBETO\Dat\Web")
                        If File.Exists(sUpFile) = True Then
                            Try
                                If Array.IndexOf(m_sFile, sUpFile) = -1 Then
                                    Continue For
                                End If
                                ' The deadline is shared across files: once one file has used it
                                ' up, later files get a single one-second check. Each successful
                                ' upload pushes the deadline to 10 seconds from then.
                                Do
                                    System.Threading.Thread.Sleep(m_iSleep)
                                    bExt = False
                                    If File.Exists(sUpFile) = False Then
                                        '以降の処理で、送信ファイル名を取得する
                                        '送信ファイル名の存在をチェックし、存在しない場合はループを終了する。
                                        bExt = True
                                        Exit Do
                                    End If
                                Loop While dtTimer >= Now

                                If bExt = False Then
                                    ' A file still present is uploaded under its output name. For
                                    ' example, "A_INP.DAT" is sent as m_sFtpDW & "A_OUT.DAT", that
                                    ' is "/home/html/download/A_OUT.DAT".
                                    sUpPath = Path.GetFileName(sUpFile).Replace("_INP.DAT", "_OUT.DAT")

                                    sUpPath = m_sFtpDW & sUpPath

                                    doFileWebUp_(cFtp, sUpFile, sUpPath, Now.AddMinutes(1), "", "", "", 0L, 0L, False)
                                    dtTimer = Now.AddSeconds(10)
                                End If
                            Catch ex As Exception
                                ' A failure on one file is logged to Error.log and the loop moves
                                ' on to the next file.
                                DebugLog("E" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & sUpFile & vbTab & ex.Message, "Error.log")
                            End Try
                        End If
                    Next

                    FtpClose_(cFtp)
                End If
                DebugLog("6" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & Now & vbTab & m_iThread & vbTab & dtTimer, Nothing)
                CSmsdb.LogDelete(1024)
            End If
            disposedValue = True
        End If
    End Sub

    ''' <summary>
    ''' オブジェクトのリソースを解放する
    ''' </summary>
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' RALBETO+ID有効チェック
    ''' </summary>
    ''' <returns>False=無効、True=有効</returns>
    Public Function RalbetoIDCheck(Optional ByVal bData As Boolean = True, _
                              Optional ByVal sPath As String = "") As Boolean
        ' iKbn starts at &HFF, all check bits on, but it is replaced by CheckOK_ before the
        ' connection checks use it.
        Dim dtCnConfig As dsAspData.Cn_kaisyaDataTable = Nothing
        Dim cFtp As CFtpEx = Nothing
        Dim bFlg As Boolean = False
        Dim iCnID As Integer = 0
        Dim iKbn As Integer = &HFF
        Dim sMessage As String = ""
        Dim sQuestion As String = ""

        ' Returns False unless a web kind is active and an FTP server was resolved. The shortcuts
        ' below decide before any network probe: the ASP limit, a member number below 900000000
        ' under RALBETO with the HCD kind, and an unconditional True under ZENDAVO.
        If m_iWeb <> WEBDATA_NONE AndAlso m_sFtpSvr <> "" Then
            If IsAspLimit_() = False Then
                bFlg = False
            ElseIf CSmsdb.GetEnvironmentVariable("SANPAI") = "RALBETO" AndAlso m_iWeb = WEBDATA_HCD AndAlso m_iRalbeto < 900000000 Then
                bFlg = False
            ElseIf CSmsdb.GetEnvironmentVariable("SANPAI") = "ZENDAVO" Then
                bFlg = True
            Else
                ' Code 1001-12 set to a false value disables the check. An empty code continues,
                ' and a value CBool cannot convert raises an exception.
                sQuestion = CSmsdb.GetRalbetoCode(1001, 12, 1)
                If sQuestion <> "" AndAlso CBool(sQuestion) = False Then
                    bFlg = False
                Else
                    '会員登録番号取得
                    Using daCnConfig As New dsAspDataTableAdapters.Cn_kaisyaTableAdapter
                        ' The member number checked by bit 8 is read afresh from the row for
                        ' WEBDATA_HCD, not taken from m_iRalbeto.
                        dtCnConfig = daCnConfig.GetDataByRalbeto(WEBDATA_HCD)
                        If dtCnConfig.Count > 0 Then
                            Integer.TryParse(dtCnConfig(0).RALBETO_ID, iCnID)
                        End If
                    End Using

                    iKbn = CheckOK_()

                    ' 接続チェック
                    If (iKbn And 1) <> 0 AndAlso My.Computer.Network.IsAvailable = False Then
                        sMessage = "インターネットに接続されていません。"
                        bFlg = False
                    ElseIf (iKbn And 2) <> 0 AndAlso My.Computer.Network.Ping(m_sFtpSvr) = False AndAlso My.Computer.Network.Ping(m_sFtpSvr) = False AndAlso My.Computer.Network.Ping(m_sFtpSvr) = False Then
                        sMessage = "PINGの応答がありません。"
                        bFlg = False
                    ElseIf (iKbn And 4) <> 0 AndAlso Len(My.Computer.Name) <> System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(My.Computer.Name) Then
                        sMessage = "コンピュータ名に日本語が含まれます。"
                        bFlg = False
                    ElseIf (iKbn And 8) <> 0 AndAlso iCnID <= 0 Then
                        sMessage = "会員登録番号が正しくありません。"
                        bFlg = False
                    ElseIf (iKbn And 16) <> 0 AndAlso FtpOpen_(cFtp) = False Then
                        sMessage = "ＦＴＰサーバが停止中です。"
                        bFlg = False
                    Else
                        bFlg = True
                    End If
                End If
            End If
        End If
        ' Cleanup and the message box come after every branch, so the FTP connection opened by bit
        ' 16 is closed before the result is returned.
        FtpClose_(cFtp)
        If dtCnConfig IsNot Nothing Then
            dtCnConfig.Dispose()
        End If

        If sMessage <> "" Then
            MessageBox.Show(sMessage, "RalbetoIDCheck", MessageBoxButtons.OK)
        End If
        ' 返り値設定
        Return bFlg
    End Function

    ''' <summary>
    ''' 産廃ＷＥＢセンター　サーバーチェック
    ''' </summary>
    ''' <returns>False=無効、True=有効</returns>
    Public Function SanpaiWebCheck(Optional ByVal sPath As String = "", Optional ByVal iID As Integer = WEBDATA_NONE) As Boolean
        ' Defaults to showing messages and to not recording the JWNET maintenance timestamp.
        Return SanpaiWebCheckEx(sPath, iID, True, False)
    End Function

    ''' <summary>
    ''' 産廃ＷＥＢセンター　サーバーチェック
    ''' </summary>
    ''' <returns>False=無効、True=有効</returns>
    Public Function SanpaiWebCheckEx(ByVal sPath As String, ByVal iID As Integer, ByVal bMsg As Boolean, ByVal bLogin As Boolean) As Boolean
        Dim bFlg As Boolean = False
        Dim sSanpai As String = CSmsdb.GetEnvironmentVariable("SANPAI")

        ' For iID 1024 in the ZENDAVO environment, the limit, member number and executable checks
        ' are all bypassed.
        If iID = 1024 AndAlso sSanpai = "ZENDAVO" Then
            bFlg = MaintenanceEx(bMsg, True, bLogin, bLogin)
        ElseIf IsAspLimit_() = False Then
            bFlg = False
        ElseIf m_iWeb = WEBDATA_HCD AndAlso m_iRalbeto < 900000000 AndAlso (sSanpai = "RALBETO" OrElse sSanpai = "ZENDAVO") Then
            bFlg = False
        Else
            '2次利用者ＩＤチェック
            bFlg = IsExistsAsp_(sPath)

            ' Both executables must exist. Without a member number only iID WEBDATA_HCD reaches
            ' the maintenance check. With one, HCD passes bLogin for both the message and
            ' timestamp flags, while other iIDs never record the timestamp.
            If bFlg = True AndAlso m_iRalbeto = WEBDATA_NONE Then
                '1次利用登録メンテナンス中チェック
                If iID = WEBDATA_HCD Then
                    bFlg = MaintenanceEx(bMsg, True, bLogin, bLogin)
                Else
                    bFlg = False
                End If
            ElseIf bFlg = True AndAlso m_iRalbeto > WEBDATA_NONE Then
                '通常メンテナンス中チェック
                If iID = WEBDATA_HCD Then
                    bFlg = MaintenanceEx(bMsg, True, bLogin, bLogin)
                Else
                    bFlg = MaintenanceEx(bMsg, True, bLogin, False)
                End If
            ElseIf bFlg = False AndAlso m_iRalbeto > WEBDATA_NONE Then
                ' A member number with the executables missing yields False.
                Try
                    bFlg = False
                Catch ex As Exception
                    bFlg = False
                End Try
            Else
                bFlg = False
            End If
        End If

        Return bFlg
    End Function
    ''' <summary>
    ''' サンパイAsp接続チェックルーチン
    ''' </summary>
    ''' <param name="sUrl">ホームページURL</param>
    ''' <returns>Boolean True:正常  False:エラー</returns>
    Public Function SanpaiNetCheck(ByVal sUrl As String) As Boolean
        ' The Uri is built first, so an empty or malformed sUrl throws before any check runs.
        Dim stUri As New System.Uri(sUrl)
        Dim cFtp As CFtpEx = Nothing
        Dim iKbn As Integer = &HFF
        Dim bFlg As Boolean = False

        ' Unlike RalbetoIDCheck, only bits 1, 2 and 16 are tested, and the ping goes to the host
        ' of sUrl rather than the FTP server. With no web kind the result is False.
        If m_iWeb <> WEBDATA_NONE Then
            iKbn = CheckOK_()

            ' 接続チェック
            If (iKbn And 1) <> 0 AndAlso My.Computer.Network.IsAvailable = False Then
                bFlg = False
            ElseIf (iKbn And 2) <> 0 AndAlso My.Computer.Network.Ping(stUri.Host) = False AndAlso My.Computer.Network.Ping(stUri.Host) = False AndAlso My.Computer.Network.Ping(stUri.Host) = False Then
                bFlg = False
            ElseIf (iKbn And 16) <> 0 AndAlso FtpOpen_(cFtp) = False Then
                bFlg = False
            Else
                bFlg = True
            End If
        End If

        FtpClose_(cFtp)
        ' 返り値設定
        Return bFlg
    End Function

    ''' <summary>
    ''' ＡＳＰにログインできるか？
    ''' </summary>
    ''' <returns>False=無効、True=有効</returns>
    Private Function IsExistsAsp_(Optional ByVal sPath As String = "") As Boolean
        Dim bFlg As Boolean = False
        If sPath = "" Then
            ' The Ichiro.Exe check below always looks in the same folder as SanpaiWEB.Exe, because
            ' sPath is never empty by then.
            sPath = My.Application.Info.DirectoryPath & "\SanpaiWEB.Exe"
        Else
            sPath = sPath & "\SanpaiWEB.Exe"
        End If
        bFlg = File.Exists(sPath)

        If bFlg = True Then
            If sPath = "" Then
                sPath = My.Application.Info.DirectoryPath & "\Ichiro.Exe"
            Else
                sPath = Path.GetDirectoryName(sPath) & "\Ichiro.Exe"
            End If
            bFlg = File.Exists(sPath)
        End If

        Return bFlg
    End Function

    ''' <summary>
    ''' サンパイ　WEBチェック情報(1001-11)をDBから読み込む
    ''' </summary>
    Private Function CheckOK_() As Integer
        ' Defaults to &HFF when code 1001-11 is absent.
        Dim iKbn As Integer = &HFF
        Dim sQuestion As String = ""

        ' サンパイASP機能使用チェック
        sQuestion = CSmsdb.GetRalbetoCode(1001, 11, 1)


        ' An empty code 1001-11 keeps &HFF, so every connection check in RalbetoIDCheck and
        ' SanpaiNetCheck runs.
        If sQuestion <> "" Then
            ' The stored code is read as binary digits, with the last digit as bit 1. For example,
            ' "10110" parses to 10110, which is read in base 2 as 22, so bits 2, 4 and 16 are set.
            ' A non-numeric code gives 0, which disables every check. A digit other than 0 or 1
            ' makes Convert.ToInt32 throw.
            Integer.TryParse(sQuestion, iKbn)
            iKbn = Convert.ToInt32(CStr(iKbn), 2)
        End If

        Return iKbn
    End Function

    ''' <summary>
    ''' サンパイ　FTPチェック情報(1001-10)をDBから読み込む
    ''' </summary>
    Private Function CheckFtp_() As Boolean
        Dim bFlg As Boolean = False
        ' Code 1001-10 decides m_bFtp: empty means True; otherwise the string is converted
        ' implicitly to Boolean, so "False" or "0" give False and an unconvertible value throws.
        Dim sQuestion As String = CSmsdb.GetRalbetoCode(1001, 10, 1)
        ' サンパイFTP機能使用チェック

        If sQuestion.Length = 0 Then
            bFlg = True
        Else
            bFlg = sQuestion
        End If
        Return bFlg
    End Function


    ''' <summary>
    ''' バージョン文字列の取得
    ''' </summary>
    ''' <param name="iKbn">プログラム区分１=ICHIRO2、２=産廃WEB、３>SanpaiWEB</param>
    Public Function GetVersion(ByVal iKbn As Integer) As String
        Dim sVer As String = ""

        ' Returns an empty string for any iKbn other than 1 to 3. Under ZENDAVO, kinds 1 (when
        ' Ichiro.Exe is absent) and 3 fall back to the executing assembly's own file version.
        Select Case iKbn
            Case 1
                'ICHIRO2の場合は産廃WEBフォルダ内のICHIRO.exeのバージョン
                If CSmsdb.GetEnvironmentVariable("SANPAI") = "ZENDAVO" AndAlso File.Exists(My.Application.Info.DirectoryPath & "\Ichiro.Exe") = False Then
                    sVer = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileVersion
                Else
                    sVer = System.Diagnostics.FileVersionInfo.GetVersionInfo(My.Application.Info.DirectoryPath & "\Ichiro.Exe").FileVersion
                End If
            Case 2
                'このアセンブリのバージョン
                sVer = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileVersion
            Case 3
                ' SANPAI WEB／SanpaiWebからの呼び出し時はSanpaiWEB.Exeのバージョン
                If CSmsdb.GetEnvironmentVariable("SANPAI") = "ZENDAVO" Then
                    sVer = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileVersion
                Else
                    sVer = System.Diagnostics.FileVersionInfo.GetVersionInfo(My.Application.Info.DirectoryPath & "\SanpaiWEB.Exe").FileVersion
                End If

        End Select
        Return sVer
    End Function

    Public Function Maintenance() As Boolean
        ' Uses bJw False, so JWNET maintenance replies 4 and 5 always yield False here.
        Return Maintenance_()
    End Function
    ''' <summary>
    ''' データセットのメンテナンスフラッグをチェック
    ''' </summary>
    ''' <returns>False=地状態（１、２、３）、True=正常など</returns>
    Private Function Maintenance_(Optional ByVal bMsg As Boolean = True) As Boolean
        Return MaintenanceEx(bMsg, False, False, False)
    End Function

    ''' <summary>
    ''' サンパイWEB(m_iWeb =1 HCD)の場合へチェック後メンテナンスフラッグをチェック
    ''' </summary>
    ''' <returns>False=地状態（１、２、３）、True=正常など</returns>
    Public Function MaintenanceEx(ByVal bMsg As Boolean, ByVal bJw As Boolean, ByVal bLogin As Boolean, ByVal bSmscd As Boolean) As Boolean
        Dim sResTxt As String = ""
        Dim sUrl As String = ""
        Dim sPostData As String = ""
        Dim bFlg As Boolean = False

        ' With no configured server, the result stays False and nothing is sent.
        If m_sUrl <> "" Then    'FTPアドレスが取得出来たら

            ' Posts three version fields; Version1 and Version both carry GetVersion(3), and
            ' Version2 carries GetVersion(1).
            sPostData = "Version1=" & GetVersion(3)
            sPostData = sPostData & "&Version2=" & GetVersion(1)
            sPostData = sPostData & "&Version=" & GetVersion(3)
            ' Swaps the file name "upload.php" for "maintenance.php" in m_sUrl, then rewrites a
            ' www3 host prefix to the www host, so the HCD server is checked at the main host.
            sUrl = m_sUrl.Replace(Path.GetFileName(m_sUrl), "maintenance.php")
            ' メンテナンスシステム　１次利用チェックサーバー
            Dim sSvr As String = sUrl.Replace("https://www3.", "https://www.")
            Dim sResErr As String = Nothing
            Dim exWeb As WebException = Nothing
            ' A failed request or a non-numeric reply returns False without any message.
            If RunScript_(sSvr, sResTxt, sPostData, sResErr, exWeb, False, "", "", "") = False Then
                bFlg = False
            ElseIf IsNumeric(sResTxt) = True Then
                ' Replies 0 and 10 allow operation, 10 with a warning. Replies 4 and 5 allow only
                ' when bMsg and bJw are both True; then bLogin controls the notice and bSmscd
                ' records the time into code 1001-1. Every other listed code refuses.
                Select Case CInt(sResTxt)
                    Case 1, 2
                        If bMsg Then
                            MessageBox.Show("現在、ＡＳＰサーバがメンテナンス中のため動作を中断しました。" & vbCrLf & "ご迷惑をおかけして申し訳ありません。", "メンテナンス", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 3
                        If bMsg Then
                            MessageBox.Show("ＳＭＳ_ＡＳＰシステムをバージョンアップしてください。", "バージョンアップ要請", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 4, 5
                        If bMsg = False Then
                        ElseIf bJw = True Then
                            If bLogin Then
                                MessageBox.Show("現在、ＪＷＮＥＴサーバがメンテナンス中です。" & vbCrLf & "ご注意ください。", "ＪＷＮＥＴ メンテナンス", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                            If bSmscd Then
                                Call CSmsdb.SetRalbetoCode(1001, 1, Now.ToString("yyyy/MM/dd"), Now.ToString, My.Settings.UserID, "===　最終ダウンロード時刻（ＪＷ　メンテナンス自動登録）　===")
                            End If
                            bFlg = True
                            Return bFlg
                        Else
                            MessageBox.Show("現在、ＪＷＮＥＴサーバがメンテナンス中のため動作を中断しました。" & vbCrLf & "ご迷惑をおかけして申し訳ありません。", "ＪＷＮＥＴ メンテナンス", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 6
                        If bMsg Then
                            MessageBox.Show("現在、ＡＳＰサーバがメンテナンス中のため動作を中断しました。" & vbCrLf & "ご迷惑をおかけして申し訳ありません。", "定時メンテナンス", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 8
                        If bMsg Then
                            MessageBox.Show("データベースのバックアップを行った後" & vbCrLf & "産廃イチローシステムをバージョンアップしてください。", "バージョンアップ要請", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 7
                        If bMsg Then
                            MessageBox.Show("現在、ＡＳＰサーバがメンテナンス中のため動作を中断しました。" & vbCrLf & "ご迷惑をおかけして申し訳ありません。", "ＡＳＰサーバ試験運用中", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        bFlg = False
                        Return bFlg
                    Case 10
                        If bMsg Then
                            MessageBox.Show("現在、アクセスが集中しているため送受信を制限しています。" & vbCrLf & "ご迷惑をおかけして申し訳ありません。", "ＡＳＰサーバアクセス集中警報", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                        bFlg = True
                        Return bFlg
                    Case 0
                        bFlg = True
                    Case Else
                        ' Unlisted reply codes show this message even when bMsg is False.
                        MessageBox.Show("緊急事態です。", "Ｅｍｅｒｇｅｎｃｙ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        bFlg = False
                        Return bFlg
                End Select
            End If
        End If
        'メッセージ表示
        Return bFlg
    End Function

End Class
