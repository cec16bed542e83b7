' Extends the CFtp client so that each public operation works in the base RemotePath and marks
' itself busy through m_sPath. GetFiles, FileExists, UploadFileEx, DownloadFileEx and
' SetPermissionEx each copy RemotePath into m_sPath, change into that directory and call the
' matching base method. Each clears m_sPath again on normal exit and on rethrow. DoThreadTimer_
' reads the same field and skips its directory probe while it is non-empty. When the base class
' cannot resolve a host name, a dotted IPv4 literal is accepted as the address for data sockets.
Imports System.Net.Sockets
Imports System.Windows.Forms

''' <summary>
''' CFtpクラスの拡張クラス
''' </summary>
''' <remarks></remarks>
Public Class CFtpEx
    Inherits CFtp

    Private m_dtTime As Date = Nothing
    Private m_sFile As String = ""
    Private m_sHost As String = ""
    ''' <summary>
    ''' Non-empty only while an operation or the keep-alive probe is running. GetRemotePath exposes
    ''' it, so it reads as an empty string between calls.
    ''' </summary>
    Private m_sPath As String = ""
    Private m_bWait As Boolean = False
    ''' <summary>
    ''' Disposed by Closed when set.
    ''' </summary>
    Private m_oTimer As Threading.Timer = Nothing

    Public ReadOnly Property GetRemotePath() As String
        Get
            Return m_sPath
        End Get
    End Property

#Region "コンストラクタ"
    ''' <summary>
    ''' 引数なしコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        DoNew_(Nothing)
    End Sub

    ''' <summary>
    ''' 接続コンストラクタ　・　データポート指定なし
    ''' </summary>
    ''' <param name="sHost">ホスト名</param>
    ''' <param name="sPath">作業ディレクトリ名</param>
    ''' <param name="sUser">ユーザー名</param>
    ''' <param name="sPass">パスワード</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal sHost As String, ByVal sPath As String, ByVal sUser As String, ByVal sPass As String, ByVal iPort As Integer)
        MyBase.New(sHost, sPath, sUser, sPass, iPort)

        DoNew_(sHost)

    End Sub

    ''' <summary>
    ''' new新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoNew_(ByVal sHost As String)

        ' Kept so CreateDataSocket_ can resolve the data-socket address; the parameterless
        ' constructor stores Nothing.
        m_sHost = sHost
        m_sPath = ""
    End Sub

#End Region

    ''' <summary>
    ''' ファイル一覧の取得
    ''' </summary>
    ''' <param name="sMask">検索文字（単一条件のreg表現のみ）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetFiles(ByVal sMask As String) As String()
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)

        Dim sList() As String = Nothing
        Dim sFiles() As String = Nothing

        m_sPath = MyBase.RemotePath

        Try

            Try
                ' A failed directory change is ignored, and the listing is attempted in whatever
                ' directory is current.
                MyBase.ChangeDirectory(MyBase.RemotePath)
            Catch ioEx As System.IO.IOException
            End Try

            Try
                ' Only the file-name part of the mask is used, with an asterisk in front, so a
                ' mask of data/a.csv asks for *a.csv. An IOException here leaves sList as Nothing,
                ' and the result is then Nothing.
                sList = MyBase.GetFileList("*" + System.IO.Path.GetFileName(sMask))
            Catch ioEx As System.IO.IOException
            End Try


            If sList IsNot Nothing AndAlso sList.GetLength(0) > 0 Then
                ' A trailing empty entry is dropped, so a list of a, b and an empty string yields
                ' a two-element array.
                If sList(sList.GetLength(0) - 1) = "" Then
                    ReDim sFiles(sList.GetLength(0) - 2)

                    Array.Copy(sList, 0, sFiles, 0, sList.GetLength(0) - 1)
                Else
                    ReDim sFiles(sList.GetLength(0) - 1)
                    ' sFiles now refers to the same array as sList.
                    sFiles = sList
                End If
            End If

        Catch ioEx As System.IO.IOException
            ' The text is compared after trimming, removing line breaks and lowercasing. Only a
            ' "directory send ok." reply skips the message box, and the result is Nothing either
            ' way.
            If ioEx.Message.Trim.Replace(vbCr, "").Replace(vbLf, "").Replace(vbCrLf, "").ToLower <> "directory send ok." Then
                MessageBox.Show(ioEx.Message, "CFtpEx.GetFiles.IOException", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            sFiles = Nothing
        Catch ex As Exception
            m_sPath = ""
            Throw ex
        End Try

        m_sPath = ""
        Return sFiles

    End Function

    ''' <summary>
    ''' ファイル存在チェック
    ''' </summary>
    ''' <param name="sFile"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileExists(ByVal sFile As String) As Boolean
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)

        Dim bRc As Boolean = False
        m_sPath = MyBase.RemotePath
        Try

            Try
                MyBase.ChangeDirectory(MyBase.RemotePath)
            Catch ioEx As System.IO.IOException
            End Try

            Try
                'ファイルが存在しない場合にIOExceptionが発生しないため
                '  System.IO.IOException: Could not get File size.
                bRc = MyBase.GetFileSize(sFile) > 0
            Catch ioEx As System.IO.IOException When ioEx.Message.Trim.Replace(vbCr, "").Replace(vbLf, "").Replace(vbCrLf, "").ToLower = "could not get file size."
            End Try

        Catch aeEx As ArgumentOutOfRangeException
            '  System.ArgumentOutOfRangeException: 出力パラメータの値が有効な範囲にありません。
            '  パラメータ名: NullReference due to parameter 'socket' being nothing
            '  System.Net.Sockets.TcpClient.GetStream()
            '  System.Net.FtpClient.New()
            '  System.Net.FtpClient.GetFileSize(...)
            m_sPath = ""
            Throw aeEx
        Catch ioEx As System.IO.IOException
            ' A "could not get file size." reply that reaches this catch leaves bRc False; every
            ' other IOException clears m_sPath and is rethrown.
            If ioEx.Message.Trim.Replace(vbCr, "").Replace(vbLf, "").Replace(vbCrLf, "").ToLower <> "could not get file size." Then
                m_sPath = ""
                Throw ioEx
            End If
        Catch ex As Exception
            m_sPath = ""
            Throw ex
        End Try

        m_sPath = ""
        Return bRc

    End Function

    ''' <summary>
    ''' アップロード実行
    ''' </summary>
    ''' <param name="sFile">アップロードファイル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UploadFileEx(ByVal sFile As String, ByVal bResume As Boolean) As Boolean
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)

        Dim bRc As Boolean = False

        m_sPath = MyBase.RemotePath

        Try
            ' Unlike in GetFiles, a failed directory change is not swallowed here. It clears
            ' m_sPath and propagates, so nothing is uploaded.
            MyBase.ChangeDirectory(MyBase.RemotePath)
            bRc = MyBase.UploadFile(sFile, bResume)

        Catch ex As Exception
            m_sPath = ""
            Throw ex
        End Try

        m_sPath = ""
        Return bRc

    End Function

    ''' <summary>
    ''' ダウンロード実行
    ''' </summary>
    ''' <param name="sWebFile"></param>
    ''' <param name="sLocalFile"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DownloadFileEx(ByVal sWebFile As String, ByVal sLocalFile As String, ByVal bResume As Boolean) As Boolean
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)

        Dim bRc As Boolean = False

        m_sPath = MyBase.RemotePath

        Try
            MyBase.ChangeDirectory(MyBase.RemotePath)
            ' The result comes straight from the base DownloadFile, with the resume flag passed
            ' through.
            bRc = MyBase.DownloadFile(sWebFile, sLocalFile, bResume)

        Catch ex As Exception
            m_sPath = ""
            Throw ex
        End Try

        m_sPath = ""
        Return bRc

    End Function

    ''' <summary>
    ''' パーミッションセット
    ''' </summary>
    ''' <param name="sFile">ファイル名</param>
    ''' <param name="sMode">パーミッション番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetPermissionEx(ByVal sFile As String, ByVal sMode As String) As Boolean
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)
        Dim nMode As Integer = 0

        Dim bRc As Boolean = False
        m_sPath = MyBase.RemotePath
        Try
            MyBase.ChangeDirectory(MyBase.RemotePath)


            ' sMode is parsed as an ordinary decimal integer, so 755 is passed on as the number
            ' 755. Empty or non-numeric text returns False without calling SetPermission.
            If Integer.TryParse(sMode, nMode) Then
                bRc = MyBase.SetPermission(sFile, nMode)
            End If
        Catch ex As Exception
            m_sPath = ""
            Throw ex
        End Try

        m_sPath = ""
        Return bRc
    End Function

    ''' <summary>
    ''' 明示的クローズ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Closed()

        If m_oTimer Is Nothing = False Then
            m_oTimer.Dispose()
        End If
        Try
            ' Any error from CloseConnection is discarded, so Closed itself does not raise from
            ' here.
            MyBase.CloseConnection()
        Catch ex As Exception
        End Try


    End Sub

    Protected Overrides Function GetIP_(ByVal sName As String) As String

        Dim s As String = ""
        Dim dns() As String

        ' The base lookup is tried first, and only an empty result falls back to the literal check
        ' below.
        s = MyBase.GetIP_(sName)

        If s.Length <= 0 Then

            dns = sName.Split("."c)

            If dns.GetLength(0) = 4 Then
                If IsNumeric(dns(0)) AndAlso CInt(dns(0)) <= 255 AndAlso CInt(dns(0)) >= 0 Then
                    If IsNumeric(dns(1)) AndAlso CInt(dns(1)) <= 255 AndAlso CInt(dns(1)) >= 0 Then
                        If IsNumeric(dns(2)) AndAlso CInt(dns(2)) <= 255 AndAlso CInt(dns(2)) >= 0 Then
                            If IsNumeric(dns(3)) AndAlso CInt(dns(3)) <= 255 AndAlso CInt(dns(3)) >= 0 Then
                                s = sName
                            End If
                        End If
                    End If
                End If
            End If

        End If

        Return s
    End Function

    Protected Overrides Function CreateDataSocket_() As Socket
        ' The host given to the constructor is resolved through the overridden GetIP_, so an IPv4
        ' literal works even when the base lookup returns nothing.
        Dim sIP As String = GetIP_(m_sHost)

        Return MyBase.CreateDataSocketEx_(sIP)

    End Function

    ''' <summary>
    ''' クライアントサーバーとの接続維持
    ''' </summary>
    ''' <param name="oState"></param>
    ''' <remarks></remarks>
    Private Sub DoThreadTimer_(ByVal oState As Object)
        Cls_WebData.DebugLog(Now.ToString("HH:mm:ss.fff"), Nothing)

        Try
            Dim sPath As String = "/home/html/public_ssl_html/"
            Dim sFile As String = "index.php"

            ' A non-empty m_sPath means an operation is in progress, so the probe is skipped.
            If m_sPath <> "" Then Exit Try

            m_sPath = sPath
            MyBase.RemotePath = sPath
            ' The fixed directory is also written to the base RemotePath, so later operations
            ' start from it unless RemotePath is set again.
            MyBase.ChangeDirectory(sPath)

            ' The returned size is discarded.
            MyBase.GetFileSize(sFile)
        Catch ex As Exception
            ' Failures are written to Error.log and not raised.
            Cls_WebData.DebugLog(ex.Message, "Error.log")
        End Try

        m_sPath = ""

    End Sub


End Class
