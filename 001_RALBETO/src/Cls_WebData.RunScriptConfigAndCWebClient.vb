' Posts form data to web scripts, handles a fallback path, syncs a connection string between
' config files, adds database columns, and writes debug logs. The request path runs RunScriptEx_
' through SanpaiNetCheck, an optional m_iSleep pause and a CWebClient upload, whose timeout comes
' from m_iReqTime via CWebClient.GetWebRequest. DirectJwnet_ builds a form post and, when its
' first call fails, either asks FtpFileExists_ whether the download file is on the FTP side
' (status "timeout") or retries once after m_iSleep (any other non-empty status). DebugLog writes
' tab-separated lines headed by the time and the caller's method name.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports System.Windows.Forms
Imports RALBETO.dsSanpaiWEB
Imports RALBETO.dsSanpaiWEBTableAdapters
Imports RALBETO.Exe.HttpHelper
Imports System.Xml

Partial Public Class Cls_WebData
    Implements IDisposable

#Region "低レベル"

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <param name="sUrl">アドレス</param>
    ''' <param name="sRet">結果文字列</param>
    ''' <param name="sPost">送信文字列</param>
    ''' <param name="sStatus">0：ステータス 1：タイムアウト</param>
    ''' <param name="oEx"></param>
    ''' <param name="bWait"></param>
    ''' <param name="sEnc">文字列をエンコーディング(""：ASCII)</param>
    ''' <param name="sUser"></param>
    ''' <param name="sPass"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RunScriptEx_(ByVal sUrl As String, ByRef sRet As String, Optional ByVal sPost As String = "", _
                                       Optional ByRef sStatus As String = Nothing, Optional ByRef oEx As WebException = Nothing, _
                                 Optional ByVal bWait As Boolean = True, Optional ByVal sEnc As String = "", _
                                 Optional ByVal sUser As String = "", Optional ByVal sPass As String = "") As Boolean

        ' Called with no file name, so DebugLog writes this IN entry, and the OUT entry below,
        ' only when its debug.cfg flag file exists.
        Cls_WebData.DebugLog("IN" & vbTab & sRet & vbTab & sPost & vbTab & sRet & vbTab & sStatus & vbTab & bWait & vbTab & sEnc & vbTab & sUser & vbTab & sPass)
        Dim oReq As CWebClient = Nothing
        Dim netCre As New NetworkCredential(sUser, sPass)
        Dim btPost() As Byte = Nothing
        Dim btRet() As Byte = Nothing
        Dim bRet As Boolean = False

        Try
            '==========================================
            '環境変数の読み込みチェック
            '==========================================
            If SanpaiNetCheck(sUrl) = False Then Exit Try

            ' Reached only when SanpaiNetCheck passes; otherwise Exit Try skips to Finally,
            ' returning False with sRet left as the caller passed it.
            sRet = ""

            If bWait = True Then
                ' bWait defaults to True, so every call pauses m_iSleep milliseconds unless the
                ' caller opts out.
                Thread.Sleep(m_iSleep)
            End If


            ' Assigning ServicePointManager's callback is process-wide, so it also governs
            ' certificate checks for every later HTTPS request in the process, not only this one.
            System.Net.ServicePointManager.ServerCertificateValidationCallback = _
               New System.Net.Security.RemoteCertificateValidationCallback(AddressOf RemoteCertificateValidationCallback)
            ' A null or empty post becomes a single space, so UploadData always sends a body of at
            ' least one byte.
            If sPost Is Nothing OrElse sPost.Length = 0 Then sPost = " "
            ' Encoding.ASCII turns each non-ASCII character into "?", so callers must URL-encode
            ' such text before passing it in.
            btPost = Encoding.ASCII.GetBytes(sPost)
            oReq = New CWebClient(m_iReqTime)
            oReq.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
            ' Credentials are attached only when both user and password are non-empty; with either
            ' one blank the request goes out anonymously.
            If sUser <> "" And sPass <> "" Then
                oReq.Credentials = netCre
            End If
            btRet = oReq.UploadData(sUrl, btPost)
            ' Reply decoding: empty sEnc uses ASCII, otherwise a named encoding such as
            ' "shift_jis"; an unknown name throws, which the general Catch turns into a message
            ' box and False.
            If sEnc = "" Then
                sRet = Encoding.ASCII.GetString(btRet)
            Else
                sRet = Encoding.GetEncoding(sEnc).GetString(btRet)
            End If
            bRet = True
        Catch exWeb As WebException
            ' A caller that omits sStatus gets a message box and False; one that passes a variable
            ' gets True with the exception in oEx and its status lowercased, e.g.
            ' WebExceptionStatus.Timeout becomes "timeout", so True here means "request attempted,
            ' inspect sStatus".
            If sStatus Is Nothing Then
                bRet = False
                MessageBox.Show(exWeb.Message, "RunScript1", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                bRet = True
                oEx = exWeb
                sStatus = exWeb.Status.ToString.ToLower
            End If
        Catch ex As Exception
            ' Any other exception, including a bad encoding name, always shows a message box and
            ' returns False whether or not sStatus was passed.
            MessageBox.Show(ex.Message, "RunScript2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            bRet = False
        Finally
            ' The client is disposed on every path, including early exit and exceptions.
            If oReq IsNot Nothing Then oReq.Dispose()
        End Try
        Cls_WebData.DebugLog("OUT" & vbTab & sRet & vbTab & sPost & vbTab & sRet & vbTab & sStatus & vbTab & bWait & vbTab & sEnc & vbTab & sUser & vbTab & sPass)

        Return bRet
    End Function

    ''' <summary>
    ''' Reports upload and download file names to the m_sJwnet script. On False with status
    ''' "timeout", the result becomes whether the download file exists on the FTP side; with any
    ''' other non-empty status it retries once after m_iSleep; with an empty status False is
    ''' returned.
    ''' </summary>
    Private Function DirectJwnet_(ByVal sUFile As String, ByVal sDFile As String, ByRef sRet As String) As Boolean
        Cls_WebData.DebugLog("IN" & vbTab & sUFile & vbTab & sDFile)
        Dim oEx As New WebException
        Dim oFtp As CFtpEx = Nothing

        Dim sPost As String = ""
        Dim sFtpDFile As String = ""
        Dim sStatus As String = ""
        Dim bRet As Boolean = False

        Try
            '==================================================
            'ralbeto_id=******************************************************************
            '&upload= {片道アップロード｜両方｜送信済}
            '&download= {片道ダウンロード｜両方｜未送信}
            '&pcname= {PC名}
            '&Ver= {バージョン}
            '==================================================
            sPost = "ralbeto_id=" & m_iRalbeto.ToString
            sPost &= "&upload=" & sUFile
            sPost &= "&download=" & sDFile
            sPost &= "&pcname=" & My.Computer.Name
            sPost &= "&Ver=" & GetVersion(2)
            ' The first attempt uses m_sJwnet with its host prefix changed by the Replace call;
            ' the retry below uses m_sJwnet unchanged.
            bRet = RunScript_(m_sJwnet.Replace("https://www3.", "https://www."), sRet, sPost, sStatus, oEx)
            If bRet = False Then
                If sStatus = "timeout" Then
                    ' The FTP path keeps only the file name, e.g. sDFile "C:\x\d.csv" gives
                    ' m_sFtpDW & "d.csv".
                    sFtpDFile = m_sFtpDW & Path.GetFileName(sDFile)
                    'URLに返答がなくFTP成功 or URL,FTPにアクセスできない
                    bRet = FtpFileExists_(oFtp, sFtpDFile)
                ElseIf sStatus <> "" Then
                    Try
                        Thread.Sleep(m_iSleep)
                        ' The retry passes Nothing instead of sRet, so its reply never reaches
                        ' this method's sRet, which keeps whatever the first call set.
                        bRet = RunScript_(m_sJwnet, Nothing, sPost, sStatus, oEx)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "DirectJwnet_1", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        bRet = False
                    End Try
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DirectJwnet_2", MessageBoxButtons.OK, MessageBoxIcon.Error)
            bRet = False
        Finally
            ' Runs on every path, including the branches where no FTP check was made.
            FtpClose_(oFtp)
        End Try

        Cls_WebData.DebugLog("OUT" & vbTab & sUFile & vbTab & sDFile)
        Return bRet
    End Function


#End Region

#Region "ASP設定値の読込み"

    ''' <summary>
    ''' CreateDirectory also creates any missing parent folders, so a nested m_sLPath needs no extra
    ''' steps.
    ''' </summary>
    Private Sub MakeWebDir_()
        If Directory.Exists(m_sLPath) = False Then
            Directory.CreateDirectory(m_sLPath)
        End If
    End Sub

    ''' <summary>
    ''' Copies the connection string from the application folder's Ichiro.Exe.config into
    ''' SanpaiWEB.Exe.config, saving the second file only when the value differs. If either file is
    ''' missing, it shows warnings and returns without changes.
    ''' </summary>
    Private Sub SetConfig_()
        Dim XmlDocu1 As New XmlDocument
        Dim XmlNdLis1 As XmlNode = Nothing
        Dim sConn1 As String = ""
        Dim XmlDocu2 As New XmlDocument
        Dim XmlNdLis2 As XmlNode = Nothing
        Dim sPath1 As String = ""
        '=========================================
        '===========ASP製品版があるか調べる=========
        '=========================================
        sPath1 = My.Application.Info.DirectoryPath & "\Ichiro.Exe.config"

        If File.Exists(sPath1) = False Then
            MessageBox.Show("産廃イチロー製品版がインストールされていません。", "ＡＳＰ SetConfig_1", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            MessageBox.Show("ＳＭＳ－ＡＳＰ製品版がインストールされていません。", "ＡＳＰ SetConfig_2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        XmlDocu1.Load(sPath1)

        ' Each "add" element in the first file repeats the copy below, so with several entries the
        ' last one's value is what stays in the second file.
        For Each XmlNdLis1 In XmlDocu1.Item("configuration").Item("connectionStrings")
            If XmlNdLis1.Name.ToLower = "add" Then
                sConn1 = XmlNdLis1.Attributes.GetNamedItem("connectionString").Value
                '=========================================
                '===========産廃ＷＥＢがインストールされているか調べる
                '=========================================
                sPath1 = My.Application.Info.DirectoryPath & "\SanpaiWEB.Exe.config"
                If File.Exists(sPath1) = False Then
                    MessageBox.Show("ＳＭＳ－ＡＳＰ製品版がインストールされていません。", "ＡＳＰ SetConfig_2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                XmlDocu2.Load(sPath1)
                ' Only the first child of the second file's connectionStrings is ever examined:
                ' both branches leave the loop after one pass.
                For Each XmlNdLis2 In XmlDocu2.Item("configuration").Item("connectionStrings")
                    If XmlNdLis2.Attributes.GetNamedItem("connectionString").Value = sConn1 Then
                        Exit For
                    End If
                    XmlNdLis2.Attributes.GetNamedItem("connectionString").Value = sConn1
                    XmlDocu2.Save(sPath1)
                    Exit For
                Next
            End If
        Next
    End Sub

#End Region


#Region "使わないもの"
    ''' <summary>
    ''' Accepts a server certificate only when the SslPolicyErrors value reports no errors.
    ''' </summary>
    Private Function RemoteCertificateValidationCallback(ByVal sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function
    ''' <summary>
    ''' デバッグログを残す(フォルダはc:\Soft\RALBETO\Dat\Log\Asp\)
    ''' </summary>
    ''' <param name="oFld">配列、文字列を指定可能</param>
    ''' <remarks></remarks>
    Public Shared Sub DebugLog(ByVal oFld As Object, Optional ByVal sFile As String = Nothing)
        Dim sLine As String
        ' With no sFile, nothing is written unless debug.cfg exists in the log folder; an explicit
        ' sFile always logs.
        If sFile Is Nothing OrElse sFile = "" Then
            If File.Exists("C:\Soft\RALBETO\Dat\Log\Asp\debug.cfg") = False Then Exit Sub
        End If
        sLine = ""
        If sFile Is Nothing OrElse sFile = "" Then
            sFile = "C:\Soft\RALBETO\Dat\Log\Asp\" & Now.ToString("yyyyMMdd") & "debug.log"
        Else
            ' A bare file name goes into the log folder with a yyyyMMdd prefix, so "net.log"
            ' becomes the dated "…net.log" there; a path with a folder is used as given.
            If Path.GetDirectoryName(sFile) = "" Then
                sFile = "C:\Soft\RALBETO\Dat\Log\Asp\" & Now.ToString("yyyyMMdd") & sFile
            End If
        End If

        If Directory.Exists(Path.GetDirectoryName(sFile)) = False Then
            Directory.CreateDirectory(Path.GetDirectoryName(sFile))
        End If

        ' Frame 0 is DebugLog itself, so index 1 records the name of the method that called it.
        Dim stack As New StackTrace(True)
        Const nIdx As Integer = 1
        sLine = Now.ToString("HHmmss")   'すべてのログに出力されている時刻
        sLine &= vbTab & stack.GetFrame(nIdx).GetMethod().Name

        ' Array elements are each appended tab-separated; any other value is appended once,
        ' relying on Option Strict Off for the implicit string conversion.
        If IsArray(oFld) Then
            For Each st As Object In oFld
                sLine &= vbTab & st.ToString
            Next
        Else
            sLine &= vbTab & oFld
        End If
        sLine &= vbCrLf

        ' Write failures are swallowed, so logging can never interrupt the caller.
        Try
            Dim stLog As New StreamWriter(sFile, True)

            stLog.Write(sLine)
            stLog.Close()
            stLog.Dispose()
            stLog = Nothing

        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "使わないもの２"
    ''' <summary>
    ''' Always runs the update with NoCheck False, with no m_iWeb guard.
    ''' </summary>
    Public Sub Set_RalbetoWebAlterTable()
        Dim cUp As New CUpdate(1024)

        cUp.NoCheck = False
        cUp.UpdateDB()

    End Sub
    Public Sub Set_RalbetoWebAlterTable(ByVal bCheck As Boolean)
        Dim cUp As New CUpdate(1024)

        ' With m_iWeb 0 nothing runs, not even CUpdate.UpdateDB.
        If m_iWeb = 0 Then
            Exit Sub
        End If
        cUp.NoCheck = bCheck
        cUp.UpdateDB()

        ' The two extra table adapter queries run only when bCheck is True and always after
        ' UpdateDB; Using disposes the adapter afterwards.
        If bCheck = True Then
            Using qryUpDB As New QueriesTableAdapterUpdateDB
                qryUpDB.UpdateQueryMsdataLock()
                qryUpDB.UpdateQueryCnkaisyaTcodeScode()
            End Using
        End If
    End Sub

#End Region

    Public Sub UpdateStored()
        '=========================================
        '===========産廃ＷＥＢストアドの更新==========
        '=========================================
        Dim sToukyu As New CStored

        ' Hands this folder path to CStored.RunScript.
        sToukyu.RunScript("C:\Soft\RALBETO\Dat\Stored\産廃ＷＥＢ")
    End Sub

    Public Sub AlterWillDB_()
        ' Column changes apply only when m_sEnv is exactly "QWERT"; m02 and m06 get the same seven
        ' columns with the same sizes.
        If m_sEnv = "QWERT" Then
            If CSmsdb.IsExistsField("m02", New String() {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) = False Then
                ' Each column is attempted on its own, and its null backfill runs only when that
                ' column's alter returned True, so a failed alter skips just that column.
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_name varchar(120) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_name = '' where jw_name is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_zip varchar(8) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_zip = '' where jw_zip is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_adr1 varchar(8) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_adr1 = '' where jw_adr1 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_adr2 varchar(40) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_adr2 = '' where jw_adr2 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_adr3 varchar(80) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_adr3 = '' where jw_adr3 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_adr4 varchar(100) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_adr4 = '' where jw_adr4 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m02 add jw_tel varchar(15) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m02 set jw_tel = '' where jw_tel is null")
                End If
            End If
            If CSmsdb.IsExistsField("m06", New String() {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) = False Then
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_name varchar(120) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_name = '' where jw_name is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_zip varchar(8) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_zip = '' where jw_zip is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_adr1 varchar(8) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_adr1 = '' where jw_adr1 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_adr2 varchar(40) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_adr2 = '' where jw_adr2 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_adr3 varchar(80) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_adr3 = '' where jw_adr3 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_adr4 varchar(100) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_adr4 = '' where jw_adr4 is null")
                End If
                If CSmsdb.RunSqlQuery("alter table ralbeto.m06 add jw_tel varchar(15) default ''") Then
                    CSmsdb.RunSqlQuery("update ralbeto.m06 set jw_tel = '' where jw_tel is null")
                End If
            End If
        End If
    End Sub



    Public Function GetTrans() As Boolean
        Dim bRet As Boolean = False
        ' Empty text means no stored setting and falls back to CSmsdb.GetTransOn.
        Dim sRet As String = CSmsdb.GetRalbetoCode(1001, 16, 1)

        If sRet <> "" Then
            ' "1" forces True, "2" defers to GetTransOn, any other number gives False; non-numeric
            ' text makes CInt throw, uncaught here.
            Select Case CInt(sRet)
                Case 1
                    bRet = True
                Case 2
                    bRet = CSmsdb.GetTransOn()
                Case Else
                    bRet = False
            End Select
        Else
            bRet = CSmsdb.GetTransOn()
        End If

        Return bRet
    End Function
End Class
''' <summary>
''' WebClient whose every created request gets a configurable timeout; RunScriptEx_ builds one per
''' call from m_iReqTime.
''' </summary>
Public Class CWebClient
    Inherits WebClient
    ''' <summary>
    ''' Milliseconds; 120000 is the default the parameterless constructor keeps.
    ''' </summary>
    Public m_iTimeOut As Integer = 120000

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal iTime As Integer)
        MyBase.New()
        ' iTime is in seconds, with 0 meaning the 120-second default, e.g. 30 gives 30000 ms;
        ' values above 2147483 overflow Integer and throw.
        If iTime = 0 Then
            m_iTimeOut = 120000
        Else
            m_iTimeOut = iTime * 1000
        End If
    End Sub


    ''' <summary>
    ''' Every request the client creates, including the one UploadData sends, gets m_iTimeOut before
    ''' it is returned.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal address As Uri) As System.Net.WebRequest

        Dim wr As WebRequest = (MyBase.GetWebRequest(address))
        wr.Timeout = m_iTimeOut
        Return wr
    End Function
End Class
