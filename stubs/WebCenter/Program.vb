' Stand-in for the vendor's web centre (PHP endpoints over HTTPS and HTTP) and JWNET behind it.
' One Kestrel server answers under every host name the program uses (mapped to 127.0.0.1 in
' /etc/hosts), only on the paths the program calls. Settings come from the environment:
'   WEBCENTER_STATE     state folder (default /var/lib/webcenter; filled from sample.json on first start)
'   WEBCENTER_FTP_ROOT  home of the FTP user, with upload/ and download/ (default /home/html)
'   WEBCENTER_FTP_USER / WEBCENTER_FTP_PASS  the FTP login, also asked for by the HTTP transfer mode
'   WEBCENTER_CERT / WEBCENTER_KEY           PEM certificate and key for HTTPS
'   WEBCENTER_HTTP_PORT / WEBCENTER_HTTPS_PORT  (default 80 / 443)
'   WEBCENTER_CLOCK     Japan time to start the centre's clock from (see Store.JapanNow)
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Hosting
Imports Microsoft.AspNetCore.Http
Imports Microsoft.Extensions.Logging

''' <summary>
''' Serves the centre's endpoints from one Kestrel handler: Main loads the Store state and ports,
''' listens on HTTP and, when WEBCENTER_CERT is set, also on HTTPS, and passes each request to
''' HandleAsync. HandleAsync dispatches on the lower-cased path and host. The HTTP transfer paths
''' first demand Basic credentials equal to Store.FtpUser and Store.FtpPass; they then either serve
''' a copy from the state folder's httpfiles or save uploaded files into the FTP upload folder.
''' Other requests have their body read as Latin-1 and parsed as a form, and hosts containing
''' ".datahost." answer only UseDataDel. UseDataDel, the manifest page and the remaining Center
''' calls run under Store.Lock. A Nothing result becomes a 404; otherwise Reply_ writes the text as
''' ASCII unless a handler chose another encoding.
''' </summary>
Public Module Program

    Public Sub Main(args As String())
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Store.Init()
        Store.FtpUser = If(Environment.GetEnvironmentVariable("WEBCENTER_FTP_USER"), "html")

        Dim iHttp As Integer = CInt(If(Environment.GetEnvironmentVariable("WEBCENTER_HTTP_PORT"), "80"))
        Dim iHttps As Integer = CInt(If(Environment.GetEnvironmentVariable("WEBCENTER_HTTPS_PORT"), "443"))
        Dim sCert As String = Environment.GetEnvironmentVariable("WEBCENTER_CERT")
        Dim sKey As String = Environment.GetEnvironmentVariable("WEBCENTER_KEY")

        Dim oBuilder As WebApplicationBuilder = WebApplication.CreateBuilder(args)
        oBuilder.Logging.SetMinimumLevel(LogLevel.Warning)
        oBuilder.WebHost.ConfigureKestrel(
            Sub(o)
                o.ListenAnyIP(iHttp)
                If Not String.IsNullOrEmpty(sCert) Then
                    Dim oCert As X509Certificate2 = X509Certificate2.CreateFromPemFile(sCert, sKey)
                    o.ListenAnyIP(iHttps, Sub(l) l.UseHttps(oCert))
                End If
            End Sub)
        Dim oApp As WebApplication = oBuilder.Build()
        RunExtensions.Run(oApp, AddressOf HandleAsync)
        System.Console.WriteLine("WebCenter: http " & iHttp & ", https " & iHttps & ", state " & Store.StateDir)
        oApp.Run()
    End Sub

    Private Function ParseForm(sBody As String) As Dictionary(Of String, String)
        Dim oMap As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each sPair As String In sBody.Trim.Split("&"c)
            If sPair = "" Then Continue For
            Dim i As Integer = sPair.IndexOf("="c)
            If i < 0 Then
                oMap(Net.WebUtility.UrlDecode(sPair)) = ""
            Else
                oMap(Net.WebUtility.UrlDecode(sPair.Substring(0, i))) = Net.WebUtility.UrlDecode(sPair.Substring(i + 1))
            End If
        Next
        Return oMap
    End Function

    Private Async Function HandleAsync(ctx As HttpContext) As Task
        Dim sPath As String = ctx.Request.Path.Value.ToLowerInvariant
        Dim sHost As String = ctx.Request.Host.Host.ToLowerInvariant
        Dim oQuery As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each kv In ctx.Request.Query
            oQuery(kv.Key) = kv.Value.ToString
        Next

        ' HTTP transfer mode: the files and the upload ask for the FTP user's login.
        If sPath = "/http/httpupload.php" OrElse sPath.StartsWith("/http/files/") Then
            If Not Authorized_(ctx) Then
                ctx.Response.StatusCode = 401
                ctx.Response.Headers("WWW-Authenticate") = "Basic realm=""webcenter"""
                Return
            End If
            If sPath.StartsWith("/http/files/") Then
                Dim sFile As String = Path.Combine(Store.StateDir, "httpfiles", Store.SafeName(Uri.UnescapeDataString(ctx.Request.Path.Value.Substring(12))))
                If Not File.Exists(sFile) Then
                    ctx.Response.StatusCode = 404
                    Return
                End If
                ctx.Response.ContentType = "application/octet-stream"
                Await ctx.Response.SendFileAsync(sFile)
                Return
            End If
            Dim oFld As IFormCollection = Await ctx.Request.ReadFormAsync()
            For Each oFile As IFormFile In oFld.Files
                Dim sName As String = Store.SafeName(oFile.FileName)
                If sName = "" Then Continue For
                Using oOut As FileStream = File.Create(Path.Combine(Store.UploadDir, sName))
                    Await oFile.CopyToAsync(oOut)
                End Using
            Next
            Await Reply_(ctx, "", Nothing)
            Return
        End If

        Dim sBody As String
        Using oMs As New MemoryStream
            Await ctx.Request.Body.CopyToAsync(oMs)
            sBody = Encoding.Latin1.GetString(oMs.ToArray)
        End Using
        Dim oForm As Dictionary(Of String, String) = ParseForm(sBody)
        Dim sRet As String = Nothing
        Dim oEnc As Encoding = Nothing

        ' UseDataDel.php lives on the data hosts; everything else on the centre's hosts.
        If sHost.Contains(".datahost.") Then
            If sPath = "/usedatadel.php" Then
                SyncLock Store.Lock
                    sRet = Center.UseDataDel(oForm)
                End SyncLock
            End If
        Else
            Select Case sPath
                Case "/systemtime.php"
                    sRet = Store.JapanNow.ToString("yyyy/MM/dd HH:mm:ss")
                Case "/usesvr.php"
                    Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
                    sRet = If(oMem Is Nothing, "", oMem.server & "," & oMem.ralbeto_id)
                Case "/maintenance.php"
                    sRet = Center.Maintenance(oForm)
                Case "/progress.php"
                    sRet = Center.Progress(oForm)
                Case "/unilinkcheck.php", "/elbezocheck.php"
                    sRet = Center.Busy(oForm)
                Case "/manifest/manifest_0.php"
                    SyncLock Store.Lock
                        sRet = Center.ManifestPage(oQuery)
                    End SyncLock
                    oEnc = Encoding.UTF8
                    ctx.Response.ContentType = "text/html; charset=utf-8"
                Case "/http/httpdownload.php", "/http/httpdelete.php", "/http/httpfileexists.php", "/http/httpfilesize.php"
                    sRet = Await HttpFile_(sPath, oForm)
                Case Else
                    SyncLock Store.Lock
                        Select Case sPath
                            Case "/upload.php" : sRet = Center.Upload(oForm)
                            Case "/jwnetupload.php" : sRet = Center.JwnetUpload(oForm)
                            Case "/yoyakulist.php" : sRet = Center.YoyakuList(oForm)
                            Case "/removeat.php" : sRet = Center.RemoveAt(oForm) : oEnc = Center.EucJp
                            Case "/manireport.php" : sRet = Center.ManiReport(oForm)
                            Case "/jwnet/jwnet_up.php" : sRet = Center.JwnetUp(oForm)
                            Case "/jwnet/jwnet_progress.php"
                                Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
                                sRet = If(oMem Is Nothing, "NG", Center.PendingCount(oMem.ralbeto_id).ToString)
                            Case "/manifest/manifest_.php" : sRet = Center.ManifestLogin(oForm, oQuery)
                        End Select
                    End SyncLock
            End Select
        End If

        If sRet Is Nothing Then
            ctx.Response.StatusCode = 404
            Return
        End If
        Await Reply_(ctx, sRet, oEnc)
    End Function

    Private Async Function Reply_(ctx As HttpContext, sRet As String, oEnc As Encoding) As Task
        If String.IsNullOrEmpty(ctx.Response.ContentType) Then ctx.Response.ContentType = "text/html"
        Dim b As Byte() = If(oEnc, Encoding.ASCII).GetBytes(sRet)
        ctx.Response.ContentLength = b.Length
        Await ctx.Response.Body.WriteAsync(b, 0, b.Length)
    End Function

    Private Function Authorized_(ctx As HttpContext) As Boolean
        Dim sAuth As String = ctx.Request.Headers("Authorization").ToString
        If Not sAuth.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then Return False
        Try
            Dim s As String = Encoding.UTF8.GetString(Convert.FromBase64String(sAuth.Substring(6).Trim))
            Return s = Store.FtpUser & ":" & Store.FtpPass
        Catch ex As FormatException
            Return False
        End Try
    End Function

    ''' <summary>The HTTP transfer mode's file calls, on the FTP folders (paths as the code names them: /home/html/…).</summary>
    Private Async Function HttpFile_(sPath As String, oForm As Dictionary(Of String, String)) As Task(Of String)
        Select Case sPath
            Case "/http/httpdownload.php"
                ' Waits (up to a minute) for the reply file, then offers it under http/files/.
                Dim sName As String = Store.SafeName(Store.V(oForm, "download"))
                If sName = "" Then Return "NG"
                Dim sSrc As String = Path.Combine(Store.DownloadDir, sName)
                Dim iWait As Integer
                If Not Integer.TryParse(Store.V(oForm, "wait"), iWait) OrElse iWait <= 0 Then iWait = 1000
                Dim dtEnd As DateTime = DateTime.UtcNow.AddSeconds(60)
                While Not File.Exists(sSrc) AndAlso DateTime.UtcNow < dtEnd
                    Await Task.Delay(Math.Min(iWait, 5000))
                End While
                If Not File.Exists(sSrc) Then Return "NG"
                Directory.CreateDirectory(Path.Combine(Store.StateDir, "httpfiles"))
                File.Copy(sSrc, Path.Combine(Store.StateDir, "httpfiles", sName), True)
                Return "OK"
            Case "/http/httpdelete.php"
                Dim sFile As String = MapFtp_(Store.V(oForm, "path").TrimEnd("/"c) & "/" & Store.SafeName(Store.V(oForm, "file")))
                If sFile Is Nothing Then Return "NG"
                If File.Exists(sFile) Then File.Delete(sFile)
                Dim sCopy As String = Path.Combine(Store.StateDir, "httpfiles", Path.GetFileName(sFile))
                If File.Exists(sCopy) Then File.Delete(sCopy)
                Return "OK"
            Case "/http/httpfileexists.php"
                Dim sFile As String = MapFtp_(Store.V(oForm, "file"))
                Return If(sFile IsNot Nothing AndAlso File.Exists(sFile), "1", "0")
            Case Else
                Dim sFile As String = MapFtp_(Store.V(oForm, "file"))
                Return If(sFile IsNot Nothing AndAlso File.Exists(sFile), New FileInfo(sFile).Length.ToString, "0")
        End Select
    End Function

    ''' <summary>/home/html/upload/x or /home/html/download/x → the file in the FTP root; Nothing outside those folders.</summary>
    Private Function MapFtp_(s As String) As String
        s = If(s, "").Replace("\", "/")
        For Each sDir As String In {"upload", "download"}
            Dim i As Integer = s.IndexOf("/" & sDir & "/")
            If i >= 0 Then
                Dim sName As String = Store.SafeName(s.Substring(i + sDir.Length + 2))
                If sName <> "" Then Return Path.Combine(Store.FtpRoot, sDir, sName)
            End If
        Next
        Return Nothing
    End Function
End Module
