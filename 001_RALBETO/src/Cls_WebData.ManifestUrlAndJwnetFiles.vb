' Manages the web-service side of the RALBETO client. IchiroClosed moves the files in the Web data
' folder into a dated subfolder and removes dated subfolders older than 30 days. ManifestUrlEx2
' opens a stored manifest by posting the user's identity and code to the server and then launching
' a microsoft-edge: URL. The remaining methods write and read the comma-separated, double-quoted,
' Shift-JIS JWNET exchange files: every writer starts with an HD1 header from WriteJwnetHD1_, then
' per subscriber an HD2 header from WriteJwnetHD2_ followed by its data records, each field
' wrapped by SetQuot_. ReadJwnetFile parses the reply file line by line, remembering the last HR2
' subscriber number and the last added row number so later records can be tied to them, and the
' shared field m_iWeb switches the server host and the header division value.
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32

Partial Public Class Cls_WebData : Implements IDisposable

    '定数定義

    Public Sub IchiroClosed()

        ' Runs only when m_iWeb is nonzero and MaintenanceEx(False, False, False, False) succeeds.
        ' Every file and folder step has its own Try, so one locked file or undeletable folder is
        ' skipped without stopping the rest.
        Dim sFile As String = ""
        Dim sDir As String = ""
        Dim sFile2 As String = ""
        Dim sDir2 As String = ""

        If m_iWeb = 0 Then Exit Sub

        'WEBサービス区分：有     
        If Me.MaintenanceEx(False, False, False, False) = False Then Exit Sub

        '-----------------------------------------
        'コピー処理（今日の日付でフォルダ作成）
        '-----------------------------------------
        sDir = "C:\Soft\RALBETO\Dat\Web\" & Now.ToString("yyyyMMdd")
        ' Each top-level file is moved into today's yyyyMMdd folder. If a file of the same name is
        ' already there it is not overwritten, but the source is still deleted, so the earlier
        ' copy is the one kept.
        For Each sFile In System.IO.Directory.GetFiles("C:\Soft\RALBETO\Dat\Web")
            Try
                If File.Exists(sFile) = True Then
                    If Directory.Exists(sDir) = False Then Directory.CreateDirectory(sDir)
                    sFile2 = sDir & "\" & System.IO.Path.GetFileName(sFile)
                    If File.Exists(sFile2) = False Then File.Copy(sFile, sFile2)
                    File.Delete(sFile)
                End If
            Catch ex As Exception
            End Try
        Next

        '---------------------------------------------------
        '３０日を経過するとフォルダごと削除
        '---------------------------------------------------
        sDir = "C:\Soft\RALBETO\Dat\Web\" & Now.AddDays(-30).ToString("yyyyMMdd")
        ' The cutoff is a full path ending in the date 30 days ago. Every candidate shares the
        ' same parent prefix and ends in eight digits, so the string comparison further down
        ' orders them by date, and a folder is removed only when its name date is strictly earlier
        ' than the cutoff.
        For Each sDir2 In System.IO.Directory.GetDirectories("C:\Soft\RALBETO\Dat\Web")
            Try
                If sDir2.Length >= 8 Then
                    If IsNumeric(sDir2.Substring(sDir2.Length - 8)) = True Then
                        Dim iDate As Integer = CInt(sDir2.Substring(sDir2.Length - 8))
                        ' The last eight characters must be numeric and, reformatted as
                        ' 0000/00/00, must form a valid date; for example 12345678 becomes
                        ' 1234/56/78, which IsDate rejects, so that folder is kept.
                        If IsDate(iDate.ToString("0000/00/00")) = True Then
                            If sDir2 < sDir Then
                                For Each sFile2 In System.IO.Directory.GetFiles(sDir2)
                                    System.IO.File.Delete(sFile2)
                                Next
                                ' Directory.Delete is non-recursive here, so a dated folder that
                                ' holds subfolders throws, the exception is swallowed and the
                                ' folder stays.
                                System.IO.Directory.Delete(sDir2)
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
        Next

    End Sub

    '------------------------------------------------------------------------------
    'Function   : [ 説 明 ]
    '             指定マニフェスト紙面をブラウザに表示する
    '
    'Paramter   : [ 引 数 ] IN   iKey        -   マニフェスト管理番号
    '                       iUser       -   ユーザ区分　          
    '             [ 戻 値 ]     -
    '
    'Comments   : [ 備 考 ]
    '
    '------------------------------------------------------------------------------
    Overloads Sub ManifestUrl(iKey As Integer, iUser As Integer)
        ' Section 0 is passed, which the URL builder later sends as kukan=0 with page 1.
        Call ManifestUrlEx(iKey, iUser, 0)
    End Sub
    Overloads Sub ManifestUrlEx(iKey As Integer, iUser As Integer, iKukan As Integer)
        ' The manifest is opened only when IsBrowserEdge_ finds its registry key; otherwise the
        ' call does nothing.
        If IsBrowserEdge_() = True Then
            '■ＩＥのすべてのバージョンでEDGEモードになっているので２０１９／１０以降から処理を差し替え
            Call ManifestUrlEx2(iKey, iUser, iKukan)
        End If
    End Sub
    ''' <summary>
    ''' Builds two requests from the first saved row of the manifest: a form post to manifest_.php
    ''' sent through DirectPhpOpen, then a microsoft-edge: URL to manifest_0.php launched with
    ''' Process.Start, in that order so the server receives the session data before the browser page
    ''' loads. Exceptions inside the main Try are caught without any message.
    ''' </summary>
    Overloads Sub ManifestUrlEx2(iKey As Integer, iUser As Integer, iKukan As Integer)
        'WEBサービス区分：有
        If Me.MaintenanceEx(True, True, False, False) = False Then Exit Sub

        'RALBETO_IDの接続確認
        If Me.RalbetoIDCheck(True, "") = False Then
            MessageBox.Show("ＷＥＢ接続は失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim dtMnf As dsSanpaiWEB.msdata_inner_msdatadelDataTable = Nothing
        Dim drMnf As dsSanpaiWEB.msdata_inner_msdatadelRow = Nothing
        Dim sUrl As String = ""
        Dim sRalbetoId As String = ""
        Dim sPass As String = ""
        Dim sCode As String = ""

        Dim sPost As String = ""
        Dim sKariCode As String = ""

        Dim iMNo As Integer = 0
        Dim iKeyNum As Integer = 0
        Dim iTarget As Integer = 0
        Dim iStyle As Integer = 0

        Dim iPage As Integer = 0
        Dim iJWnet As Integer = 0

        Try
            sUrl = "microsoft-edge:"
            Select Case m_iWeb
                Case 1
                    sUrl &= m_sAspSvr.Replace("www3.", "www.") & "/manifest/manifest_0.php"
                Case 8, 9
                    sUrl &= m_sAspSvr & "/manifest/manifest_0.php"
            End Select
            sRalbetoId = Me.Get_RalbetoID.ToString
            ' The values at indexes 6, 8 and 9 of CAsp.GetCnkaisya supply the posted password, the
            ' code list matched for transport users and the code list matched for final disposers.
            sPass = CAsp.GetCnkaisya(1, 6)
            sCode = CAsp.GetCnkaisya(1, 8)
            sKariCode = CAsp.GetCnkaisya(1, 9)

            '-------------------------------------
            'データ取込み
            '-------------------------------------
            Using adp As New dsSanpaiWEBTableAdapters.msdata_inner_msdatadelTableAdapter
                dtMnf = adp.GetData(iKey)
                ' Only the first row is used when several rows come back.
                Select Case dtMnf.Count
                    Case 0
                        MessageBox.Show("指定マニフェストは、１度も保存されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Case Is >= 1
                        drMnf = dtMnf.Item(0)
                    Case Else
                        MessageBox.Show("サポートセンターまでお問合せしてください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Select
            End Using  'adp

            Select Case iUser
                Case 0  'ユーザ区分エラー
                    MessageBox.Show("ユーザ区分が指定されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                Case 1  'ユーザ区分　排出事業者
                    ' The holder code is chosen in fixed precedence: h_code_a whose GetM01 value
                    ' 23 is true, then h_code_b with 23 true, then h_code_a whose value 24 is
                    ' false, then h_code_b with 24 false. If none qualifies, code 0 and jwnet 0
                    ' are posted.
                    If drMnf.Ish_code_aNull = False AndAlso
                        CBool(CAsp.GetM01(drMnf.h_code_a, 23)) = True Then
                        iMNo = drMnf.h_code_a : iJWnet = 1
                    ElseIf drMnf.Ish_code_bNull = False AndAlso
                        CBool(CAsp.GetM01(drMnf.h_code_b, 23)) = True Then
                        iMNo = drMnf.h_code_b : iJWnet = 1
                    ElseIf drMnf.Ish_code_aNull = False AndAlso
                        CBool(CAsp.GetM01(drMnf.h_code_a, 24)) = False Then
                        iMNo = drMnf.h_code_a : iJWnet = 1
                    ElseIf drMnf.Ish_code_bNull = False AndAlso
                        CBool(CAsp.GetM01(drMnf.h_code_b, 24)) = False Then
                        iMNo = drMnf.h_code_b : iJWnet = 1
                    Else
                        iMNo = 0 : iJWnet = 0
                    End If
                Case 2  'ユーザ区分　収集運搬
                    ' Here iKukan selects which transporter column to test. The column's code must
                    ' occur as a substring of sCode, so for example code 12 also matches inside a
                    ' list containing 123.
                    Select Case iKukan
                        Case 1  '運搬
                            If drMnf.Ist_code_aNull = False AndAlso
                               sCode.IndexOf(drMnf.t_code_a.ToString) > -1 Then
                                iMNo = drMnf.t_code_a
                            ElseIf drMnf.Ist_code_bNull = False AndAlso
                                   sCode.IndexOf(drMnf.t_code_b.ToString) > -1 Then
                                iMNo = drMnf.t_code_b
                            Else
                                iMNo = 0
                            End If
                        Case 2  '運搬_積替保管場所
                            If drMnf.Ist2_code_aNull = False AndAlso
                               sCode.IndexOf(drMnf.t2_code_a.ToString) > -1 Then
                                iMNo = drMnf.t_code_a
                            End If
                        Case 3  '運搬_最終処分場所
                            If drMnf.Ist3_code_aNull = False AndAlso
                               sCode.IndexOf(drMnf.t3_code_a.ToString) > -1 Then
                                iMNo = drMnf.t_code_a
                            End If
                        Case 4  '中間処理
                            If drMnf.Ist4_code_aNull = False AndAlso
                               sCode.IndexOf(drMnf.t4_code_a.ToString) > -1 Then
                                iMNo = drMnf.t_code_a
                            End If
                        Case 5  '中間処理替保管場所
                            If drMnf.Ist5_code_aNull = False AndAlso
                               sCode.IndexOf(drMnf.t5_code_a.ToString) > -1 Then
                                iMNo = drMnf.t_code_a
                            End If
                        Case Else
                            iMNo = 0
                    End Select
                    ' For transport users jwnet follows the code: any code above zero sets it to
                    ' 1.
                    If iMNo > 0 Then iJWnet = 1
                Case 3  'ユーザ区分　最終処分業者
                    ' Final disposers are matched against the sKariCode list by the same substring
                    ' test, a before b.
                    If drMnf.Iss_code_aNull = False AndAlso
                        sKariCode.IndexOf(drMnf.s_code_a.ToString) > -1 Then
                        iMNo = drMnf.s_code_a : iJWnet = 1
                    ElseIf drMnf.Iss_code_bNull = False AndAlso
                        sKariCode.IndexOf(drMnf.s_code_b.ToString) > -1 Then
                        iMNo = drMnf.s_code_b : iJWnet = 1
                    Else
                        iMNo = 0 : iJWnet = 0
                    End If
                Case Else
                    MessageBox.Show("ユーザ区分が不正です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
            End Select

            ' If any of the a-side key, manifest kind or style is zero, every non-null b-side
            ' value replaces its a-side value, even ones that were nonzero. For example, key_num_a
            ' 5, m_kbn_a 0 and style_a 1 with all b fields set yields all three values from b.
            iKeyNum = drMnf.key_num_a
            iTarget = drMnf.m_kbn_a
            iStyle = drMnf.style_a

            If iKeyNum = 0 OrElse iTarget = 0 OrElse iStyle = 0 Then
                If drMnf.Iskey_num_bNull = False Then iKeyNum = drMnf.key_num_b
                If drMnf.Ism_kbn_bNull = False Then iTarget = drMnf.m_kbn_b
                If drMnf.Isstyle_bNull = False Then iStyle = drMnf.style_b
            End If

            ' A value still zero after the fallback leaves the manifest unaddressable, so the
            ' method returns without a message.
            If iKeyNum = 0 OrElse iTarget = 0 OrElse iStyle = 0 Then
                Return
            End If

            '--------------------------------
            'ＪＷＮＥＴパラメータ作成
            '--------------------------------
            sUrl = sUrl & "?mani=" & iTarget.ToString
            ' Style 1 or 2 gives mani_kbn=2; any other style gives mani_kbn=1.
            Select Case iStyle
                Case 0
                    sUrl = sUrl & "&key=" & iKey.ToString & "&mani_kbn=1"
                Case 1, 2
                    sUrl = sUrl & "&key=" & iKey.ToString & "&mani_kbn=2"
                Case Else
                    sUrl = sUrl & "&key=" & iKey.ToString & "&mani_kbn=1"
            End Select
            ' iKukan is remapped to a bit value for the URL only after it was used above to pick
            ' the transporter column. 3 becomes 4 on page 1, 4 becomes 8 and 5 becomes 16 on page
            ' 2, while 0 to 2 pass unchanged on page 1; e.g. iKukan 4 yields &kukan=8&page=2.
            Select Case iKukan
                Case 0, 1, 2
                    iPage = 1
                Case 3
                    iKukan = 4 : iPage = 1
                Case 4
                    iKukan = 8 : iPage = 2
                Case 5
                    iKukan = 16 : iPage = 2
                Case Else
                    MessageBox.Show("サポートセンターまでお問合せしてください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
            End Select
            sUrl = sUrl & "&kukan=" & iKukan.ToString & "&page=" & iPage.ToString
            sUrl = sUrl & "&ralbeto_id=" & Me.Get_RalbetoID & "&pc_name=" & My.Computer.Name

            ' The post body carries the identity, password, user division, chosen code and jwnet
            ' flag, joined as name=value pairs without URL encoding.
            sPost = "ralbeto_id=" & sRalbetoId
            sPost = sPost & "&pass=" & sPass
            sPost = sPost & "&user_kbn=" & iUser.ToString
            sPost = sPost & "&code=" & iMNo.ToString
            sPost = sPost & "&jwnet=" & iJWnet.ToString

            Dim sErr As String = ""
            Dim sUrl2 As String = ""
            sUrl2 = m_sAspSvr & "/manifest/manifest_.php?ralbeto_id=" & Me.Get_RalbetoID & "&pc_name=" & My.Computer.Name
            ' asp_date stamps the request with the local time to the second in yyyyMMddHHmmss
            ' form.
            sUrl2 &= "&asp_date=" & DateAndTime.Now.ToString("yyyyMMddHHmmss")
            If m_iWeb = 1 Then
                sUrl2 = sUrl2.Replace("www3.", "www.")
            End If
            ' The browser is launched whatever DirectPhpOpen leaves in sErr.
            Call DirectPhpOpen(sUrl2, sPost, sErr)

            '----------------------------
            'ジョブネットページ表示
            '----------------------------
            Process.Start(sUrl)
        Catch ex As Exception
        End Try

    End Sub

    '-------------------------------------------------------------------------------
    ' 　機能：指定URLを表示する  
    '       WEBBrowserにポストデータを連携する
    ' 　引数：sUrl  - （/id=X&passwd=XXX&code=0000000&....）
    ' 戻り値：なし
    '-------------------------------------------------------------------------------
    Public Sub OpenUrl(ByVal sUrl As String, ByVal sPost As String)

        'WEBサービス区分：有
        If Me.RalbetoIDCheck(True, "") = False Then
            MessageBox.Show("ＷＥＢ接続は失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' Opens a new Internet Explorer window through late-bound COM and navigates it with sPost
        ' as the request body, so the target page receives the data as a form post.
        Dim ie As Object = Nothing
        ie = CreateObject("InternetExplorer.Application")

        Dim bytes() As Byte
        Dim oM As System.Text.Encoding
        oM = System.Text.Encoding.ASCII
        ' ASCII encoding turns any non-ASCII character in sPost into '?', so the post data is
        ' expected to be plain ASCII or already percent-encoded.
        bytes = oM.GetBytes(sPost)

        '--------------------------------------------------------------------------
        'Width:1050　Height:600
        'であればTop位置をブラウザが一切隠れないように設定
        '--------------------------------------------------------------------------
        If Screen.PrimaryScreen.Bounds.Height > 1000 Then
            ' On screens taller than 1000 pixels the window takes the screen height minus 100,
            ' e.g. 1080 gives 980; otherwise it is 600 high. The width is 1050 either way.
            ie.Width = 1050
            ie.Height = Screen.PrimaryScreen.Bounds.Height - 100
        Else
            ie.Width = 1050
            ie.Height = 600
        End If
        ie.Top = Screen.PrimaryScreen.Bounds.Top + 30

        ' The trailing CRLF ends the extra header line that marks the body as form-encoded.
        ie.Navigate(sUrl, True, Reflection.Missing.Value, bytes, "Content-Type: application/x-www-form-urlencoded" & vbCrLf)

        'ウィンドウを表示する
        ie.Visible = True

    End Sub

    ''' <summary>
    ''' Reports whether the current user's registry holds the AppModel SystemAppData key for the
    ''' Edge package; a missing key or any registry error yields False.
    ''' </summary>
    Private Function IsBrowserEdge_() As Boolean

        Dim res As Boolean = False

        Try
            If Registry.CurrentUser.OpenSubKey( _
                    "SOFTWARE\Classes\Local Settings\Software\Microsoft\" _
                    & "Windows\CurrentVersion\AppModel\SystemAppData\Microsoft.MicrosoftEdge_8wekyb3d8bbwe") IsNot Nothing Then
                res = True
            Else
                res = False
            End If
        Catch ex As Exception
            res = False
        End Try

        Return res

    End Function

    ''' <summary>
    ''' Appends one transaction block to sFile, since the writer opens in append mode: HD1 with
    ''' count 1, one HD2, the R00 data record and, for a D33 record whose seventeenth field is
    ''' positive, one line per attachment in aoD25. Returns True only when the block was written; on
    ''' an exception it shows the message and returns the default False.
    ''' </summary>
    Public Function WriteJwnetTrans(sFile As String, oMani As CWebUtl.JwnetTrans, aoD25() As CWebUtl.JwnetD25) As Boolean

        ' The header division is 1 when m_iWeb is 1 and 2 for any other value.
        Dim iKbn As Integer = IIf(m_iWeb = 1, 1, 2)
        Dim sBuf As String = ""

        Try
            '-------------------------------------
            'ファイル作成
            '-------------------------------------
            Using oWriter As New StreamWriter(sFile, True, System.Text.Encoding.GetEncoding("Shift-JIS"))

                'HD1：ヘッダレコード１行目
                WriteJwnetHD1_(sBuf, iKbn, 1)
                oWriter.WriteLine(sBuf)

                'HD2：ヘッダレコード２行目
                sBuf = ""
                WriteJwnetHD2_(sBuf, oMani.sEdi, oMani.sPas, 1)
                oWriter.WriteLine(sBuf)

                'R00：運搬会社運搬情報データ
                sBuf = ""
                sBuf = SetQuot_(oMani.sLno) & ","
                sBuf &= SetQuot_(oMani.sFno) & ","
                sBuf &= SetQuot_(oMani.iComp.ToString) & ","
                sBuf &= SetQuot_(oMani.sFrom) & ","
                sBuf &= SetQuot_(oMani.sTo) & ","
                ' Numeric fields six to seventeen treat -1 or less as absent and write an empty
                ' quoted field, so iCsv06 = -1 produces two adjacent double quotes.
                sBuf &= If(oMani.iCsv06 > -1, SetQuot_(oMani.iCsv06.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv07 > -1, SetQuot_(oMani.iCsv07.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv08 > -1, SetQuot_(oMani.iCsv08.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv09 > -1, SetQuot_(oMani.iCsv09.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv10 > -1, SetQuot_(oMani.iCsv10.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv11 > -1, SetQuot_(oMani.iCsv11.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv12 > -1, SetQuot_(oMani.iCsv12.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv13 > -1, SetQuot_(oMani.iCsv13.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv14 > -1, SetQuot_(oMani.iCsv14.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv15 > -1, SetQuot_(oMani.iCsv15.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv16 > -1, SetQuot_(oMani.iCsv16.ToString), SetQuot_("")) & ","
                sBuf &= If(oMani.iCsv17 > -1, SetQuot_(oMani.iCsv17.ToString), SetQuot_(""))

                ' Only D33 and D34 records carry an eighteenth field, so the extra comma is added
                ' only for them.
                If oMani.sLno = "D33" OrElse oMani.sLno = "D34" Then
                    sBuf &= ","         '18番目
                    sBuf &= If(oMani.iCsv18 > -1, SetQuot_(oMani.iCsv18.ToString), SetQuot_(""))
                End If
                oWriter.WriteLine(sBuf)

                '電子添付対象の場合は添付情報を作成
                If oMani.sLno = "D33" AndAlso
                   oMani.iCsv17 > 0 Then
                    ' aoD25 is iterated only in this case; each attachment becomes a three-field
                    ' line of layout, function and manifest values.
                    For Each d25 In aoD25
                        sBuf = ""
                        sBuf = SetQuot_(d25.sLno) & ","
                        sBuf &= SetQuot_(d25.sFno) & ","
                        sBuf &= SetQuot_(d25.sMani)
                        oWriter.WriteLine(sBuf) ''電子添付がある場合
                    Next
                End If

            End Using
            WriteJwnetTrans = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "WriteJwnetTrans", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Writes one HD1 whose count is the number of entries with a non-null sEdi, then for each such
    ''' entry an HD2 and a five-field agreement line. Entries without sEdi are skipped so the header
    ''' count matches; three entries with one null give count 2 and four lines after HD1.
    ''' </summary>
    Public Function WriteJwnetAgre(sFile As String, oAgr() As CWebUtl.JwnetAgre) As Boolean

        Dim iKbn As Integer = IIf(m_iWeb = 1, 1, 2)
        Dim sBuf As String = ""
        Dim i As Integer = 0

        Try
            '-------------------------------------
            'ファイル作成
            '-------------------------------------
            Using oWriter As New StreamWriter(sFile, True, System.Text.Encoding.GetEncoding("Shift-JIS"))

                'HD1：ヘッダレコード１行目
                WriteJwnetHD1_(sBuf, iKbn, Array.FindAll(oAgr, Function(a) a.sEdi IsNot Nothing).Length)
                oWriter.WriteLine(sBuf)

                'HD2：ヘッダレコード２行目
                For i = 0 To oAgr.GetLength(0) - 1
                    If Not oAgr(i).sEdi Is Nothing Then
                        sBuf = ""
                        WriteJwnetHD2_(sBuf, oAgr(i).sEdi, oAgr(i).sPas, 1)
                        oWriter.WriteLine(sBuf)

                        sBuf = SetQuot_(oAgr(i).sLno) & ","
                        sBuf &= SetQuot_(oAgr(i).sFno) & ","
                        sBuf &= SetQuot_(oAgr(i).sMno) & ","
                        sBuf &= SetQuot_(oAgr(i).sKno) & ","
                        sBuf &= SetQuot_(oAgr(i).sAgr)
                        oWriter.WriteLine(sBuf)
                    End If
                Next

            End Using
            WriteJwnetAgre = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "WriteJwnetAgre", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Writes a notice file: HD1 counted by the number of rows, then for each row an HD2 from its
    ''' edi_no and edi_pass columns and a D23 record with function number 3000 carrying the shared
    ''' text, kind and period. Returns True only when at least one row was written, so an empty
    ''' array leaves just the header and returns False.
    ''' </summary>
    Public Function WriteJwnetInfo(sFile As String, dr() As DataRow, sInfo As String, sKind As String, sSta As String, sEnd As String) As Boolean

        Dim iKbn As Integer = IIf(m_iWeb = 1, 1, 2)
        Dim sBuf As String = ""

        WriteJwnetInfo = False

        Try
            '-------------------------------------
            'ファイル作成
            '-------------------------------------
            Using oWriter As New StreamWriter(sFile, True, System.Text.Encoding.GetEncoding("Shift-JIS"))

                'HD1：ヘッダレコード１行目
                WriteJwnetHD1_(sBuf, iKbn, dr.GetLength(0))
                oWriter.WriteLine(sBuf)

                For Each row In dr
                    'HD2：ヘッダレコード２行目
                    sBuf = ""
                    WriteJwnetHD2_(sBuf, row("edi_no").ToString, row("edi_pass").ToString, 1)
                    oWriter.WriteLine(sBuf)

                    '		R23：お知らせ
                    sBuf = ""
                    sBuf &= SetQuot_("D23") & ","
                    sBuf &= SetQuot_("3000") & ","
                    sBuf &= SetQuot_(sInfo) & ","
                    sBuf &= SetQuot_(sKind) & ","
                    sBuf &= SetQuot_(sSta) & ","
                    sBuf &= SetQuot_(sEnd)
                    oWriter.WriteLine(sBuf)

                    WriteJwnetInfo = True
                Next

                oWriter.Close()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MakeJwnetInfo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Builds the HD1 line. Its timestamp is m_datTime(1) advanced by the time elapsed since
    ''' m_datTime(2), so it follows the clock recorded there rather than the local clock. The final
    ''' date and time fields use the local Now.
    ''' </summary>
    Private Sub WriteJwnetHD1_(ByRef sFld As String, iKbn As String, iCnt As Integer)
        Dim datNow As DateTime = Now
        Dim tsElapsed As TimeSpan = New TimeSpan(datNow.Subtract(m_datTime(2)).Ticks)
        Dim datResult As Date = m_datTime(1).Add(tsElapsed)

        datResult = (datResult.ToString("yyyy-MM-dd HH:mm:ss") & ",")

        Dim lTicks As Long = datResult.Ticks

        Dim datOr As Date = DateTime.Parse("1970/01/01 00:00:00")
        datOr = datOr.ToLocalTime
        ' The parsed epoch has unspecified kind, so ToLocalTime treats it as UTC and shifts it to
        ' local time, and subtracting it from a local time gives seconds since the epoch. The
        ' integer division by 10,000,000 ticks per second truncates, so 25,000,000 ticks gives 2.
        Dim sUnix As String = ((lTicks - datOr.Ticks) \ 10000000).ToString

        sFld = SetQuot_("HD1") & ","
        sFld = sFld & SetQuot_("0001") & ","
        sFld = sFld & SetQuot_(sUnix) & ","
        ' Fields four and five are always empty quoted strings.
        sFld = sFld & """" & ""","
        sFld = sFld & """" & ""","
        ' iKbn is declared String, so the Integer passed by callers is converted implicitly.
        sFld = sFld & SetQuot_(iKbn) & ","
        sFld = sFld & SetQuot_(iCnt.ToString) & ","
        sFld = sFld & SetQuot_(Now.ToString("yyyyMMdd")) & ","
        sFld = sFld & SetQuot_(Now.ToString("HHmmss"))

    End Sub

    ''' <summary>
    ''' Builds the HD2 line that opens each subscriber block; every caller in this class passes 1 as
    ''' the count.
    ''' </summary>
    Private Sub WriteJwnetHD2_(ByRef sFld As String, sNo As String, sPass As String, iCnt As Integer)

        sFld = SetQuot_("HD2") & ","
        sFld = sFld & SetQuot_("0002") & ","
        sFld = sFld & SetQuot_(sNo) & ","
        sFld = sFld & SetQuot_(sPass) & ","
        sFld = sFld & SetQuot_(iCnt.ToString)

    End Sub

    ''' <summary>
    ''' Wraps the value in double quotes without escaping any quote inside it, so values are
    ''' expected to contain no double quote.
    ''' </summary>
    Private Function SetQuot_(sBuf As String) As String
        SetQuot_ = """" & sBuf & """"
    End Function

    ''' <summary>
    ''' Parses a JWNET reply file into the caller's tables. HR1 and HR2 headers are checked; R15
    ''' lines become agreement rows, R24 lines become notice rows, and E01 lines become error rows
    ''' tied to the row added just before them. A missing file returns at once, and any exception is
    ''' swallowed.
    ''' </summary>
    Public Sub ReadJwnetFile(sFile As String _
                             , ByRef dtNote As dsSanpaiWEB.dtNoticeDataTable _
                             , ByRef dt As DataTable _
                             , ByRef dtAgre As dsSanpaiWEB.dtAgreDataTable _
                             , ByRef dtErr As dsSanpaiWEB.dtE01DataTable)

        'ファイルの存在を確認する
        If File.Exists(sFile) = False Then Return

        Dim sLine() As String = Nothing
        Dim sErr As String = ""
        Dim iCnt As Integer = 0
        Dim sEdi As String = ""

        Dim drErr As dsSanpaiWEB.dtE01Row = Nothing     'エラー情報データテーブル
        Dim drNote As dsSanpaiWEB.dtNoticeRow = Nothing
        Dim drAgr As dsSanpaiWEB.dtAgreRow = Nothing

        Try
            '-------------------------------------
            'ファイル取込み
            '-------------------------------------
            Using oReader As New StreamReader(sFile, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Lines are split on every comma before quotes are removed, so a field containing
                ' a comma would shift all following fields.
                While (oReader.Peek() <> -1)
                    sLine = oReader.ReadLine.Split(","c)

                    sLine = Array.ConvertAll(Of String, String)(sLine, AddressOf CutQuot_)
                    ' Record types are compared in lower case, so HR1 and hr1 are handled alike.
                    Select Case sLine(0).ToLower
                        Case "hr1"
                            ' The tenth HR1 field is the status: 0 and 3 continue, while 1 or any
                            ' other value adds a message and stops reading the whole file.
                            Select Case sLine(9)
                                Case "0"
                                Case "1"
                                    sErr &= "ＪＷＮＥＴ送受信が失敗しました" & vbCrLf : Exit While
                                Case "3"
                                Case Else
                                    sErr &= "ＪＷＮＥＴ送受信にて未定義障害です" & vbCrLf : Exit While
                            End Select
                        Case "hr2"
                            ' The HR2 subscriber number is kept for every R15 and R24 row that
                            ' follows, until the next HR2.
                            sEdi = sLine(2)
                            Select Case sLine(5)
                                Case "0", "1"
                                Case Else
                                    sErr &= "加入者番号　：　" & sLine(2) & "　の未定義障害が発生しました" & vbCrLf : Exit While
                            End Select
                        Case "r15"
                            drAgr = dtAgre.NewdtAgreRow
                            ReadJwnetR15_(sLine, drAgr, sEdi)
                            dtAgre.Rows.Add(drAgr)
                            ' iCnt holds the AutoNum of the row just added, so a following E01
                            ' line is linked to it; after the loop it also signals whether
                            ' anything was read.
                            iCnt = dtAgre.Item(dtAgre.Count - 1).AutoNum
                        Case "r23"
                        ' R23 lines are recognised and ignored.
                        Case "r24"
                            drNote = dtNote.NewdtNoticeRow
                            ReadJwnetR24_(sLine, drNote, sEdi)
                            dtNote.Rows.Add(drNote)
                            iCnt = dtNote.Item(dtNote.Count - 1).AutoNum
                        Case "e01"
                            drErr = dtErr.NewdtE01Row
                            ReadJwnetE01_(sLine, iCnt, drErr)
                            dtErr.Rows.Add(drErr)
                    End Select
                End While
            End Using

            If sErr <> "" Then
                MessageBox.Show(sErr, WEBDATA_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' With no error text, the no-notice message appears only while iCnt is still 0.
                If iCnt = 0 Then
                    MessageBox.Show("該当する通知情報はありませんでした。", WEBDATA_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
        End Try

        If dtErr Is Nothing = False Then dtErr.Dispose()


    End Sub

    ''' <summary>
    ''' Fills an agreement row from an R15 line. Each TryParse writes back through the ByRef
    ''' property, so an unparsable field is stored as 0, and the third field is parsed as Decimal.
    ''' </summary>
    Private Sub ReadJwnetR15_(sLine() As String, ByRef dr As dsSanpaiWEB.dtAgreRow, sEdi As String)

        dr.LayoutNo = sLine(0)
        Integer.TryParse(sLine(1), dr.FuncNo)
        Decimal.TryParse(sLine(2), dr.m_no)
        Integer.TryParse(sLine(3), dr.KukanNo)
        Integer.TryParse(sLine(4), dr.AgreFlg)
        Integer.TryParse(sLine(5), dr.ErrCnt)

        dr.EdiNo = sEdi

    End Sub

End Class
