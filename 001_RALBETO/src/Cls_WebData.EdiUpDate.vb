' Turns single master-table rows into comma-separated upload lines and queues them for the web
' portal. Edi_UploadEx reloads the current row from the database (except on deletes), hands it to
' Edi_UpDate, and calls Edi_UpLoad only when that succeeds. Edi_UpDate and Edi_ReUpdate share the
' same gate on m_iWeb and the ID check, prepare the web directory, and then call EdiUpDate_.
' EdiUpDate_ can clean the row through EdiDataCheck, writes out the columns that AspFieldCheck_
' accepts, adds a clock-adjusted timestamp, version fields and a trailing tag, and appends the
' line to the shared m_sLine array. GetAspSvr separately maps a server number to a pair of host
' strings.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class Cls_WebData
    Implements IDisposable

    ' 定数宣言
    Private Const WEBDATA_MSG_TITLE As String = "Cls_WebData"

    'サーバ名称取得
    Private Sub GetAspSvr(ByRef sHtm As String, ByRef sFtp As String, Optional ByVal sBuf As String = "")
        ' When sBuf is empty, the server number is first read from the local code table. If that
        ' is also empty, it is requested from the portal script with this ralbeto ID. If both give
        ' nothing, the sub returns with sHtm and sFtp left exactly as the caller passed them.
        Dim sData As String = ""

        If sBuf = "" Then
            sBuf = CSmsdb.GetRalbetoCode(1001, 13, 1)
            If sBuf = "" Then
                sData = "ralbeto_id=" & m_iRalbeto.ToString
                RunScript_("https://www.portal.example/usesvr.php", sBuf, sData, Nothing, Nothing, False, "", "", "")
                If sBuf = "" Then
                    Exit Sub
                End If
            End If
        End If

        ' Under Option Strict Off the string is compared numerically with each case, so "1" and
        ' "01" both select the first host pair. A non-numeric value is forced to "0" and falls to
        ' Case Else, which clears both outputs.
        If Not IsNumeric(sBuf) Then sBuf = "0"
        Select Case sBuf
            Case 1
                sHtm = "https://www.portal.example"
                sFtp = "www.portal.example"
            Case 2
                sHtm = "https://www3.portal.example"
                sFtp = "www3.portal.example"
            Case 3
                sHtm = "https://www5.portal.example"
                sFtp = "www5.portal.example"
            Case 4
                sHtm = "https://www6.portal.example"
                sFtp = "www6.portal.example"
            Case 5
                sHtm = "https://www7.portal.example"
                sFtp = "www7.portal.example"
            Case Else
                sHtm = ""
                sFtp = ""
        End Select

    End Sub

    '----------------------------------------------------------------
    '　機能：ＡＳＰ更新処理（UP付き） （テーブル指定）
    '　引数：dr 更新するデータRow
    '　　　：iTab 更新するデータのテーブル種別
    '　　　：iUp 更新区分 1:新規、2:更新、3:削除、4:一覧更新
    '　戻値：True：成功、False:失敗
    '----------------------------------------------------------------
    Public Function Edi_UploadEx(ByVal dr As DataRow, ByVal iTab As Integer, ByVal iUp As Integer) As Boolean
        ' bFlg stays False on every early path, including m_iWeb = 0 and a key lookup that finds
        ' no row, so the failure message below is shown in those cases too.
        Dim bFlg As Boolean = False
        Dim ds As New DataSet

        If m_iWeb <> 0 Then
            ' For anything but a delete (iUp = 3), the passed row is replaced by the stored row
            ' from the matching table, looked up by its key columns. Table kinds not listed here
            ' keep the caller's row.
            If iUp <> 3 Then
                Select Case iTab
                    Case 1
                        '加盟金額マスター
                        Dim dtm01 As dsAspData.m01DataTable = Nothing
                        Using daPr As New dsAspDataTableAdapters.m01TableAdapter
                            dtm01 = daPr.GetDataByKey(dr("h_code"))
                        End Using
                        ' An empty lookup jumps to the end label with bFlg still False, so nothing
                        ' is queued or uploaded for this row.
                        If dtm01.Count > 0 Then
                            dr = dtm01(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm01 IsNot Nothing Then
                            dtm01.Dispose()
                        End If
                    Case 2
                        '加盟金額月別マスター
                        Dim dtm02 As dsAspData.m02DataTable = Nothing
                        Using daPr As New dsAspDataTableAdapters.m02TableAdapter
                            dtm02 = daPr.GetDataByKey(dr("h_code"), dr("j_code"))
                        End Using
                        If dtm02.Count > 0 Then
                            dr = dtm02(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm02 IsNot Nothing Then
                            dtm02.Dispose()
                        End If
                    Case 3
                        '添乗金額マスター
                        Dim dtm03 As dsAspData.m03DataTable = Nothing
                        Using daPr As New dsAspDataTableAdapters.m03TableAdapter
                            dtm03 = daPr.GetDataByKey(dr("t_code"))
                        End Using
                        If dtm03.Count > 0 Then
                            dr = dtm03(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm03 IsNot Nothing Then
                            dtm03.Dispose()
                        End If
                    Case 6
                        '添乗金額月別マスター
                        Dim dtm04 As dsAspData.m04DataTable = Nothing
                        Using daPr As New dsAspDataTableAdapters.m04TableAdapter
                            ' Unlike the other monthly lookups, j_code is converted with CInt
                            ' before it is passed as the second key.
                            dtm04 = daPr.GetDataByKey(dr("t_code"), CInt(dr("j_code")))
                        End Using
                        If dtm04.Count > 0 Then
                            dr = dtm04(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm04 IsNot Nothing Then
                            dtm04.Dispose()
                        End If
                    Case 7
                        'スタッフマスター
                        Dim dtm05 As dsAspData.m05DataTable = Nothing
                        Using daPs As New dsAspDataTableAdapters.m05TableAdapter
                            dtm05 = daPs.GetDataByKey(dr("s_code"))
                        End Using
                        If dtm05.Count > 0 Then
                            dr = dtm05(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm05 IsNot Nothing Then
                            dtm05.Dispose()
                        End If
                    Case 8
                        'スタッフ金額月別マスター
                        Dim dtm06 As dsAspData.m06DataTable = Nothing
                        Using daPs As New dsAspDataTableAdapters.m06TableAdapter
                            dtm06 = daPs.GetDataByKey(dr("s_code"), dr("j_code"))
                        End Using
                        If dtm06.Count > 0 Then
                            dr = dtm06(0)
                        Else
                            GoTo edi_upload_end
                        End If

                        If dtm06 IsNot Nothing Then
                            dtm06.Dispose()
                        End If
                End Select
            End If
            ' This call uses bChkFlg True and bChkOff False, so a row that fails EdiDataCheck is
            ' still queued after its cleanup. Edi_UpLoad runs only when the line was added.
            bFlg = Edi_UpDate(dr, iTab, iUp, True, False)
            If bFlg = True Then
                Edi_UpLoad()
            End If
        End If
edi_upload_end:

        If bFlg = False Then
            MessageBox.Show("ＡＳＰアップロードファイルの作成に失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return bFlg
    End Function
    ''' <summary>
    ''' Returns False without touching m_sLine when web output is off (m_iWeb = 0) or the ID check
    ''' fails. Otherwise it prepares the web directory before the line is built and passes iKbn as
    ''' 0.
    ''' </summary>
    Public Function Edi_UpDate(ByVal dr As DataRow, ByVal iTb As Integer, ByVal iUp As Integer, Optional ByVal bChkFlg As Boolean = True,
                               Optional ByVal bChkOff As Boolean = False) As Boolean
        Dim bFlg As Boolean = False

        If m_iWeb = 0 Then
            Exit Function
        End If

        If Me.RalbetoIDCheck(True, "") = False Then
            Exit Function
        End If

        Me.MakeWebDir_()

        bFlg = EdiUpDate_(dr, iTb, iUp, bChkFlg, bChkOff, 0)

        Return bFlg
    End Function
    ''' <summary>
    ''' Uses the same gate as Edi_UpDate but forwards iKbn and requires both check flags. iKbn only
    ''' reaches the output for table kinds 24 and 37.
    ''' </summary>
    Public Function Edi_ReUpdate(ByVal dr As DataRow, ByVal iTb As Integer, ByVal iUp As Integer, ByVal iKbn As Integer, ByVal bChkFlg As Boolean, ByVal bChkOff As Boolean) As Boolean
        Dim bFlg As Boolean = False

        If m_iWeb = 0 Then
            Exit Function
        End If

        If Me.RalbetoIDCheck(True, "") = False Then
            Exit Function
        End If

        Me.MakeWebDir_()

        bFlg = EdiUpDate_(dr, iTb, iUp, bChkFlg, bChkOff, iKbn)

        Return bFlg
    End Function
    ''' <summary>
    ''' Builds one upload line for drTb and returns True once it is stored in m_sLine. It returns
    ''' False only when the ID check fails, or when EdiDataCheck rejects the row and bChkFlg is
    ''' False.
    ''' </summary>
    Private Function EdiUpDate_(ByVal drTb As DataRow, ByVal iTb As Integer, ByVal iUp As Integer, ByVal bChkFlg As Boolean, ByVal bChkOff As Boolean, ByVal Optional iKbn As Integer = 0) As Boolean
        Dim sData As String = ""
        Dim bFlg As Boolean = False

        If Me.RalbetoIDCheck(True, "") = False Then Exit Function

        ' チェック
        If bChkOff = True Then GoTo Edi_UpDate_Data

        ' For kinds 2 and 8, empty web name and address fields are filled from the plain ones
        ' before checking. OrElse stops at the DBNull test, so the string comparison never runs on
        ' a null value.
        Select Case iTb
            Case 2, 8
                If (drTb("name_web") Is Nothing) OrElse (IsDBNull(drTb("name_web"))) OrElse (drTb("name_web") = "") Then
                    drTb("name_web") = drTb("name")
                End If

                If (drTb("adr1_web") Is Nothing) OrElse (IsDBNull(drTb("adr1_web"))) OrElse (drTb("adr1_web") = "") Then
                    drTb("adr1_web") = drTb("adr1")
                End If

                If (drTb("adr2_web") Is Nothing) OrElse (IsDBNull(drTb("adr2_web"))) OrElse (drTb("adr2_web") = "") Then
                    drTb("adr2_web") = drTb("adr2")
                End If
        End Select
        ' EdiDataCheck rewrites drTb in place, so its cleanup stays in the row whether or not the
        ' row passes. With bChkFlg True, a failed check still produces a line.
        If EdiDataCheck(drTb, iTb) = False Then
            If bChkFlg = False Then
                Exit Function
            End If
        End If

Edi_UpDate_Data:
        ' The finished line holds the kind and update code, then each column accepted by
        ' AspFieldCheck_ in table column order, then kind-specific extras, the adjusted timestamp
        ' and two version values. Each of these ends with a comma, and the final tag ends with
        ' CRLF.
        sData = iTb.ToString & "," & iUp.ToString & ","
        With drTb.Table
            For i As Integer = 0 To (.Columns.Count - 1)
                If AspFieldCheck_(iTb, .Columns(i).ColumnName) = True Then
                    ' The ralbeto_id column is overwritten in the row itself, so the caller's row
                    ' carries the current ID after this call.
                    If .Columns(i).ColumnName.ToLower = "ralbeto_id" Then
                        drTb(i) = Me.Get_RalbetoID
                    End If

                    Select Case .Columns(i).ColumnName.ToLower
                        Case "m01mail", "m03mail", "m05mail"
                            sData = sData & CCode.CutCrLf(drTb(i).ToString) & ","
                        Case "kana"
                            sData = sData & StrConv(CCode.CutCrLf(drTb(i).ToString), VbStrConv.Wide) & ","
                        Case Else
                            Try
                                ' Values that IsDateEx accepts are written as yyyy/MM/dd HH:mm:ss.
                                ' The out-of-range and cast handlers fall back to the plain
                                ' ToString text, and any other error is shown to the user and
                                ' leaves the field empty.
                                If drTb(i) Is Nothing Then
                                    sData &= ","
                                ElseIf CSmsdb.IsDateEx(drTb(i).ToString) = True Then
                                    sData = sData & CDate(drTb(i)).ToString("yyyy/MM/dd HH:mm:ss") & ","
                                Else
                                    sData = sData & drTb(i).ToString & ","
                                End If
                            Catch ex As System.ArgumentOutOfRangeException
                                sData = sData & drTb(i).ToString & ","
                            Catch ex As System.InvalidCastException
                                sData = sData & drTb(i).ToString & ","
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, WEBDATA_MSG_TITLE, MessageBoxButtons.OK)
                                sData &= ","
                            End Try
                    End Select
                End If
            Next

            ' Kinds 1, 3, 6 and 7 append name, adr1 and adr2 after the column fields regardless of
            ' AspFieldCheck_. Kinds 24 and 37 append iKbn instead.
            Select Case iTb
                Case 1, 3, 6, 7
                    sData = sData & drTb("name").ToString & ","
                    sData = sData & drTb("adr1").ToString & ","
                    sData = sData & drTb("adr2").ToString & ","
                Case 24, 37
                    sData = sData & iKbn.ToString & ","
            End Select
        End With

        ' 開始時刻との差分を加算
        Dim ts As New TimeSpan((Now.Subtract(m_datTime(2))).Ticks)
        sData = sData & m_datTime(1).Add(ts).ToString("yyyy-MM-dd HH:mm:ss.fff") & ","

        sData = sData & GetVersion(1) & ","
        sData = sData & GetVersion(2) & ","

        ' When m_iWeb is 1, the tag depends on m_iRalbeto as below. For any other nonzero m_iWeb,
        ' the tag is the SANPAI environment value as read.
        If m_iWeb = 1 Then
            Select Case m_iRalbeto
                ' Cases are tested in order, so these IDs get "RALBETO" before the range cases.
                ' 999999999 never reaches the SANPAI check below.
                Case 111111111, 222222222, 333333333, 444444444, 555555555, 666666666, 777777777, 888888888, 999999999
                    'Ｗ２対象外
                    sData = sData & "RALBETO" & vbCrLf
                Case 123456789, 987654321
                    sData = sData & "RALBETO" & vbCrLf
                ' IDs below 900000000 that are not listed above send the SANPAI value unchanged.
                Case Is < 900000000
                    sData = sData & CSmsdb.GetEnvironmentVariable("SANPAI") & vbCrLf
                ' IDs from 900000000 up send "OK." only when SANPAI is RALBETO or NCS.
                Case Is >= 900000000
                    Select Case CSmsdb.GetEnvironmentVariable("SANPAI")
                        Case "RALBETO", "NCS"
                            sData = sData & "OK." & vbCrLf
                        Case Else
                            sData = sData & "RALBETO" & vbCrLf
                    End Select
                Case Else
                    'Ｗ２対象外
                    sData = sData & vbCrLf
            End Select
        Else
            sData = sData & CSmsdb.GetEnvironmentVariable("SANPAI") & vbCrLf
        End If

        ' 変数分追加
        If m_sLine Is Nothing Then
            ReDim m_sLine(0)
        End If
        ReDim Preserve m_sLine(m_sLine.GetLength(0))
        m_sLine(m_sLine.GetLength(0) - 1) = sData

        bFlg = True

        Return bFlg
    End Function
    ''' <summary>
    ''' Cleans every column of drTb in place for the comma-separated upload. It returns False if any
    ''' double-byte character outside the allowed code ranges had to be replaced. With web output
    ''' off, it returns True without changing anything.
    ''' </summary>
    Private Function EdiDataCheck(ByRef drTb As DataRow, ByVal iTab As Integer) As Boolean
        Dim bFlg As Boolean = True

        If m_iWeb = 0 Then
            Return bFlg
        End If

        ' チェック
        For i As Integer = 0 To (drTb.Table.Columns.Count - 1)
            'カンマ除去
            If drTb(i).ToString.IndexOf(","c) > -1 Then
                If TypeOf (drTb(i)) Is String Then
                    drTb(i) = drTb(i).ToString.Replace(",", " ")
                Else
                    drTb(i) = drTb(i).ToString.Replace(",", "")
                End If
            End If

            If TypeOf (drTb(i)) Is String Then
                ' Kind 24 is exempt from CutCrLf here, so its CRLF pairs can still reach the <br>
                ' replacement below.
                If iTab <> 24 Then
                    drTb(i) = CCode.CutCrLf(drTb(i).ToString)
                End If

                ' Only columns accepted by FieldCheck_ get the character cleanup. The <br>
                ' conversion runs before the half-width check, which is why the widened marker has
                ' to be restored afterwards.
                If FieldCheck_(iTab, drTb.Table.Columns(i).ColumnName) = True Then
                    'ベースコード除去
                    drTb(i) = drTb(i).ToString _
                                    .Replace("'", " ") _
                                    .Replace(Chr(34), " ") _
                                    .Replace("%", " ") _
                                    .Replace(vbCrLf, "<br>")

                    Select Case drTb.Table.Columns(i).ColumnName.ToLower()
                        Case "m01mail", "m03mail", "m05mail", "edi_mail", "tanto_e_mail", "mail"
                            'メールアドレスは変換しない
                        Case Else
                            drTb(i) = drTb(i).ToString.Replace("_", " ")
                    End Select

                    ' If any half-width katakana (U+FF61 to U+FF9F) is present, the whole value is
                    ' widened. This also widens ASCII letters, digits and the <br> markers, and
                    ' the next step restores only the markers.
                    If System.Text.RegularExpressions.Regex.IsMatch(drTb(i).ToString, "[\uFF61-\uFF9F]") Then
                        drTb(i) = StrConv(drTb(i).ToString, VbStrConv.Wide)

                        '「＜br＞」を「<br>」へ戻す
                        drTb(i) = drTb(i).ToString.Replace("＜ｂｒ＞", "<br>")
                    End If

                    ' Each character that Shift_JIS encodes in two bytes is checked against the
                    ' listed Asc ranges, and one outside them becomes a full-width space.
                    ' String.Replace changes every occurrence in the value at once and keeps the
                    ' length, so the loop bound stays valid.
                    Dim enc As System.Text.Encoding _
                        = System.Text.Encoding.GetEncoding("Shift_JIS")
                    For pos As Integer = 0 To (drTb(i).ToString.Length - 1)
                        If enc.GetByteCount(drTb(i).ToString.Substring(pos, 1).ToString) = 2 Then
                            Select Case Asc(drTb(i).ToString.Substring(pos, 1).ToString)
                                Case -32448 To -32354
                                    '  ひらがな
                                Case -32353 To -32340
                                    '  カタカナ
                                Case -32328 To -32321
                                    '  黒ナンバー
                                Case -32312 To -32306
                                    '  白ナンバー
                                Case -32294 To -32280
                                    '  ローマ数字
                                Case -32272 To -32265
                                    '  ％
                                Case -32260
                                    '  小数点
                                Case -31841 To -31818
                                    '  漢字（第１水準から第２水準）
                                Case -31809 To -31786
                                    '  漢字（第１水準から第２水準）
                                Case -31680 To -31648
                                    '  漢字（第１水準から第２水準）
                                Case -31632 To -31599
                                    '  漢字（第１水準から第２水準）
                                Case -31585 To -31554
                                    '  漢字（第１水準から第２水準）
                                Case -32177 To -32168
                                    '  漢字（第１水準から第２水準）
                                Case -32160 To -32135
                                    '  漢字（第１水準から第２水準）
                                Case -32127 To -32102
                                    '  漢字（第１水準から第２水準）
                                Case -32097 To -32015
                                    '  漢字（第１水準から第２水準）
                                Case -31936 To -31850
                                    '  漢字（第１水準から第２水準）
                                Case -30561 To -26466
                                    '  漢字（第１水準から第２水準）
                                Case -26465 To -24580
                                    '  漢字（第１水準から第２水準）
                                Case -8128 To -5468
                                    '  丸付き等
                                Case Else
                                    '   上記以外の機種依存文字は全角スペースへ置換する
                                    drTb(i) = drTb(i).ToString.Replace(drTb(i).ToString.Substring(pos, 1).ToString, "　")
                                    ' A replacement marks the row as failed, but the loop
                                    ' continues so every remaining character and column is still
                                    ' cleaned.
                                    bFlg = False
                            End Select
                        End If
                    Next
                End If
            End If
        Next

        ' The result reflects only the double-byte character check. Comma, quote and line-break
        ' cleanup never make it False.
        Return bFlg
    End Function

End Class
