' Decides which table fields may be sent to the service, builds the file paths for the exchange,
' and judges whether an edited record passes the checks before it goes out. FieldCheck_ answers
' for one table number and field name at a time. GetAspFile_ reads the first company row and
' shares the fields m_sLFile, m_sLPath, m_sFtpDW and m_iSleep. Kind 1 waits for the file in
' progress to clear and then names a new input file; kind 2 derives an output name from m_sLFile.
' EdiUpdateCheckEx sets five flags from the row's style, runs the master checks they select, and
' stops at the first failure.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class Cls_WebData
    Implements IDisposable

    'フォルダパス
    '処理中ファイル名
    '待機時間

    'FTPディレクトリ

#Region "ASPへの登録データチェック処理"
    'フィールドチェック(SS-SET)
    Private Function FieldCheck_(ByVal iTb As Integer, ByVal sFd As String) As Boolean

        ' Starts as False, so any table number the Select doesn't list also returns False.
        FieldCheck_ = False

        Select Case iTb

            Case 1
                ' Field names are compared after ToLower, so case doesn't matter. Tables 1 and 2
                ' accept the same set, with the separate edi_topenpass and edi_sopenpass fields.
                Select Case sFd.ToLower
                    Case "name", "y_no", "adr1", "adr2", "tel", "fax", _
                            "edi_no", "edi_pass", "edi_topenpass", "edi_sopenpass", _
                            "name_web", "adr1_web", "adr2_web"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 2
                Select Case sFd.ToLower
                    Case "name", "y_no", "adr1", "adr2", "tel", "fax", _
                            "edi_no", "edi_pass", "edi_topenpass", "edi_sopenpass", _
                            "name_web", "adr1_web", "adr2_web"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 3
                Select Case sFd.ToLower
                    ' Tables 3 and 6 have a single edi_openpass in place of the two open-pass
                    ' fields used by tables 1 and 2.
                    Case "name", "y_no", "adr1", "adr2", "tel", "fax", _
                            "edi_no", "edi_pass", "edi_openpass", _
                            "name_web", "adr1_web", "adr2_web"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 6
                Select Case sFd.ToLower
                    Case "name", "y_no", "adr1", "adr2", "tel", "fax", _
                            "edi_no", "edi_pass", "edi_openpass", _
                            "name_web", "adr1_web", "adr2_web"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 7
                Select Case sFd.ToLower
                    Case "name", "y_no", "adr1", "adr2", "tel", "fax", _
                            "name_web", "adr1_web", "adr2_web"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 8
                Select Case sFd.ToLower
                    ' Table 8 accepts only the _web forms of name and addresses, so FieldCheck_(8,
                    ' "name") is False while FieldCheck_(1, "name") is True.
                    Case "name_web", "y_no", "adr1_web", "adr2_web", "tel", "fax", _
                            "edi_no", "edi_pass", "edi_openpass"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 12
                Select Case sFd.ToLower
                    Case "edi_kind", "name"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 13
                Select Case sFd.ToLower
                    Case "name"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 14
                Select Case sFd.ToLower
                    Case "edi_fg"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 15
                Select Case sFd.ToLower
                    Case "edi_un"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 17
                Select Case sFd.ToLower
                    Case "edi_sh"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            Case 19
                Select Case sFd.ToLower
                    Case "edi_yb"
                        FieldCheck_ = True
                    Case Else
                        FieldCheck_ = False
                End Select

            ' These tables accept every field name without reading sFd; "21 To 30" covers all ten
            ' numbers in that range.
            Case 4, 9, 11, 16, 18, 20, 21 To 30, 37
                FieldCheck_ = True

            ' Rejected outright, which gives the same result as Case Else.
            Case 5, 10, 31
                FieldCheck_ = False

            Case Else
                FieldCheck_ = False
        End Select
    End Function

    '出力パス(ローカル)/入力パス(FTP)取得
    Private Function GetAspFile_(ByVal iKbn As Integer) As String

        Dim dtC1 As dsAspData.Cn_kaisyaDataTable = Nothing
        Dim sFile As String = ""
        Dim sPath As String = ""
        Dim dNow As DateTime = Nothing

        '会社コード
        Using Adp As New dsAspDataTableAdapters.Cn_kaisyaTableAdapter
            ' Only row 0 of this result is read below; when the query returns no rows, both kinds
            ' return an empty path.
            dtC1 = Adp.GetDataByCnst(1)
        End Using

        ' With no company row, sPath stays "" and only the "C" timestamp is logged.
        If dtC1.Count <> 0 Then
            Select Case iKbn
                Case 1
                    'タイムスタンプ
                    DebugLog("A" & vbTab & Now.ToString("HH:mm:ss.fff"), Nothing)

                    'タイムアウト
                    dNow = Now.AddSeconds(60)
                    ' The name is copied before waiting, so the loop can still test the file on
                    ' disk after m_sLFile is cleared. Each pass sleeps m_iSleep milliseconds, up
                    ' to 60 seconds in total.
                    sFile = m_sLFile

                    'メイン処理通信終了まで待機

                    While dNow >= Now
                        '処理中のファイルがない場合、抜ける
                        If m_sLFile = "" AndAlso Not File.Exists(sFile) Then
                            ' Leaves early only when the field is cleared and the copied file is
                            ' gone. After a timeout, either may still be present.
                            Exit While
                        End If
                        'スリープ
                        Threading.Thread.Sleep(m_iSleep)
                    End While

                    ' After a timeout with m_sLFile still set, execution breaks into an attached
                    ' debugger. Without one, it goes on and builds a new name anyway.
                    If m_sLFile <> "" AndAlso Debugger.IsAttached Then
                        Debugger.Break()
                    End If

                    ' With RALBETO_ID 123 on computer PC01 at 09:05:07.123, the name is
                    ' "123_PC01_090507123_INP.DAT". m_sLPath is joined without a separator, so it
                    ' must end with one.
                    sFile = dtC1.Item(0).RALBETO_ID.ToString + "_" + My.Computer.Name + _
                        Now.ToString("_HHmmssfff_") + "INP.DAT"

                    sPath = m_sLPath + sFile

                Case 2
                    'タイムスタンプ
                    DebugLog("B" & vbTab & Now.ToString("HH:mm:ss.fff"), Nothing)

                    ' Only the file-name part of m_sLFile is kept, and its input suffix becomes
                    ' the output suffix. For example, "123_PC01_090507123_INP.DAT" becomes
                    ' "123_PC01_090507123_OUT.DAT", appended to m_sFtpDW with no separator added.
                    sFile = Path.GetFileName(m_sLFile).Replace("_INP.DAT", "_OUT.DAT")
                    sPath = m_sFtpDW + sFile

                Case Else
                    ' An unknown kind stops in the debugger and yields an empty path.
                    Debugger.Break()
                    sPath = ""
            End Select
        End If

        'タイムスタンプ
        DebugLog("C" & vbTab & Now.ToString("HH:mm:ss.fff"), Nothing)

        ' An empty result means either no company row or an unknown kind.
        GetAspFile_ = sPath

    End Function

#End Region

    '更新データチェック
    Public Function EdiUpdateCheck(ByVal dr As DataRow) As Boolean
        ' Same as EdiUpdateCheckEx with bFuture False; bFuture is passed on only to EdiM01Check_.
        EdiUpdateCheck = EdiUpdateCheckEx(dr, False)
    End Function

    Public Function EdiUpdateCheckEx(ByVal dr As DataRow, ByVal bFuture As Boolean) As Boolean

        ' bRes is returned as False unless a check or a permit flag sets it. The five flags choose
        ' which checks run.
        Dim bRes As Boolean = False
        Dim bM01 As Boolean = False
        Dim bTA As Boolean = False
        Dim bSA As Boolean = False
        Dim bZA As Boolean = False
        Dim bM06 As Boolean = False

        ' The one adapter reads the row's key_num three times with kinds 1, 2 and 3. They feed
        ' bTA, bSA and bZA in that order: dtTA, kind 3, feeds bZA.
        Dim Adp As New dsAspDataTableAdapters.msdata_unTableAdapter

        '運搬許可証確認
        Dim dt01 As dsAspData.msdata_unDataTable
        dt01 = Adp.GetDataByKey(CInt(dr("key_num")), 1)

        '処分許可証確認
        Dim dtSA As dsAspData.msdata_unDataTable
        dtSA = Adp.GetDataByKey(CInt(dr("key_num")), 2)

        '中間処分許可証確認
        Dim dtTA As dsAspData.msdata_unDataTable
        dtTA = Adp.GetDataByKey(CInt(dr("key_num")), 3)

        ' When m_iWeb is 0, no check runs and the result is False.
        If m_iWeb <> 0 Then
            ' A missing or DBNull style is written back into the caller's row as 0. Style 0 falls
            ' to Case Else and returns True.
            If dr("style") Is Nothing OrElse IsDBNull(dr("style")) Then dr("style") = 0
            Select Case CInt(dr("style"))
                ' A new record sets every flag, so all four checks run.
                Case 1
                    '新規作成
                    bM01 = True
                    bTA = True
                    bSA = True
                    bZA = True
                    bM06 = True

                Case 2
                    '更新処理

                    If CBool(CAsp.GetM01(CInt(dr("h_code")), 23)) Then
                        bM01 = True
                    Else
                        If Not CBool(CAsp.GetM01(CInt(dr("h_code")), 24)) Then
                            bM01 = True
                        ElseIf CInt(CAsp.GetCnkaisya(1, 2)) = CInt(dr("h_code")) Then
                            bM01 = True
                        ElseIf CInt(CAsp.GetCnkaisya(1, 3)) = CInt(dr("h_code")) Then
                            bM01 = True
                        Else
                            bM01 = False
                        End If
                    End If

                    '自社運搬
                    bTA = False

                    '自社処分
                    bSA = False

                    '自社中間
                    bZA = False

                    Dim sA() As String
                    ' Company value 8 is a comma list, and the ElseIf chain reads entries only
                    ' until one matches. A zero or negative entry never matches. With "5,0,7" and
                    ' t_code 7, bTA becomes True on the third entry.
                    sA = CAsp.GetCnkaisya(1, 8).Split(","c)

                    ' Only the first row of each permit table is compared. When there is no row,
                    ' the flag stays False.
                    If dt01.Count > 0 Then
                        '自社運搬
                        If CInt(sA(0)) > 0 AndAlso CInt(sA(0)) = dt01(0).t_code Then
                            bTA = True
                        ElseIf CInt(sA(1)) > 0 AndAlso CInt(sA(1)) = dt01(0).t_code Then
                            bTA = True
                        ElseIf CInt(sA(2)) > 0 AndAlso CInt(sA(2)) = dt01(0).t_code Then
                            bTA = True
                        Else
                            bTA = False
                        End If

                    End If

                    '自社処分
                    If dtSA.Count > 0 Then
                        If CInt(sA(0)) > 0 AndAlso CInt(sA(0)) = dtSA(0).t_code Then
                            bSA = True
                        ElseIf CInt(sA(1)) > 0 AndAlso CInt(sA(1)) = dtSA(0).t_code Then
                            bSA = True
                        ElseIf CInt(sA(2)) > 0 AndAlso CInt(sA(2)) = dtSA(0).t_code Then
                            bSA = True
                        Else
                            bSA = False
                        End If

                    End If

                    '自社中間
                    If dtTA.Count > 0 Then
                        If CInt(sA(0)) > 0 AndAlso CInt(sA(0)) = dtTA(0).t_code Then
                            bZA = True
                        ElseIf CInt(sA(1)) > 0 AndAlso CInt(sA(1)) = dtTA(0).t_code Then
                            bZA = True
                        ElseIf CInt(sA(2)) > 0 AndAlso CInt(sA(2)) = dtTA(0).t_code Then
                            bZA = True
                        Else
                            bZA = False
                        End If

                    End If

                    sA = CAsp.GetCnkaisya(1, 9).Split(","c)
                    ' The three entries of company value 9 are compared the same way against the
                    ' row's s_code after NullToBlank and CInt.
                    If CInt(sA(0)) > 0 AndAlso CInt(sA(0)) = CInt(CSmsdb.NullToBlank(dr("s_code"), 2)) Then
                        bM06 = True
                    ElseIf CInt(sA(1)) > 0 AndAlso CInt(sA(1)) = CInt(CSmsdb.NullToBlank(dr("s_code"), 2)) Then
                        bM06 = True
                    ElseIf CInt(sA(2)) > 0 AndAlso CInt(sA(2)) = CInt(CSmsdb.NullToBlank(dr("s_code"), 2)) Then
                        bM06 = True
                    Else
                        bM06 = False
                    End If

                    ' When all five flags are False, a modal message is shown and False is
                    ' returned before any check runs.
                    If Not bM01 AndAlso Not bTA AndAlso Not bSA AndAlso Not bZA AndAlso Not bM06 Then
                        '自社運搬、自社処分が存在しないマニフェストです。
                        '
                        'ＳＭＳ-ＡＳＰメニューから会社情報登録より、
                        '自社運搬と自社処分登録の内容をご確認ください。

                        MessageBox.Show("自社運搬、自社処分が存在しないマニフェストです。" & vbCrLf & _
                                        "ＳＭＳ-ＡＳＰメニューから会社情報登録より、" & vbCrLf & _
                                        "自社運搬と自社処分登録の内容をご確認ください。", _
                                        "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return bRes

                    End If

                Case Else

                    ' Any other style, including a DBNull style stored as 0, passes with no
                    ' checks.
                    Return True

            End Select

            'メインマスタチェック
            If bM01 Then
                ' The order is the M01 check, the two M06 checks, then the master check. The first
                ' False returns at once and skips the rest.
                bRes = EdiM01Check_(dr, bFuture)
                If Not bRes Then
                    Return bRes
                End If
            End If
            If bM06 Then
                bRes = EdiM06Check1_(dr, False)
                If Not bRes Then
                    Return bRes
                End If
            End If
            If bM06 Then
                bRes = EdiM06Check2_(dr)
                If Not bRes Then
                    Return bRes
                End If
            End If
            'その他マスタチェック
            If bM01 Then
                ' The master check runs only under bM01, after the M06 checks have passed.
                bRes = EdiMasterCheck_(dr)
                If Not bRes Then
                    Return bRes
                End If
            End If

            '運搬・中間・処分許可証確認
            '自社運搬
            If bTA Then
                ' The permit flags run no check of their own; they only set bRes to True. So a
                ' record with only bTA set passes with no master check.
                bRes = True
            End If

            '自社処分
            If bSA Then
                bRes = True
            End If

            '自社中間
            If bZA Then
                bRes = True
            End If

        End If

        ' Reached only when no selected check failed. The result is True if any check ran or any
        ' permit flag was set.
        Return bRes

    End Function

End Class
