Partial Public Class Cls_WebData
    Implements IDisposable

#Region "定数定義"
    ''' <summary>
    ''' ＦＴＰ接続用
    ''' </summary>
    ''' <remarks></remarks>
    Private Const WEBDATA_USER As String = "html"
    ''' <summary>
    ''' ＦＴＰ接続用
    ''' </summary>
    ''' <remarks></remarks>
    Private Const WEBDATA_PASS As String = "<PASSWORD>"
#End Region


#Region "ローカル変数"
    ''' <summary>
    ''' ＦＴＰ使用中フラグ・スレッド数の排他用
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly m_oFtpOnLock As New Object

#End Region

#Region "関数"
    ''' <summary>
    ''' 通知データ読込
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <param name="dr">通知行</param>
    ''' <param name="sEdi">ＥＤＩ番号</param>
    ''' <remarks></remarks>
    Private Sub ReadJwnetR24_(ByVal sLine() As String, ByRef dr As dsSanpaiWEB.dtNoticeRow, ByVal sEdi As String)
        ' Fills a notice row from one split line by position, so sLine must hold at least 17 items
        ' or indexing throws. The numeric fields go through TryParse, which writes 0 into the row
        ' field when the text does not parse; for example, an empty item 1 gives FuncNo 0 rather
        ' than an exception.
        dr.LayoutNo = sLine(0)
        Integer.TryParse(sLine(1), dr.FuncNo)
        Double.TryParse(sLine(2), dr.NoteNo)
        Integer.TryParse(sLine(3), dr.NoteCd)
        Integer.TryParse(sLine(4), dr.NoteStat)
        Integer.TryParse(sLine(5), dr.NoteDate)
        Integer.TryParse(sLine(6), dr.NoteTime)
        Decimal.TryParse(sLine(7), dr.m_no)
        dr.Connect1 = sLine(8)
        dr.Connect2 = sLine(9)
        dr.Connect3 = sLine(10)
        Integer.TryParse(sLine(11), dr.m_date)
        dr.j_name = sLine(12)
        Integer.TryParse(sLine(13), dr.CloseDate)
        Integer.TryParse(sLine(14), dr.KukanNo)
        dr.memo = sLine(15)
        Integer.TryParse(sLine(16), dr.ErrCnt)
        ' The EDI number comes from the caller and is not read from the line.
        dr.EdiNo = sEdi
    End Sub

    ''' <summary>
    ''' エラーデータ読込
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <param name="iKey">キー番号</param>
    ''' <param name="dr">エラー行</param>
    ''' <remarks></remarks>
    Private Sub ReadJwnetE01_(ByVal sLine() As String, ByVal iKey As Integer, ByRef dr As dsSanpaiWEB.dtE01Row)
        ' Needs at least three items. The key number comes from the caller, and a KinouNo that
        ' does not parse becomes 0.
        dr.LayoutNo = sLine(0)
        Integer.TryParse(sLine(1), dr.KinouNo)
        dr.ErrCode = sLine(2)
        dr.KeyNum = iKey
    End Sub

    ''' <summary>
    ''' ＣＳＶ出力
    ''' </summary>
    ''' <param name="sBuf">候補</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CutQuot_(ByVal sBuf As String) As String
        ' Removes every double quote, wherever it is, so "A""B" becomes AB. A Nothing argument
        ' throws NullReferenceException.
        Return sBuf.Replace("""", "")
    End Function

#End Region

    ''' <summary>
    ''' 再接続
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AspSvrReconnect()
        ' Does nothing when m_iWeb is 0. Otherwise it records the reconnect, rebuilds the
        ' connection with the current m_iWeb through DoNew_, and then tells the user.
        If m_iWeb <> 0 Then
            Call CSmsdb.SetRalbetoCode(1001, 13, "", "", My.Settings.UserID, "")


            DoNew_(m_iWeb)

            MessageBox.Show("ＳＭＳ_ＡＳＰサーバに再接続しました。", WEBDATA_MSG_TITLE, MessageBoxButtons.OK)
        End If
    End Sub

#Region "スレッド化"
    ''' <summary>
    ''' ＦＴＰアップロードワーカー
    ''' </summary>
    ''' <remarks>スレッド処理で呼び出し</remarks>
    Private Sub DoThreadWebUp_()
        ' m_iThread counts running upload workers under the same lock as the FTP flag. The
        ' matching decrement after the Try block still runs when the upload throws, because the
        ' Catch handles every exception.
        SyncLock m_oFtpOnLock
            m_iThread += 1
        End SyncLock

        Dim cFtp As CFtpEx = Nothing
        Dim sMsg As String = "アップロードファイルが見つかりません。" & vbCrLf & "もう一度アップロードしてください。"
        Dim sPost As String = ""
        Dim sStat As String = ""
        Dim sRet As String = ""
        ' The order matters here. The name is copied, and GetAspFile_(2) builds the reply name
        ' from m_sLFile, before m_sLFile is cleared below. Clearing it first would give
        ' GetAspFile_(2) an empty name.
        Dim sL_File As String = m_sLFile
        Dim sW_File As String = GetAspFile_(2)
        ' This single two-minute deadline covers the upload wait in doFileWebUp_. The later stages
        ' there set their own one-minute deadline.
        Dim datTime As DateTime = Now.AddMinutes(2)
        Dim bRet As Boolean = False
        Dim lSize1 As Long = 0
        Dim lSize2 As Long = 0

        Call DebugLog("3" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & sL_File & vbTab & sW_File)

        ' An empty m_sLFile is one of the two conditions that release a GetAspFile_(1) call
        ' waiting to name the next file. The other condition is that the previous local file no
        ' longer exists.
        m_sLFile = ""

        Try
            ' A zero-length file is deleted and never sent. If the file is missing,
            ' FileInfo.Length throws, and the Catch below writes that to Error.log.
            If New IO.FileInfo(sL_File).Length = 0 Then
                IO.File.Delete(sL_File)
            Else
                ' When FtpOpen_ fails, nothing is uploaded and the local file stays in place.
                If FtpOpen_(cFtp) Then
                    ' ReDim Preserve to the current length adds exactly one slot, because VB
                    ' bounds are upper indexes. Three entries grow to four, and the new last slot
                    ' takes this file. m_sFile must already be an array.
                    ReDim Preserve m_sFile(m_sFile.GetLength(0))
                    m_sFile(m_sFile.GetLength(0) - 1) = sL_File

                    doFileWebUp_(cFtp, sL_File, sW_File, datTime, sPost, sStat, sRet, lSize1, lSize2, bRet)
                End If
            End If

        Catch ex As Exception
            ' The exception text replaces the default message. The log line carries every
            ' intermediate value that doFileWebUp_ returned ByRef, so a failure can be traced.
            sMsg = ex.Message & vbCrLf
            sMsg += m_sUrl & vbTab & sPost & vbTab & sStat & vbTab & sRet & vbTab & sL_File & vbTab & sW_File & vbTab
            sMsg += datTime.ToString & vbTab & bRet.ToString & vbTab & lSize1.ToString & vbTab & lSize2.ToString
            Call DebugLog(sMsg, "Error.log")
        Finally
            ' FtpClose_ only acts in FTP mode, so in HTTP mode this does nothing.
            FtpClose_(cFtp)

        End Try
        SyncLock m_oFtpOnLock
            If m_iThread > 0 Then m_iThread -= 1
        End SyncLock

        Call DebugLog("4" & vbTab & Now.ToString("HH:mm:ss.fff") & vbTab & sL_File & vbTab & sW_File)
    End Sub

    Private Sub doFileWebUp_(oFtp As CFtpEx, sLFile As String, sWFile As String, ByVal datTime As DateTime, Optional ByRef sPost As String = "", Optional ByRef sStat As String = "", Optional ByRef sRet As String = "", Optional ByRef lSize1 As Long = 0, Optional ByRef lSize2 As Long = 0, Optional ByRef bRet As Boolean = False)
        Dim sUrl As String

        ' The first upload's result is ignored. The loop below decides success by asking the
        ' server for the remote file size.
        Call FtpUpload_(oFtp, m_sFtpUP, sLFile, "0777")

        sUrl = m_sFtpUP & System.IO.Path.GetFileName(sLFile)
        Dim iChk As Integer = 0
        ' Polls until the deadline. The loop leaves early when the local file has gone, or as soon
        ' as the remote copy has a nonzero size. Every tenth failed check uploads again; with
        ' m_iSleep at 500 ms, that is about every five seconds plus call time.
        Do While datTime >= Now()
            If Not (System.IO.File.Exists(sLFile)) Then
                Exit Do
            End If

            iChk += 1
            Threading.Thread.Sleep(m_iSleep)
            If FtpFileSize_(oFtp, sUrl) > 0 Then
                bRet = True
                Exit Do
            Else
                If iChk = 10 Then
                    iChk = 0
                    Call FtpUpload_(oFtp, m_sFtpUP, sLFile, "0777")
                End If
            End If
        Loop

        If bRet Then
            ' sPost is ByRef, so the caller's error log shows exactly what was posted.
            sPost = "ralbeto_id=" & m_iRalbeto.ToString & "&upload=" & System.IO.Path.GetFileName(sLFile)
            If RunScript_(m_sUrl.Replace("https://www3.", "https://www."), sRet, sPost, sStat) Then
                If sRet <> "" Then
                    If sStat <> "timeout" Then
                        Call DebugLog(m_sUrl & vbTab & sRet & vbTab & sPost & vbTab & sStat, "Error.log")
                        Exit Sub
                    End If
                End If
            End If

            ' bRet is reused. From here it means that the reply file's size has stopped changing.
            bRet = False

            datTime = Now.AddMinutes(1)
            ' The reply file counts as complete when two nonzero size readings in a row are equal.
            ' lSize2 starts at the caller's 0. Readings of 1024, 2048 and 2048 stop the loop at
            ' the second 2048.
            Do While datTime >= Now()

                lSize1 = FtpFileSize_(oFtp, sWFile)
                If lSize1 <> 0 Then
                    bRet = (lSize1 = lSize2)
                    If bRet Then
                        Exit Do
                    Else
                        lSize2 = lSize1
                    End If
                    Threading.Thread.Sleep(m_iSleep)
                End If
            Loop

            ' Runs at least once and retries until the same one-minute deadline. Only a stable
            ' reply file is deleted on the server. The local input file is deleted only after that
            ' succeeds, which also releases any waiting GetAspFile_(1).
            Do
                If bRet Then
                    If FtpDelete_(oFtp, sWFile, System.IO.Path.GetFileName(sWFile)) Then
                        IO.File.Delete(sLFile)

                        Exit Sub
                    End If
                End If
                Threading.Thread.Sleep(m_iSleep)
            Loop While datTime >= Now()
        End If
    End Sub

#Region "FTP"
    ''' <summary>
    ''' ＦＴＰサーバーが接続可能か確認
    ''' </summary>
    ''' <returns>
    ''' True    :   可
    ''' Flase   :   否
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpOpen_(ByRef oFtp As CFtpEx) As Boolean
        ' In FTP mode a new CFtpEx is built for m_sFtpSvr on port 21, with remote path "./", and
        ' True is returned. In HTTP mode oFtp is left untouched, and the result is a ping of the
        ' server when CheckFtp_ says so, otherwise True.
        If m_bFtp Then
            oFtp = New CFtpEx(m_sFtpSvr, "./", m_sFtpUser, m_sFtpPass, 21)
            Return True
        Else
            If CheckFtp_() Then
                Return My.Computer.Network.Ping(m_sFtpSvr)
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' ＦＴＰ使用中フラグを取得
    ''' </summary>
    ''' <returns>True : 取得　False : 使用中</returns>
    ''' <remarks></remarks>
    Private Function TryFtpOn_() As Boolean
        ' Test and set under the lock, so only one caller at a time gets True. Each FTP helper
        ' clears m_bFtpOn again itself, without the lock.
        SyncLock m_oFtpOnLock
            If m_bFtpOn Then Return False
            m_bFtpOn = True
            Return True
        End SyncLock
    End Function

    ''' <summary>
    ''' ファイルアップロード
    ''' </summary>
    ''' <param name="oFtp"> ＣＦＴＰクラス </param>
    ''' <param name="sWPath"> サーバーパス </param>
    ''' <param name="sLFile"> ローカルファイル </param>
    ''' <returns>
    ''' False   :   失敗
    ''' True    :   成功
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpUpload_(ByRef oFtp As CFtpEx, ByVal sWPath As String, ByVal sLFile As String, ByVal sChmod As String) As Boolean
        Dim bRet As Boolean = False

        Call DebugLog("IN" & vbTab & sWPath & vbTab & sLFile & vbTab & sChmod)

        ' Every FTP helper first waits up to 60 seconds for the flag to clear. If TryFtpOn_ still
        ' fails after that, the helper does nothing and returns its default, here False.
        Dim datTime As Date = Now.AddSeconds(60)
        Do While datTime >= Now
            If Not (m_bFtpOn) Then Exit Do

            Threading.Thread.Sleep(m_iSleep)
        Loop

        If TryFtpOn_() Then

            bRet = False
            Dim sFile As String = ""
            Dim oEx As Exception = Nothing

            ' When this ID check matches and m_iWeb is 1, the user is told that uploading is
            ' refused, and the result stays False.
            If (m_iRalbeto.ToString.IndexOf("123456789,987654321,111111111,222222222,333333333,444444444,555555555,666666666,777777777,888888888,999999999") > 0) AndAlso (m_iWeb = 1) Then
                MessageBox.Show("指定ユーザではアップロードできません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                bRet = False
            ElseIf Not (m_bFtp) Then
                bRet = HttpUpload_(sLFile)
            ElseIf (oFtp IsNot Nothing) OrElse FtpOpen_(oFtp) Then
                If IO.File.Exists(sLFile) Then
                    sFile = IO.Path.GetFileName(sLFile)
                    Try
                        ' The upload is tried only when the remote path is empty. Otherwise the
                        ' result stays False, and there is no retry loop, unlike in the download
                        ' and delete helpers.
                        If oFtp.GetRemotePath() = "" Then
                            oFtp.RemotePath = sWPath
                            bRet = oFtp.UploadFileEx(sLFile, False)

                            ' The permission is set even when UploadFileEx returned False. Any
                            ' exception from these calls is shown to the user instead of being
                            ' raised.
                            oFtp.SetPermissionEx(sFile, sChmod)

                            oEx = Nothing
                        End If
                    Catch ex As Exception
                        oEx = ex
                    End Try

                    If Not (oEx Is Nothing) Then MessageBox.Show(oEx.Message, "FtpUpload_", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            ' The flag is released whatever happened above, as long as this call had taken it.
            m_bFtpOn = False
        End If

        Call DebugLog("OUT" & vbTab & sWPath & vbTab & sLFile & vbTab & sChmod)

        Return bRet
    End Function
    ''' <summary>
    ''' Same as the full overload with no message pumping while waiting.
    ''' </summary>
    Private Function FtpDownload_(ByRef oFtp As CFtpEx, ByVal sWFile As String, ByVal sLFile As String) As Boolean
        Return FtpDownload_(oFtp, sWFile, sLFile, False)
    End Function
    ''' <summary>
    ''' ファイルダウンロード
    ''' </summary>
    ''' <param name="oFtp"> ＣＦＴＰクラス </param>
    ''' <param name="sWFile"> サーバーファイル </param>
    ''' <param name="sLFile"> ローカルファイル </param>
    ''' <returns>
    ''' False   :   失敗
    ''' True    :   成功
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpDownload_(ByRef oFtp As CFtpEx, ByVal sWFile As String, ByVal sLFile As String, ByVal bDoevent As Boolean) As Boolean
        Dim bRet As Boolean = False

        Call DebugLog("IN" & vbTab & sWFile & vbTab & sLFile & vbTab & bDoevent)

        Dim datTime As Date = Now.AddSeconds(60)
        Do While datTime >= Now
            If Not (m_bFtpOn) Then Exit Do

            Threading.Thread.Sleep(m_iSleep)
        Loop

        If TryFtpOn_() Then

            bRet = False
            Dim sFiles() As String = Nothing
            ' Downloads are always read from the m_sFtpDW directory on the server.
            Dim sFile As String = m_sFtpDW
            Dim oEx As Exception = Nothing
            If Not (m_bFtp) Then
                bRet = HttpDownload_(sWFile, sLFile)
            ElseIf (oFtp IsNot Nothing) OrElse FtpOpen_(oFtp) Then
                ' Retries for up to ten minutes. The loop leaves after the first attempt that gets
                ' past the path check, even if DownloadFileEx returns False. An exception causes a
                ' sleep and another try, and only the last exception is shown.
                datTime = Now.AddSeconds(600)
                Do While datTime >= Now
                    Try
                        ' With bDoevent True, pending window messages are processed on each pass,
                        ' so a caller on the UI thread stays responsive.
                        If bDoevent Then Application.DoEvents()
                        ' A set m_bDownFlg stops the wait and leaves the result False.
                        If m_bDownFlg Then Exit Do
                        If (oFtp.GetRemotePath() = "") OrElse (oFtp.GetRemotePath() = sFile) Then
                            oFtp.RemotePath = sFile
                            sFiles = oFtp.GetFiles(sWFile)
                            ' The old local file is removed only when the server lists exactly one
                            ' match for the name.
                            If (Not (sFiles Is Nothing) AndAlso (sFiles.Length = 1)) Then
                                If (IO.File.Exists(sLFile)) Then
                                    IO.File.Delete(sLFile)
                                End If
                            End If

                            bRet = oFtp.DownloadFileEx(sWFile, sLFile, False)
                            oEx = Nothing

                            Exit Do
                        End If
                    Catch ex As Exception
                        oEx = ex
                    End Try

                    System.Threading.Thread.Sleep(m_iSleep)
                Loop

                If Not (oEx Is Nothing) Then MessageBox.Show(oEx.Message, "FtpDownload_", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            m_bFtpOn = False
        End If

        Call DebugLog("OUT" & vbTab & sWFile & vbTab & sLFile & vbTab & bDoevent)

        Return bRet
    End Function
    ''' <summary>
    ''' ファイル削除
    ''' </summary>
    ''' <param name="oFtp"> ＣＦＴＰクラス </param>
    ''' <param name="sWName"> サーバーパス </param>
    ''' <param name="sWFile"> サーバーファイル </param>
    ''' <returns>
    ''' False   :   失敗
    ''' True    :   成功
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpDelete_(ByRef oFtp As CFtpEx, ByVal sWName As String, ByVal sWFile As String) As Boolean
        Dim bRet As Boolean = False

        Call DebugLog("IN" & vbTab & sWName & vbTab & sWFile)

        Dim datTime As Date = Now.AddSeconds(60)
        Do While datTime >= Now
            If Not (m_bFtpOn) Then Exit Do

            Threading.Thread.Sleep(m_iSleep)
        Loop

        If TryFtpOn_() Then

            bRet = False
            Dim oEx As Exception = Nothing, dat1 As Date
            Dim sFile As String = ""

            If Not (m_bFtp) Then
                bRet = HttpDelete_(sWName, sWFile)
            ElseIf (oFtp IsNot Nothing) OrElse FtpOpen_(oFtp) Then
                ' Replace removes every occurrence of the file name from the path, so "/dw/a.DAT"
                ' with "a.DAT" gives "/dw/".
                sFile = sWName.Replace(sWFile, "")
                datTime = Now.AddSeconds(60)
                Do While datTime >= Now
                    Try
                        If oFtp.GetRemotePath() = "" Then
                            oFtp.RemotePath = sFile
                            ' A file that is already gone counts as deleted. Deleting the same
                            ' file twice therefore still returns True.
                            If oFtp.FileExists(sWName) Then
                                bRet = oFtp.DeleteFile(sWFile)
                            Else
                                bRet = True
                            End If

                            oEx = Nothing

                            Exit Do
                        End If
                    Catch ex As Exception
                        oEx = ex
                    End Try

                    Threading.Thread.Sleep(m_iSleep)
                Loop

                If Not (oEx Is Nothing) Then MessageBox.Show(oEx.Message, "FtpDelete_", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            m_bFtpOn = False
        End If

        Call DebugLog("OUT" & vbTab & sWName & vbTab & sWFile)

        Return bRet
    End Function
    ''' <summary>
    ''' ファイル存在チェック
    ''' </summary>
    ''' <param name="oFtp">Ftpオブジェクト</param>
    ''' <param name="sWFile">存在確認ファイル"</param>
    ''' <returns>
    ''' True    :   存在
    ''' False   :   無
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpFileExists_(ByRef oFtp As CFtpEx, ByVal sWFile As String) As Boolean
        Dim bRet As Boolean = False

        Call DebugLog("IN" & vbTab & sWFile)

        Dim datTime As Date = Now.AddSeconds(60)
        Do While datTime >= Now
            If Not (m_bFtpOn) Then Exit Do

            Threading.Thread.Sleep(m_iSleep)
        Loop

        If TryFtpOn_() Then

            bRet = False
            Dim oEx As Exception = Nothing

            If Not (m_bFtp) Then
                bRet = HttpFileExists_(sWFile)
            ElseIf (oFtp IsNot Nothing) OrElse FtpOpen_(oFtp) Then
                ' Retries for up to five minutes while the remote path is not empty. The remote
                ' path is set to the file's own path before the check.
                datTime = Now.AddSeconds(300)
                Do While datTime >= Now
                    Try
                        If oFtp.GetRemotePath() = "" Then
                            oFtp.RemotePath = sWFile
                            bRet = oFtp.FileExists(sWFile)
                            oEx = Nothing

                            Exit Do
                        End If
                    Catch ex As Exception
                        oEx = ex
                    End Try

                    System.Threading.Thread.Sleep(m_iSleep)
                Loop

                If Not (oEx Is Nothing) Then MessageBox.Show(oEx.Message, "FtpFileExists_", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            m_bFtpOn = False
        End If

        Call DebugLog("OUT" & vbTab & sWFile)

        Return bRet
    End Function
    ''' <summary>
    ''' ファイルサイズチェック
    ''' </summary>
    ''' <param name="oFtp">Ftpオブジェクト</param>
    ''' <param name="sWFile">判定対象例</param>
    ''' <returns>
    ''' 0   :   未存在
    ''' 0以上   :   存在
    ''' </returns>
    ''' <remarks></remarks>
    Private Function FtpFileSize_(ByRef oFtp As CFtpEx, ByVal sWFile As String) As Long
        Dim lSize As Long = 0

        Call DebugLog("IN" & vbTab & sWFile)

        Dim datTime As Date = Now.AddSeconds(60)
        Do While datTime >= Now
            If Not (m_bFtpOn) Then Exit Do

            Threading.Thread.Sleep(m_iSleep)
        Loop

        If TryFtpOn_() Then

            lSize = 0
            Dim oEx As Exception = Nothing
            Dim sDir As String

            If Not (m_bFtp) Then
                lSize = HttpFileSize_(sWFile)
            ElseIf (oFtp IsNot Nothing) OrElse FtpOpen_(oFtp) Then
                ' The directory is taken from the file path, with a trailing backslash added, and
                ' the client changes into it before asking for the size.
                sDir = IO.Path.GetDirectoryName(sWFile) & "\"
                IO.Path.GetFileName(sWFile)

                Try
                    If oFtp.GetRemotePath = "" Then
                        oFtp.RemotePath = sDir
                        oFtp.ChangeDirectory(sDir)
                        lSize = oFtp.GetFileSize(sWFile)
                        oEx = Nothing
                    End If
                Catch ex As Exception
                    ' The server message "Could not get file size" is taken to mean the file is
                    ' not there yet, so the result is 0 with no message. Any other error is shown
                    ' to the user.
                    If ex.Message.IndexOf("Could not get file size") = -1 Then
                        oEx = ex
                    Else
                        lSize = 0
                    End If
                End Try

                If Not (oEx Is Nothing) Then MessageBox.Show(oEx.Message, "FtpFileSize_", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            m_bFtpOn = False
        End If

        Call DebugLog("OUT" & vbTab & sWFile)

        Return lSize
    End Function
    ''' <summary>
    ''' ＦＴＰクローズ
    ''' </summary>
    ''' <param name="oFtp"> ＣＦＴＰクラス </param>
    ''' <remarks></remarks>
    Private Sub FtpClose_(ByRef oFtp As CFtpEx)
        ' In HTTP mode no CFtpEx object is opened, so there is nothing to close.
        If m_bFtp Then
            If oFtp IsNot Nothing Then
                oFtp.Closed()
            End If
        End If
    End Sub
#End Region

#Region "HTTP"
    Private Function HttpUpload_(ByVal sLFile As String) As Boolean
        Dim bResult As Boolean = False

        Try
            If (IO.File.Exists(sLFile)) Then
                ' ServicePointManager holds this callback for the whole process, so it also
                ' applies to every later HTTPS request made by any code.
                Net.ServicePointManager.ServerCertificateValidationCallback = New Net.Security.RemoteCertificateValidationCallback(AddressOf RemoteCertificateValidationCallback)

                ' Uploads with the fixed credentials, a 60-second timeout and no progress dialog.
                ' Success means only that no exception was raised. A missing local file returns
                ' False without a message.
                My.Computer.Network.UploadFile(sLFile, m_sHtpUpUrl, WEBDATA_USER, WEBDATA_PASS, False, 60000, FileIO.UICancelOption.DoNothing)
                bResult = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HttpUpload_", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return bResult
    End Function
    Private Function HttpDownload_(ByVal sWFile As String, ByVal sLFile As String) As Boolean
        Dim sPost As String = "", sRet As String = ""
        Dim bResult As Boolean = False

        Try
            ' The script is given the file name, a deadline ten minutes ahead in yyyyMMddHHmmss
            ' form, and the poll interval. It is expected to wait on the server side for that
            ' long.
            sPost = "download=" & System.IO.Path.GetFileName(sWFile)
            sPost += "&timer=" & Now.AddSeconds(600).ToString("yyyyMMddHHmmss")
            sPost += "&wait=" & m_iSleep.ToString

            ' The file itself is fetched from m_sHtpDwPth only after the script reports success.
            ' The True argument overwrites any existing local file.
            If (RunScript_(m_sHtpDwUrl, Nothing, sPost)) Then
                Try
                    sRet = m_sHtpDwPth & IO.Path.GetFileName(sWFile)
                    My.Computer.Network.DownloadFile(sRet, sLFile, WEBDATA_USER, WEBDATA_PASS, False, 60000, True, FileIO.UICancelOption.DoNothing)
                    bResult = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "HttpDownload1_", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HttpDownload2_", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return bResult
    End Function
    Private Function HttpDelete_(ByVal sWName As String, ByVal sWFile As String) As Boolean
        Dim sPost As String = ""
        Dim bResult As Boolean = False

        Try
            sPost = "file=" & sWFile
            ' Backslashes from GetDirectoryName are turned into slashes for the server path.
            sPost += "&path=" & System.IO.Path.GetDirectoryName(sWName).Replace("\", "/")

            ' The same www3-to-www host swap as in doFileWebUp_ is applied here.
            bResult = RunScript_(m_sHtpDeUrl.Replace("https://www3.", "https://www."), Nothing, sPost)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HttpDelete_", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return bResult
    End Function
    Private Function HttpFileExists_(ByVal sWFile As String) As Boolean
        Dim sPost As String = "", sRet As String = ""
        Dim bResult As Boolean = False

        Try
            sPost = "file=" + sWFile
            sPost += "&time=" + Now.AddSeconds(300).ToString("yyyyMMddHHmmss")
            sPost += "&wait=" & m_iSleep.ToString

            ' The result is whether the script call succeeded. The reply text in sRet is not
            ' checked.
            bResult = RunScript_(m_sHtpFlUrl, sRet, sPost)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HttpFileExists_", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return bResult
    End Function
    Private Function HttpFileSize_(ByVal sWFile As String) As Long
        Dim sPost As String = "", sRet As String = ""
        Dim lResult As Long = 0

        Try
            sPost = "file=" & sWFile
            sPost += "&time=" & Now.AddSeconds(300).ToString("yyyyMMddHHmmss")
            sPost += "&wait=" & m_iSleep.ToString

            If (RunScript_(m_sHtpFsUrl, sRet, sPost)) Then
                ' A reply that is not a number leaves the size at 0, which callers read as "not
                ' there".
                Long.TryParse(sRet, lResult)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HttpFileExists_", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return lResult
    End Function

    Public Function DirectPhpOpen(ByVal sHtml As String, ByVal sPost As String, ByRef sRet As String) As Boolean
        Call DebugLog("IN" & vbTab & sHtml & vbTab & sPost & vbTab & sRet)

        ' oEx starts as an empty WebException, so the message boxes below always have an exception
        ' to read, even when RunScript_ does not replace it.
        Dim sStatus As String = "", oEx As New System.Net.WebException
        Dim bRet As Boolean = False

        bRet = RunScript_(sHtml, sRet, sPost, sStatus, oEx)
        ' A failure shows a message only when a status came back, and timeouts get their own
        ' caption. A failure with an empty status returns False silently.
        If (Not (bRet)) AndAlso (sStatus = "timeout") Then
            MessageBox.Show(oEx.Message, "DirectPhpOpen1", MessageBoxButtons.OK, MessageBoxIcon.Information)
            bRet = False
        ElseIf (Not (bRet)) AndAlso (sStatus <> "") Then
            MessageBox.Show(oEx.Message, "DirectPhpOpen2", MessageBoxButtons.OK, MessageBoxIcon.Information)
            bRet = False
        End If

        Call DebugLog("OUT" & vbTab & sHtml & vbTab & sPost & vbTab & sRet)

        Return bRet
    End Function

    Public Function DirectPhpOpenEnc(ByVal sHtml As String, ByVal sPost As String, ByRef sRet As String, ByVal sEnc As String, ByVal sUser As String, ByVal sPass As String) As Boolean
        ' The password is never logged, and asterisks stand in its place.
        Call DebugLog("IN" & vbTab & sHtml & vbTab & sPost & vbTab & sRet & vbTab & sEnc & vbTab & sUser & vbTab & "********")

        Dim sStatus As String = "", oEx As New System.Net.WebException
        Dim bRet As Boolean = False

        ' Always waits for the reply and passes the text encoding and credentials on to
        ' RunScriptEx_.
        bRet = RunScript_(sHtml, sRet, sPost, sStatus, oEx, True, sEnc, sUser, sPass)
        If (Not (bRet)) AndAlso (sStatus = "timeout") Then
            MessageBox.Show(oEx.Message, "DirectPhpOpen1", MessageBoxButtons.OK, MessageBoxIcon.Information)
            bRet = False
        ElseIf (Not (bRet)) AndAlso (sStatus <> "") Then
            MessageBox.Show(oEx.Message, "DirectPhpOpen2", MessageBoxButtons.OK, MessageBoxIcon.Information)
            bRet = False
        End If

        Call DebugLog("OUT" & vbTab & sHtml & vbTab & sPost & vbTab & sRet & vbTab & sEnc & vbTab & sUser & vbTab & "********")

        Return bRet
    End Function

    Public Function DirectPhpOpenEx(ByVal sHtml As String, ByVal sPost As String, ByRef sRet As String, ByRef sStatus As String, Optional ByVal bWait As Boolean = True) As Boolean
        Call DebugLog("IN" & vbTab & sHtml & vbTab & sPost & vbTab & sRet & vbTab & sStatus & vbTab & bWait)

        Dim oEx As New System.Net.WebException
        Dim bRet As Boolean = RunScript_(sHtml, sRet, sPost, sStatus, oEx, bWait)

        ' Unlike DirectPhpOpen, a timeout is not shown to the user. sStatus is returned ByRef so
        ' the caller can tell a timeout from other failures.
        If (Not (bRet)) AndAlso (sStatus = "timeout") Then
            bRet = False
        ElseIf (Not (bRet)) AndAlso (sStatus <> "") Then
            MessageBox.Show(oEx.Message, "DirectPhpOpenEx", MessageBoxButtons.OK, MessageBoxIcon.Information)
            bRet = False
        End If

        Call DebugLog("OUT" & vbTab & sHtml & vbTab & sPost & vbTab & sRet & vbTab & sStatus & vbTab & bWait)

        Return bRet
    End Function

    ''' <summary>
    ''' Passes every argument unchanged to RunScriptEx_, and all HTTP calls in this class go through
    ''' this method.
    ''' </summary>
    Private Function RunScript_(ByVal sUrl As String, ByRef sRet As String, Optional ByVal sPost As String = "", Optional ByRef sStatus As String = Nothing, Optional ByRef oEx As Net.WebException = Nothing, Optional ByVal bWait As Boolean = True, Optional ByVal sEnc As String = "", Optional ByVal sUser As String = "", Optional ByVal sPass As String = "") As Boolean
        Dim bResult As Boolean = False

        bResult = RunScriptEx_(sUrl, sRet, sPost, sStatus, oEx, bWait, sEnc, sUser, sPass)

        Return bResult
    End Function

#End Region

#End Region

End Class
