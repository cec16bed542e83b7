Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Threading
Imports RALBETO.CInz
Imports RALBETO.CMani
Imports RALBETO.CInfo
Imports RALBETO.CSysInfo
Imports RALBETO.CIni
Imports RALBETO.CSmsdb

Partial Public Class Cls_WebData
    Implements IDisposable

    ''' <summary>
    ''' The address RunScript_ targets in GetAspNo when iKbn is 9.
    ''' </summary>
    Const WEBDATA_SVRDEMO As String = "http://www4.manifest-service.example/usesvr.php"
    ''' <summary>
    ''' The address RunScript_ targets in GetAspNo when iKbn is 8.
    ''' </summary>
    Const WEBDATA_SVRDEVP As String = "https://www4.manifest-service.example/usesvr.php"

    '接続県/---------------------------------------------------------------------------
    Private Function IsExistPref_(ByVal sBuf As String) As Boolean

        ' True when sBuf starts with one of the 47 prefecture names: 44 of them are three
        ' characters long and three are four characters long. sBuf must not be Nothing, because
        ' .Length is read first.
        Dim bRtn As Boolean = False
        ' With fewer than 3 characters no name can match, and Substring(0, 3) would throw, so the
        ' result is False.
        Select Case sBuf.Length
            Case Is < 3
                bRtn = False
            Case Else
                Select Case sBuf.Substring(0, 3)
                    Case "北海道", "青森県", "岩手県", "秋田県", "宮城県", "山形県", "福島県", _
                         "茨城県", "栃木県", "群馬県", "千葉県", "埼玉県", "東京都", "新潟県", _
                         "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", _
                         "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", _
                         "鳥取県", "島根県", "岡山県", "広島県", "山口県", "香川県", "愛媛県", _
                         "徳島県", "高知県"
                        bRtn = True
                    Case "福岡県", "佐賀県", "長崎県", "大分県", "熊本県", _
                         "宮崎県", "沖縄県"
                        bRtn = True
                    Case Else

                        ' Reached only when the first three characters matched nothing. A name
                        ' like "神奈川県横浜市" matches here on its first four characters. A
                        ' three-character input cannot match and skips the Substring call.
                        If sBuf.Length >= 4 Then
                            Select Case sBuf.Substring(0, 4)
                                Case "神奈川県", "和歌山県", "鹿児島県"
                                    bRtn = True
                                Case Else
                                    bRtn = False
                            End Select
                        Else
                            bRtn = False
                        End If
                End Select
        End Select

        Return bRtn

    End Function

    '使用チェック---------------------------------------------------------------------------
    Public Function UseCheck(ByVal iRalbeto As Integer, ByVal sPass As String, ByVal iTcd As Integer, ByVal iTcd2 As Integer, _
                             ByVal iTcd3 As Integer, ByVal iScd As Integer, ByVal iScd2 As Integer, ByVal iScd3 As Integer) As Integer

        ' The result stays 0 unless the FTP open succeeds and the script reply parses as an
        ' integer.
        UseCheck = 0

        Dim oFtpEx As CFtpEx = Nothing

        MakeWebDir_()
        ' GetUseCheck_ runs only after a successful FtpOpen_. FtpClose_ below runs whether or not
        ' the open succeeded.
        If FtpOpen_(oFtpEx) Then
            UseCheck = GetUseCheck_(iRalbeto, sPass, iTcd, iTcd2, iTcd3, iScd, iScd2, iScd3)
        End If
        FtpClose_(oFtpEx)

    End Function

    '使用チェック結果--------------------------------
    Private Function GetUseCheck_(ByVal iRalbeto As Integer, ByVal sPass As String, ByVal iTcd As Integer, ByVal iTcd2 As Integer, _
                                  ByVal iTcd3 As Integer, ByVal iScd As Integer, ByVal iScd2 As Integer, ByVal iScd3 As Integer) As Integer

        Dim sPrm As String = ""
        Dim sRec As String = ""
        Dim iRec As Integer = 0

        sPrm = "ralbeto_id=" & iRalbeto.ToString & "&pass=" & sPass & "&t_code=" & iTcd.ToString & "&s_code=" & iScd.ToString & "&"
        sPrm = sPrm & "t2_code=" & iTcd2.ToString & "&t3_code=" & iTcd3.ToString & "&s2_code=" & iScd2.ToString & "&s3_code=" & iScd3.ToString

        If RunScript_(m_sUseCk, sRec, sPrm, Nothing, Nothing, False, "", "", "") Then
            ' TryParse leaves iRec at 0 when the reply is not an integer. A failed call and an
            ' unreadable reply therefore both give 0.
            Integer.TryParse(sRec, iRec)
        End If

        Return iRec

    End Function

    '管理No取得.2019/11/4---------------------------------------------------------------------------.
    Public Function GetAspNo(ByVal iRalbeto As Integer, ByVal iKbn As Integer) As String

        Dim sPrm As String = ""
        Dim sRec As String = ""
        Dim sAsp As String = ""
        Dim sTime As String = ""
        Dim stmpb As String()

        ' The parameters carry the ralbeto id and GetVersion(2); the same string is sent on every
        ' request below.
        sPrm = "ralbeto_id=" & iRalbeto.ToString & "&Ver=" & GetVersion(2)

        ' The time stored under code 1001/13/2 decides whether the number stored under 1001/13/1
        ' can be reused. When no time is stored, the server is always asked.
        sTime = CSmsdb.GetRalbetoCode(1001, 13, 2)
        If sTime = "" Then
            ' iKbn picks the server: 1 the fixed address, 8 and 9 the two constants above. Any
            ' other value leaves sAsp empty and no request is made.
            Select Case iKbn
                Case 1
                    RunScript_("https://www.manifest-service.example/usesvr.php", sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                Case 8
                    RunScript_(WEBDATA_SVRDEVP, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                Case 9
                    RunScript_(WEBDATA_SVRDEMO, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                Case Else
                    sAsp = ""
            End Select
            If Not sAsp = "" Then
                ' The reply is comma-separated and only its first field is kept. For example,
                ' "123,xyz" gives "123".
                stmpb = sAsp.Split(CChar(","))
                ' An empty first field, such as a reply of ",xyz", triggers exactly one retry on
                ' the same server.
                If stmpb(0) = "" Then
                    Select Case iKbn
                        Case 1
                            RunScript_("https://www.manifest-service.example/usesvr.php", sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                        Case 8
                            RunScript_(WEBDATA_SVRDEVP, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                        Case 9
                            RunScript_(WEBDATA_SVRDEMO, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                        Case Else
                            sAsp = ""
                    End Select
                    If Not sAsp = "" Then
                        stmpb = sAsp.Split(CChar(","))
                    Else
                        GoTo PROC_EXIT
                    End If
                End If
                sAsp = stmpb(0)
            End If
        Else
            ' The stored number is reused only if the stored time falls on today's calendar day.
            ' CDate throws if the stored text is not a date.
            If CDate(sTime).ToString("yyyyMMdd") = Now.ToString("yyyyMMdd") Then
                sAsp = CSmsdb.GetRalbetoCode(1001, 13, 1)
            End If
            If sAsp = "" Then
                Select Case iKbn
                    Case 1
                        RunScript_("https://www.manifest-service.example/usesvr.php", sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                    Case 8
                        RunScript_(WEBDATA_SVRDEVP, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                    Case 9
                        RunScript_(WEBDATA_SVRDEMO, sAsp, sPrm, Nothing, Nothing, False, "", "", "")
                    Case Else
                        sAsp = ""
                End Select
                ' This branch has no retry. An empty reply splits into one empty element, so "" is
                ' returned.
                stmpb = sAsp.Split(CChar(","))
                sAsp = stmpb(0)
            End If
        End If
PROC_EXIT:

        Return sAsp

    End Function

    Public Function GetDwFile(ByVal sFile As String) As String
        ' Maps an upload file name to its result name, e.g. "A_INP.DAT" to "A_OUT.DAT". The
        ' replace is case-sensitive, and names without "_INP.DAT" come back unchanged.
        GetDwFile = sFile.Replace("_INP.DAT", "_OUT.DAT")   '.2020/02/06
    End Function

    'ユーザーチェック----------------------------------------------------------------
    Public Function GetAspUser(ByVal iUser As Integer, ByVal sPass As String, ByRef iWeb As Integer, Optional ByVal iID As Integer = 0) As Boolean

        Dim bRtn As Boolean = True

        Try
            ' While m_iWeb is 1, the development or demo password first calls DoNew_ with 8 or 9,
            ' the same codes GetAspNo uses for the two constant servers.
            If m_iWeb = 1 Then
                If sPass = "<DEVP_PASSWORD>" Then
                    DoNew_(8)
                End If
            End If

            If m_iWeb = 1 Then
                If sPass = "<DEMO_PASSWORD>" Then
                    DoNew_(9)
                End If
            End If

            ' A valid password must also pass SanpaiWebCheckEx. Otherwise m_iWeb becomes 0, which
            ' makes IsUpload_ return False, so no upload runs.
            bRtn = GetAspUser_(iUser, sPass)
            If bRtn Then
                If SanpaiWebCheckEx(Nothing, iID, True, True) = True Then
                    'OK
                    m_iWeb = m_iWeb
                Else
                    'NG
                    m_iWeb = 0
                End If
            Else
                m_iWeb = 0
            End If

            ' The caller's iWeb receives m_iWeb only when no exception occurs; after an exception
            ' it keeps the value passed in.
            iWeb = m_iWeb

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラータイトル", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return bRtn

    End Function

    Private Function GetAspUser_(ByVal iUser As Integer, ByVal sPass As String) As Boolean

        ' The stored password for iUser, compared with sPass first.
        Dim sPas2 As String = GetDataKing.UserPassword(iUser)

        ' bLin is True when IsExistsAsp_("") is True, when SANPAI is ZENDAVO or RALBETO, or when
        ' m_iRalbeto is 0. Several fixed passwords below are accepted for user 0 only under bLin.
        Dim bLin As Boolean = IsExistsAsp_("")
        Dim bRes As Boolean = False

        If bLin = False Then
            Select Case GetEnvironmentVariable("SANPAI")
                Case "ZENDAVO", "RALBETO"
                    bLin = True
                Case Else
                    If m_iRalbeto = 0 Then
                        bLin = True
                    End If
            End Select
        End If

        ' Checked in order: the stored password; then the fixed passwords for user 0 when bLin;
        ' then the real password for user 0 without bLin; and last the development or demo
        ' password for any user.
        If sPas2 = sPass Then
            bRes = True
        ElseIf sPass = "<TEST_PASSWORD>" AndAlso iUser = 0 AndAlso bLin Then  'テストパスによる
            bRes = True
        ElseIf sPass = "<TEST_USER_PASSWORD>" AndAlso iUser = 0 AndAlso bLin Then  'テストパスによる
            bRes = True
        ElseIf sPass = "<REAL_PASSWORD>" AndAlso iUser = 0 AndAlso bLin Then
            bRes = True
        ElseIf sPass = "<DEVP_PASSWORD>" AndAlso iUser = 0 AndAlso bLin Then
            bRes = True
        ElseIf sPass = "<DEMO_PASSWORD>" AndAlso iUser = 0 AndAlso bLin Then
            bRes = True
        ElseIf sPass = "<REAL_PASSWORD>" AndAlso iUser = 0 Then
            bRes = True
            '.2020/05/08
        ElseIf sPass = "<DEVP_PASSWORD>" OrElse sPass = "<DEMO_PASSWORD>" Then
            bRes = True
        Else
            bRes = False
        End If

        Return bRes

    End Function

    '実績データＵＰ(古いv.6)-------------------------------------------------
    Public Sub Edi_UpLoad()

        ' IsUpload_ gates the whole upload: web mode on, maintenance check passed and within
        ' service hours.
        If IsUpload_() Then

            DebugLog("1" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & m_sLFile, Nothing)

            ' The buffered lines go to the CSV first. Then the loop polls every m_iSleep
            ' milliseconds for up to 60 seconds until m_iThread falls to 5 or below.
            If DoWriteCsv_() Then
                'スレッド終了クリアーはここで行っている

                Dim dat As Date = Now.AddSeconds(60)
                While (dat >= Now)
                    If (m_iThread <= 5) Then Exit While
                    Thread.Sleep(m_iSleep)
                End While

                ' If the count is still above 5 after 60 seconds, no thread starts, although the
                ' CSV has already been written and the buffer cleared.
                If m_iThread <= 5 Then

                    DebugLog("2" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & m_sLFile, Nothing)

                    ' A background thread does not keep the process alive when the program exits.
                    Dim th As System.Threading.Thread = New System.Threading.Thread(New ThreadStart(AddressOf DoThreadWebUp_))
                    th.IsBackground = True
                    th.Start()

                End If

            End If

        End If

    End Sub

    '実績データＵＰ(新v.8)---------------------------------------------------------
    Public Function Edi_UpLoad(ByVal sUFile As String, ByVal sDFile As String, ByVal bMsg As Boolean) As Boolean
        Return Edi_UploadEx(sUFile, sDFile, bMsg, False)
    End Function

    Public Function Edi_UploadEx(ByVal sUFile As String, ByVal sDFile As String, ByVal bMsg As Boolean, ByVal bDoevent As Boolean) As Boolean

        ' Order: delete the old local and remote result, upload, call the host, delete the upload,
        ' then download and delete the result. Each step runs only if the one before succeeded.
        Dim iRes As Boolean = False

        If IsUpload_() Then

            Dim oFtpEx As CFtpEx = Nothing
            Dim sRFile As String = ""
            Dim sResult As String = ""

            ' With bMsg False the hours check is skipped and the upload proceeds.
            If IsTimeLimitEx_(bMsg) Then

                ' Deleting first means any file at sDFile afterwards came from this run.
                If File.Exists(sDFile) Then
                    File.Delete(sDFile)
                End If

                ' A result left on the server under the same name is removed before the upload. If
                ' that delete fails, nothing is uploaded.
                sRFile = m_sFtpDW & Path.GetFileName(sDFile)

                If FtpDelete_(oFtpEx, sRFile, Path.GetFileName(sDFile)) Then
                    ' The file goes to m_sFtpUP with mode "0777". DirectJwnet_ is then given only
                    ' the bare file names.
                    If FtpUpload_(oFtpEx, m_sFtpUP, sUFile, "0777") Then

                        'ホスト呼出し
                        iRes = DirectJwnet_(Path.GetFileName(sUFile), Path.GetFileName(sDFile), sResult)
                        If iRes Then

                            'WEBから削除
                            sRFile = m_sFtpUP & Path.GetFileName(sUFile)
                            ' The uploaded file is removed from the server before the host's
                            ' result is examined, so even an "NG" result leaves no upload behind.
                            iRes = FtpDelete_(oFtpEx, sRFile, Path.GetFileName(sUFile))
                            If iRes Then

                                '.2020/12/23
                                If sResult = "NG" Then
                                    ' An "NG" result from the host returns False without
                                    ' downloading anything.
                                    iRes = False
                                Else

                                    'ＷＥＢからダウンロード
                                    iRes = FtpDownload_(oFtpEx, m_sFtpDW & Path.GetFileName(sDFile), sDFile, bDoevent)
                                    ' Only these last two steps show messages; failures earlier in
                                    ' the chain return False silently.
                                    If iRes Then

                                        '入荷ファイル削除
                                        sRFile = m_sFtpDW & Path.GetFileName(sDFile)
                                        iRes = FtpDelete_(oFtpEx, sRFile, Path.GetFileName(sDFile))
                                        If iRes = False Then
                                            MessageBox.Show("ＷＥＢサイトのファイルの削除に失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                        End If
                                    Else
                                        MessageBox.Show("ローカルパソコンのダウンロードに失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If


            ' The same oFtpEx passes through every FTP helper above and is closed here on every
            ' path past IsUpload_.
            FtpClose_(oFtpEx)

        End If

        Return iRes

    End Function

    Public Sub EraseCsvData()

        ' Clearing the buffer means the next DoWriteCsv_ writes nothing until lines are added
        ' again.
        m_sLine = Nothing

    End Sub

    'ＣＳＶファイル書き込み----------------------------------------------------------
    Private Function DoWriteCsv_() As Boolean

        Dim writer As StreamWriter = Nothing
        Dim sLine As String = ""
        Dim dat As Date = Now.AddSeconds(60)
        Dim bRes As Boolean = False

        '/実績ＣＳＶ作成
        m_sLFile = GetAspFile_(1)

        Try

            ' The file from GetAspFile_(1) is opened for appending in EUC-JP, so repeated calls
            ' add to the same file.
            writer = New StreamWriter(m_sLFile, True, Encoding.GetEncoding("EUC-JP"))

            ' An empty buffer still creates or opens the file and counts as success.
            If (m_sLine Is Nothing) Then
            Else
                ' Each buffered string is written as is, with no separator added, so each string
                ' must carry its own line break.
                For Each sLine In m_sLine
                    writer.Write(sLine)
                Next
            End If

            writer.Close()
            writer.Dispose()
            bRes = True

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "DoWriteCsv_", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' This also closes the writer when Write throws.
        If writer Is Nothing = False Then
            writer.Close()
            writer.Dispose()
        End If

        ' The buffer is cleared only after a successful write, so the lines are kept for a later
        ' attempt if writing fails.
        If bRes Then
            EraseCsvData()
        End If

        Return bRes

    End Function

    'アップチェック---------------------------------------------------------
    Private Function IsUpload_(Optional ByVal bZendavo As Boolean = False) As Boolean

        Dim bRtn As Boolean = False

        ' Exit Function returns the default False, as do the other early exits below.
        If m_iWeb = 0 Then Exit Function

        If MaintenanceEx(True, True, False, False) = False Then Exit Function

        ' IsAspLimit_ can show a message itself when the time is outside service hours.
        If IsAspLimit_() Then

            '本社導入の場合は飛び越し
            If m_iWeb = 1 Then
                ' With m_iWeb 1, SANPAI set to RALBETO and an id below 900000000, the upload is
                ' refused.
                If m_iRalbeto < 900000000 AndAlso GetEnvironmentVariable("SANPAI") = "RALBETO" Then
                    Exit Function
                End If
            End If

            'NCS用
            If bZendavo = True Then
                ' Checked only when bZendavo is True: web mode 1 under SANPAI=ZENDAVO is refused.
                If m_iWeb = 1 AndAlso GetEnvironmentVariable("SANPAI") = "ZENDAVO" Then
                    Exit Function
                End If
            End If

            bRtn = True

        End If

        Return bRtn

    End Function

    'アップロード時間チェック----------------------------------------------------------
    Private Function IsTimeLimitEx_(ByVal bMsg As Boolean) As Boolean

        Dim bRes As Boolean = True
        Dim sTime As String = Now.ToString("HHmmss")
        Dim olspn As TimeSpan

        ' m_datTime Nothing means no reference time, so the result is False.
        If m_datTime Is Nothing Then
            bRes = False
            Exit Function
        End If

        '前回の止め時間-------
        olspn = New TimeSpan(Now.Subtract(m_datTime(2)).Ticks)

        If bMsg = True Then

            Select Case m_iWeb

                Case 1

                    ' The bounds are inclusive: "205000" passes and "205001" fails.
                    If m_datTime(1).Add(olspn).ToString("HHmmss") < "060000" OrElse m_datTime(1).Add(olspn).ToString("HHmmss") > "205000" Then
                        bRes = False
                        MessageBox.Show("接続時間外です。" & vbCrLf & _
                                        "接続時間は、６：００～２０：５０です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case 8, 9

                    If m_datTime(1).Add(olspn).ToString("HHmmss") < "090000" OrElse m_datTime(1).Add(olspn).ToString("HHmmss") > "180000" Then
                        bRes = False
                        MessageBox.Show("接続時間外です。" & vbCrLf & _
                                        "接続時間は、９：００～１８：００です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case Else
                    ' Any m_iWeb other than 1, 8 or 9 is always treated as out of hours.
                    bRes = False
                    MessageBox.Show("接続時間外です。" & vbCrLf & _
                                    "接続時間は、６：００～２０：５０です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        Else
            bRes = True
        End If

        Return bRes

    End Function

    'アップロード利用時間チェック----------------------------------------------------------
    Private Function IsAspLimit_() As Boolean

        Dim bRes As Boolean = True
        Dim olspn As TimeSpan

        If m_datTime Is Nothing Then
            bRes = False
            Exit Function
        End If

        '前回の止め時間-------
        olspn = New TimeSpan(Now.Subtract(m_datTime(2)).Ticks)

        ' Modes 8 and 9 have no limit, mode 1 is limited to 04:00–23:50, and any other mode is
        ' refused.
        Select Case m_iWeb

            Case 8, 9
            Case 1

                If m_datTime(1).Add(olspn).ToString("HHmmss") < "040000" OrElse m_datTime(1).Add(olspn).ToString("HHmmss") > "235000" Then
                    bRes = False
                    MessageBox.Show("電子マニフェスト利用時間外です。" & vbCrLf & _
                                    "利用時間は、４：００～２３：５０です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Case Else
                bRes = False
        End Select

        Return bRes

    End Function

    'ＥＤＩ用の予約リスト----------------------------------------------------------
    Public Sub EdiYoyakuList(ByVal iPrint As Integer, ByVal sSDate As String, ByVal sEDate As String, ByVal sFile As String)

        ' A WebException object is created up front so that oExc.Message can be shown even when
        ' RunScript_ has not replaced it.
        Dim oExc As New System.Net.WebException
        Dim oFtpEx As CFtpEx = Nothing
        Dim sPrm As String = ""
        Dim sRec As String = ""
        Dim bRtn As Boolean = False

        ' FtpOpen_ is attempted only when web mode is on. FtpClose_ below runs in either case.
        If m_iWeb <> 0 AndAlso FtpOpen_(oFtpEx) Then

            sPrm = "ralbeto_id=" & m_iRalbeto.ToString

            sPrm = sPrm & "&print=" & iPrint
            sPrm = sPrm & "&sdate=" & sSDate
            sPrm = sPrm & "&edate=" & sEDate
            sPrm = sPrm & "&file=" & sFile

            'www3は不適のため
            bRtn = RunScript_(m_sYlist.Replace("https://www3.", "https://www."), Nothing, sPrm, sRec, oExc, True, "", "", "")

            ' The result is always saved as YoyakuList.dat in m_sLPath, whatever name sFile gives
            ' on the server.
            If (bRtn = False And sRec = "timeout") Then
                'タイムアウトの場合、というかデータがあるかないかはファイルＤＬで確認できそう
                If FtpDownload_(oFtpEx, m_sFtpDW & sFile, m_sLPath & "YoyakuList.dat") Then
                    ' A failed remote delete is ignored; the downloaded file stays usable.
                    If FtpDelete_(oFtpEx, m_sFtpDW & sFile, sFile) = False Then
                    End If
                End If
            ElseIf (bRtn = False And sRec <> "") Then
                ' Reached when the call failed with some text in sRec other than "timeout".
                MessageBox.Show(oExc.Message, "Edi_YoyakuList", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf FtpDownload_(oFtpEx, m_sFtpDW & sFile, m_sLPath & "YoyakuList.dat") Then
                If FtpDelete_(oFtpEx, m_sFtpDW & sFile, sFile) = False Then
                End If
            End If

        End If

        FtpClose_(oFtpEx)

    End Sub

End Class
