' Turns already-split download lines into rows of typed tables (transport, collection company,
' collection plan, remarks, waste contents, special-management, radiation and error records),
' resolves internal codes through the CAsp and CSmsdb lookups, and flags problems on the newest
' m_dtR18 row. Every setter except SetdtE01_ reaches that row through m_dtR18.Count - 1, so the
' parent R18 row must be added before its child lines are passed in. Flags go through
' SetdtR18ErrOn_ or SetdtR18WarnOn_, which OR bits into ErrKbn or WarnKbn. The same partial class
' also empties all tables, checks the search inputs, and opens the print preview with the grid and
' the R19 and R13 tables.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Cls_WebData
Imports RALBETO.Methods

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "データ登録処理群"

    ''' <summary>
    ''' データセット（マニフェスト番号）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR19_(ByVal sLine As String(), ByVal dcMno As Decimal)
        Dim dtRow As dsSanpaiWEB.dtR19Row = Nothing
        Dim strJyutyu As String = ""
        Dim strGenba As String = ""
        ' Slot 0 is never read here; slots 1 to 4 are read back after each lookup call, and the
        ' unit lookups below reuse slots 1 and 2.
        Dim WK_CODE() As Object = {"", "", "", "", ""}

        ' The new row stays detached until the Rows.Add at the end, so all fields and ErrFlg are
        ' settled before it joins m_dtR19.
        dtRow = m_dtR19.NewdtR19Row
        ' sLine must hold at least 53 elements (indexes 0 to 52), or indexing raises an exception
        ' before anything is added.
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        ' When the text is not a valid number, TryParse writes 0 back to the field, so blank or
        ' malformed columns become 0 instead of raising.
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        Decimal.TryParse(sLine(2), dtRow.Mno)               '//マニフェスト番号
        Integer.TryParse(sLine(3), dtRow.Kukan)             '//データ区間
        dtRow.Tedino = sLine(4)                             '//運搬EDI
        dtRow.Tname = sLine(5)                              '//運搬者名
        dtRow.Tyno = sLine(6)                               '//運搬郵便番号
        dtRow.Tadr1 = sLine(7)                              '//運搬住所１
        dtRow.Tadr2 = sLine(8)                              '//運搬住所２
        dtRow.Tadr3 = sLine(9)                              '//運搬住所３
        dtRow.Tadr4 = sLine(10)                             '//運搬住所４
        dtRow.Ttel = sLine(11)                              '//運搬電話
        dtRow.Tfax = sLine(12)                              '//運搬FAX
        Integer.TryParse(sLine(13), dtRow.Tlno)             '//免許番号
        dtRow.T2edino = sLine(14)                           '//(第２)運搬EDI
        dtRow.T2name = sLine(15)                            '//(第２)運搬者名
        dtRow.T2yno = sLine(16)                             '//(第２)運搬郵便番号
        dtRow.T2adr1 = sLine(17)                            '//(第２)運搬住所１
        dtRow.T2adr2 = sLine(18)                            '//(第２)運搬住所２
        dtRow.T2adr3 = sLine(19)                            '//(第２)運搬住所３
        dtRow.T2adr4 = sLine(20)                            '//(第２)運搬住所４
        dtRow.T2tel = sLine(21)                             '//(第２)運搬電話番号
        dtRow.T2fax = sLine(22)                             '//(第２)運搬FAX
        Integer.TryParse(sLine(23), dtRow.T2lno)            '//(第２)運搬免許
        Integer.TryParse(sLine(24), dtRow.UhCode)           '//排出事業所コード
        dtRow.Utanto = sLine(25)                            '//排出運搬担当者
        dtRow.Usyaryou = sLine(26)                          '//排出運搬車両
        dtRow.Uedino = sLine(27)                            '//排出運搬者略称
        dtRow.Uname = sLine(28)                             '//排出運搬者名称
        Integer.TryParse(sLine(29), dtRow.Ujno)             '//排出ＪＷＮＥＴ番号
        Integer.TryParse(sLine(30), dtRow.Ujkbn)            '//排出ＪＷＮＥＴ区分
        dtRow.Ujname = sLine(31)                            '//排出事業場名
        dtRow.Ujyno = sLine(32)                             '//排出事業場郵便番号
        dtRow.Ujadr1 = sLine(33)                            '//排出事業場住所1
        dtRow.Ujadr2 = sLine(34)                            '//排出事業場住所2
        dtRow.Ujadr3 = sLine(35)                            '//排出事業場住所3
        dtRow.Ujadr4 = sLine(36)                            '//排出事業場住所4
        dtRow.Ujtel = sLine(37)                             '//排出事業場電話番号
        Integer.TryParse(sLine(38), dtRow.Tagre)            '//縁切契約
        dtRow.Tdate = sLine(39)                             '//運搬日
        dtRow.Ttanto = sLine(40)                            '//運搬担当
        dtRow.Tsyaryou = sLine(41)                          '//車両記号
        Decimal.TryParse(sLine(42), dtRow.Tquant)           '//運搬量
        Integer.TryParse(sLine(43), dtRow.Tuncode)          '//運搬単位
        Decimal.TryParse(sLine(44), dtRow.Tyquant)          '//（第２）運搬量
        Integer.TryParse(sLine(45), dtRow.Tyuncode)         '//（第２）運搬単位
        dtRow.Thtanto = sLine(46)                           '//発送確認担当
        dtRow.Tbikou = sLine(47)                            '//運搬者明細
        Integer.TryParse(sLine(48), dtRow.ErrCnt)           '//WEBエラー情報
        Integer.TryParse(sLine(49), dtRow.web_KeyNum)       '//WEBから内部的に付けるキー
        ' The manifest number comes from the caller when it is positive, otherwise from column 50
        ' when that is numeric and positive, otherwise 0; e.g. dcMno 0 and column 50 "12345" gives
        ' 12345, and column 50 "-3" gives 0.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(50)) AndAlso CDec(sLine(50)) > 0 Then
            dtRow.web_Mno = sLine(50)                       '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If
        Integer.TryParse(sLine(51), dtRow.web_tUnCode)      '//運搬量単位コード
        Integer.TryParse(sLine(52), dtRow.web_yUnCode)      '//（第２）運搬量単位コード

        ' strJyutyu first carries discharge site address parts 1 to 4, joined with no separator,
        ' as the address argument of the M03 lookup. Later it is reused for quantity text.
        strJyutyu = sLine(33) & sLine(34) & sLine(35) & sLine(36)
        '//SMS用（コード or 名称取得）
        CAsp.JwnetM03ToCodeOrName(sLine(4), sLine(31), strJyutyu, sLine(30), WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4))
        ' A code slot that comes back empty or non-numeric parses to 0, and the error checks below
        ' treat 0 as unresolved.
        Integer.TryParse(WK_CODE(1).ToString, dtRow.db_Tcode)        '//SMS用運搬先コード
        dtRow.db_Tname = WK_CODE(2).ToString                         '//SMS用運搬先名
        Integer.TryParse(WK_CODE(3).ToString, dtRow.db_TJcode)       '//SMS用運搬先事業場コード
        dtRow.db_TJname = WK_CODE(4).ToString                        '//SMS用運搬先事業場名
        '//（増量がみられる為）車両でもSMSデータで名称が取得できる場合は、SMSデータに切り替える
        '運搬量単位:コードor名称
        strJyutyu = CSmsdb.GetMsdataUn("t_quant", dtRow.web_KeyNum, dtRow.Kukan)
        ' Only when the stored RALBETO quantity equals the downloaded quantity is the web unit code
        ' (column 51) passed with the JWNET unit (column 43). Otherwise 0 takes its place.
        If strJyutyu.Length > 0 AndAlso CDec(strJyutyu) = dtRow.Tquant Then
            ' The web unit code from column 51 is passed only when it and column 43 are both
            ' numeric. If only column 43 is numeric, 0 is passed in its place. If column 43 is not
            ' numeric, the slots are blanked, giving code 0 and an empty name. E.g. Tquant 2.5
            ' with a stored "2.5" takes this branch; a stored "3" goes to the Else.
            If IsNumeric(sLine(51)) AndAlso IsNumeric(sLine(43)) Then
                '//実際に単位取得を行う
                CAsp.JwnetM12ToName(sLine(51), sLine(43), WK_CODE(1), WK_CODE(2))
            Else
                If IsNumeric(sLine(43)) Then
                    '//実際に単位取得を行う
                    CAsp.JwnetM12ToName(0, sLine(43), WK_CODE(1), WK_CODE(2))
                Else
                    WK_CODE(1) = "" : WK_CODE(2) = ""
                End If
            End If
        Else
            If IsNumeric(sLine(43)) Then
                '//実際に単位取得を行う
                CAsp.JwnetM12ToName(0, sLine(43), WK_CODE(1), WK_CODE(2))
            Else
                WK_CODE(1) = "" : WK_CODE(2) = ""
            End If
        End If
        ' Slots 1 and 2 hold this unit result only until the second-transporter lookup below
        ' overwrites them, so they must be copied here first.
        Integer.TryParse(WK_CODE(1).ToString, dtRow.db_tUnCode)     '//SMS用運搬量単位コード
        dtRow.db_tUnName = WK_CODE(2).ToString                      '//SMS用運搬量単位名称
        '//（増量がみられる為）車両でもSMSデータで名称が取得できる場合は、SMSデータに切り替える
        '運搬２量単位:コードor名称
        strJyutyu = CSmsdb.GetMsdataUn("t_yuka", dtRow.web_KeyNum, dtRow.Kukan)
        ' This mirrors the first unit block for the second transporter: the stored t_yuka value is
        ' compared with Tyquant, and columns 52 and 45 play the roles of 51 and 43.
        If strJyutyu.Length > 0 AndAlso CDec(strJyutyu) = dtRow.Tyquant Then
            If IsNumeric(sLine(52)) AndAlso IsNumeric(sLine(45)) Then
                '//実際に単位取得を行う
                CAsp.JwnetM12ToName(sLine(52), sLine(45), WK_CODE(1), WK_CODE(2))
            Else
                If IsNumeric(sLine(45)) Then
                    '//実際に単位取得を行う
                    CAsp.JwnetM12ToName(0, sLine(45), WK_CODE(1), WK_CODE(2))
                Else
                    WK_CODE(1) = "" : WK_CODE(2) = ""
                End If
            End If
        Else
            If IsNumeric(sLine(45)) Then
                '//実際に単位取得を行う
                CAsp.JwnetM12ToName(0, sLine(45), WK_CODE(1), WK_CODE(2))
            Else
                WK_CODE(1) = "" : WK_CODE(2) = ""
            End If
        End If
        Integer.TryParse(WK_CODE(1).ToString, dtRow.db_yUnCode)     '//SMS用運搬量単位コード
        dtRow.db_yUnName = WK_CODE(2).ToString                      '//SMS用運搬量単位名称

        '//エラー判定をおこなう為の下準備
        If dtRow.Kukan >= 4 Then
            dtRow.ErrFlg = True         '//データ区間3：エラー
        ElseIf dtRow.db_Tcode = 0 Then
            dtRow.ErrFlg = True         '//データ区間1：エラー
        ElseIf dtRow.Ujkbn = 1 AndAlso dtRow.db_TJcode = 0 Then
            dtRow.ErrFlg = True         '//データ区間1：エラー
        ElseIf dtRow.Tuncode > 0 AndAlso dtRow.db_tUnCode = 0 Then
            '//引数取得にて５０（パック　先に）の場合空文字列が返る
            dtRow.ErrFlg = True         '//データ区間1：エラー
        ElseIf dtRow.Tyuncode > 0 AndAlso dtRow.db_yUnCode = 0 Then
            '//引数取得にて５０（パック　先に）の場合空文字列が返る
            dtRow.ErrFlg = True         '//データ区間1：エラー
        Else
            dtRow.ErrFlg = False        '//エラーなし
        End If
        ' If the current R18 row has DeleteFlg 1, the section bit goes to WarnKbn; otherwise it
        ' goes to ErrKbn. Only Kukan 1 to 5 map to a bit, so Kukan 6 still sets ErrFlg but flags
        ' nothing on R18.
        If dtRow.ErrFlg Then
            'バッファーエラーに統一する(NET-302)20190328
            If m_dtR18(m_dtR18.Count - 1).DeleteFlg = 1 Then
                Select Case dtRow.Kukan
                    Case 1
                        SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R191)    '//WEB運搬先
                    Case 2
                        SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R192)    '//WEB運搬先
                    Case 3
                        SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R193)    '//WEB運搬先
                    Case 4
                        SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R194)    '//WEB運搬先
                    Case 5
                        SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R195)    '//WEB運搬先
                End Select
            Else
                Select Case dtRow.Kukan
                    Case 1
                        SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R191)    '//WEB運搬先
                    Case 2
                        SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R192)    '//WEB運搬先
                    Case 3
                        SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R193)    '//WEB運搬先
                    Case 4
                        SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R194)    '//WEB運搬先
                    Case 5
                        SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R195)    '//WEB運搬先
                End Select
            End If
        End If
        ' The row is added with ErrFlg already set, so later readers of m_dtR19 see the lookup
        ' outcome.
        m_dtR19.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（マニ／収集運搬会社）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR04_(ByVal sLine As String(), ByVal dcMno As Decimal)
        ' Reads columns 0 to 11, so sLine needs at least 12 elements.
        Dim dtRow As dsSanpaiWEB.dtR04Row = Nothing
        Dim WK_CODE() As Object = {"", "", "", "", ""}
        Dim strAdr As String = ""
        Dim bErr As Boolean = False

        dtRow = m_dtR04.NewdtR04Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        dtRow.SSname = sLine(2)                             '//収集事業者名称
        dtRow.SSyno = sLine(3)                              '//収集事業場郵便番号
        dtRow.SSadr1 = sLine(4)                             '//収集事業場住所１
        dtRow.SSadr2 = sLine(5)                             '//収集事業場住所２
        dtRow.SSadr3 = sLine(6)                             '//収集事業場住所３
        dtRow.SSadr4 = sLine(7)                             '//収集事業場住所４
        dtRow.SStel = sLine(8)                              '//収集事業場電話番号
        Integer.TryParse(sLine(9), dtRow.ErrCnt)            '//WEBエラー情報
        Integer.TryParse(sLine(10), dtRow.web_KeyNum)       '//web-Key Number
        ' The manifest number follows the same priority as SetdtR19_: dcMno if positive, else
        ' column 11 if numeric and positive, else 0.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(11)) AndAlso CDec(sLine(11)) > 0 Then
            dtRow.web_Mno = sLine(11)                       '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        ' The four collection-site address parts are joined without separators and used as the
        ' address for the name lookup.
        strAdr = sLine(4) & sLine(5) & sLine(6) & sLine(7)
        '//SMS用（コード or 名称取得）最終日取得
        If IsNumeric(sLine(10)) Then
            CAsp.JwnetLastAndKeyToName(CInt(sLine(10)), sLine(2), strAdr, False, WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4))
        Else
            CAsp.JwnetLastAndKeyToName(0, sLine(2), strAdr, False, WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4))
        End If
        Integer.TryParse(WK_CODE(1).ToString, dtRow.db_SScode)       '//SMS用収集事業場コード
        dtRow.db_SSname = WK_CODE(2).ToString                        '//SMS用収集事業場名
        Integer.TryParse(WK_CODE(3).ToString, dtRow.db_SSjcode)      '//SMS用収集事業事業所コード
        dtRow.db_SSjname = WK_CODE(4).ToString                       '//SMS用収集事業事業所名

        ' A zero company code or a zero site code makes the record unresolved. In this method bErr
        ' is always set to the same value as ErrFlg.
        If dtRow.db_SScode = 0 Then
            dtRow.ErrFlg = True
            bErr = True
        ElseIf dtRow.db_SSjcode = 0 Then
            dtRow.ErrFlg = True
            bErr = True
        Else
            dtRow.ErrFlg = False
            bErr = False
        End If

        ' Because bErr and ErrFlg match, an unresolved R04 record sets WEBDOWN_ERR_R04 in both
        ' WarnKbn and ErrKbn of the current R18 row, and a resolved one sets neither.
        If bErr Then SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R04)
        If dtRow.ErrFlg Then SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R04)
        m_dtR04.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（収集予定情報）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR13_(ByVal sLine As String(), ByVal dcMno As Decimal, ByVal bLast As Boolean)
        ' Reads columns 0 to 12; bLast decides whether raw download text may be used as the note
        ' when no code is found.
        Dim dtRow As dsSanpaiWEB.dtR13Row = Nothing
        Dim WK_CODE() As Object = {"", "", "", "", ""}
        Dim strAdr As String = ""
        Dim strWk As String = ""
        Dim bErr As Boolean = False

        dtRow = m_dtR13.NewdtR13Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        dtRow.SSname = sLine(2)                             '//収集事業者名称
        dtRow.SSyno = sLine(3)                              '//収集事業場郵便番号
        dtRow.SSadr1 = sLine(4)                             '//収集事業場住所１
        dtRow.SSadr2 = sLine(5)                             '//収集事業場住所２
        dtRow.SSadr3 = sLine(6)                             '//収集事業場住所３
        dtRow.SSadr4 = sLine(7)                             '//収集事業場住所４
        dtRow.SStel = sLine(8)                              '//収集事業場電話番号
        dtRow.SSdate = sLine(9)                             '//収集予定日
        Integer.TryParse(sLine(10), dtRow.ErrCnt)           '//WEBエラー情報
        Integer.TryParse(sLine(11), dtRow.web_KeyNum)       '//web-Key Number
        ' The manifest number uses the same priority as the other setters, with column 12 as the
        ' fallback.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(12)) AndAlso CDec(sLine(12)) > 0 Then
            dtRow.web_Mno = sLine(12)                       '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        strAdr = sLine(4) & sLine(5) & sLine(6) & sLine(7)
        '//SMS用（コード or 名称取得）最終日取得
        If IsNumeric(sLine(11)) Then
            CAsp.JwnetLastAndKeyToName(CInt(sLine(11)), sLine(2), strAdr, True, WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4))
        Else
            CAsp.JwnetLastAndKeyToName(0, sLine(2), strAdr, False, WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4))
        End If
        ' When m_bEnv is True, the m06 field check passes for the seven listed jw_ columns, and at
        ' least one code slot is still empty, the extended M06 lookup is tried. It is given the
        ' raw name, zip, four address parts and telephone.
        If m_bEnv = True Then
            If CSmsdb.IsExistsField("m06", New String() {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) Then
                If WK_CODE(1).ToString = "" OrElse WK_CODE(3).ToString = "" Then
                    CAsp.JwnetM06ToCodeOrNameExt("", sLine(2), sLine(3), sLine(4), sLine(5), sLine(6), sLine(7), sLine(8), WK_CODE(1), WK_CODE(2), WK_CODE(3), WK_CODE(4), Nothing)
                End If
            End If
        End If

        ' Only when both code slots are still empty and bLast is True is the note built from the
        ' download itself. E.g. name "A", tel "03", zip "100" and address "X" give "A 03", CRLF,
        ' "100 X". db_useSs_snote records that this path was taken.
        If WK_CODE(1).ToString = "" AndAlso WK_CODE(3).ToString = "" Then
            If bLast = True Then
                strWk = sLine(2) & " " & sLine(8) & vbCrLf
                strWk = strWk & sLine(3) & " " & strAdr
                dtRow.db_useSs_snote = True
            End If
        End If
        Integer.TryParse(WK_CODE(1).ToString, dtRow.db_SScode)       '//SMS用収集事業場コード
        dtRow.db_SSname = WK_CODE(2).ToString                        '//SMS用収集事業場名
        Integer.TryParse(WK_CODE(3).ToString, dtRow.db_SSjcode)      '//SMS用収集事業事業所コード
        dtRow.db_SSjname = WK_CODE(4).ToString                       '//SMS用収集事業事業所名
        ' When both codes resolved and no raw note was built, the note is put together from five
        ' GetM06 reads: fields 2 and 6 on the first line, then fields 5, 3 and 4. If only one code
        ' resolved, strWk stays empty.
        If dtRow.db_SScode > 0 AndAlso dtRow.db_SSjcode > 0 AndAlso strWk = "" Then
            strWk = CAsp.GetM06(dtRow.db_SScode, dtRow.db_SSjcode, 2) & " "
            strWk = strWk & CAsp.GetM06(dtRow.db_SScode, dtRow.db_SSjcode, 6) & vbCrLf
            strWk = strWk & CAsp.GetM06(dtRow.db_SScode, dtRow.db_SSjcode, 5) & " "
            strWk = strWk & CAsp.GetM06(dtRow.db_SScode, dtRow.db_SSjcode, 3)
            strWk = strWk & CAsp.GetM06(dtRow.db_SScode, dtRow.db_SSjcode, 4)
        End If

        ' The note is always assigned, and it is an empty string when neither branch above
        ' produced text.
        dtRow.db_ss_snote = strWk
        ' Any zero code marks the row as needing registration. bErr is raised only when
        ' db_useSs_snote is True, which this method sets only in the bLast raw-note path.
        If dtRow.db_SScode = 0 Then
            dtRow.ErrFlg = True       '//登録の必要あり
            If dtRow.db_useSs_snote Then
                bErr = True
            End If
        ElseIf dtRow.db_SSjcode = 0 Then
            dtRow.ErrFlg = True       '//登録の必要あり
            If dtRow.db_useSs_snote Then
                bErr = True
            End If
        Else
            dtRow.ErrFlg = False      '//登録済み
            bErr = False
        End If

        ' A raw-note record always becomes a warning. Other unresolved records become a warning
        ' when the R18 row has DeleteFlg 1, and an error otherwise.
        If bErr Then
            '//マニフェスト番号をエラ-（詳細）に設定する
            SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R13)
        ElseIf dtRow.ErrFlg Then
            'NET-319エラーにすると空マニが作成されてしまうので、バッファーエラー扱いにする
            If m_dtR18(Me.m_dtR18.Count - 1).DeleteFlg = 1 Then
                SetdtR18WarnOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R13)
            Else
                SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R13)
            End If
        End If
        m_dtR13.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（マニフェスト備考情報）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR05_(ByVal sLine As String(), ByVal dcMno As Decimal)
        ' Reads columns 0 to 6, so sLine needs at least 7 elements.
        Dim dtRow As dsSanpaiWEB.dtR05Row = Nothing

        dtRow = m_dtR05.NewdtR05Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        Integer.TryParse(sLine(2), dtRow.RenNo)             '//連番
        dtRow.RenNum = sLine(3)                             '//備考
        Integer.TryParse(sLine(4), dtRow.ErrCnt)            '//WEBエラー情報
        Integer.TryParse(sLine(5), dtRow.web_KeyNum)        '//WEBから内部的に付けるキー
        ' The middle branch runs only after IsNumeric and a positive check, so TryParse here sees
        ' text already known to be numeric.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(6)) AndAlso CDec(sLine(6)) > 0 Then
            Decimal.TryParse(sLine(6), dtRow.web_Mno)       '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        '//エラー判定をおこなう為の下準備
        dtRow.ErrFlg = False
        If dtRow.ErrFlg Then SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R05)     '//WEB備考情報
        m_dtR05.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（廃棄物コードの内容）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR06_(ByVal sLine As String(), ByVal dcMno As Decimal)
        ' Same layout and manifest-number rule as SetdtR05_, but the values go to BikouNo and
        ' Bikou instead of RenNo and RenNum.
        Dim dtRow As dsSanpaiWEB.dtR06Row = Nothing

        dtRow = m_dtR06.NewdtR06Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        Integer.TryParse(sLine(2), dtRow.BikouNo)           '//連番
        dtRow.Bikou = sLine(3)                              '//備考
        Integer.TryParse(sLine(4), dtRow.ErrCnt)            '//WEBエラー情報
        Integer.TryParse(sLine(5), dtRow.web_KeyNum)        '//WEBから内部的に付けるキー
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(6)) AndAlso CDec(sLine(6)) > 0 Then
            Decimal.TryParse(sLine(6), dtRow.web_Mno)       '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        '//エラー判定をおこなう為の下準備
        dtRow.ErrFlg = False
        If dtRow.ErrFlg Then SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R06)     '//WEB廃棄物内容物
        m_dtR06.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（特管情報）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR08_(ByVal sLine As String(), ByVal dcMno As Decimal)
        ' Reads columns 0 to 15, so sLine needs at least 16 elements.
        Dim dtRow As dsSanpaiWEB.dtR08Row = Nothing

        dtRow = m_dtR08.NewdtR08Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        Integer.TryParse(sLine(2), dtRow.DenshiKbn)         '//電子・紙区分
        ' Mno1 and Mno2 are parsed separately; a part that fails to parse becomes 0 without
        ' affecting the other.
        Decimal.TryParse(sLine(3), dtRow.Mno1)              '//前半12桁マニフェスト番号
        Decimal.TryParse(sLine(4), dtRow.Mno2)              '//後半5桁マニフェスト番号
        dtRow.RenNum = sLine(5)                             '//行番号
        dtRow.Mdate = sLine(6)                              '//交付年月日
        dtRow.Sdate = sLine(7)                              '//廃棄物発生年月日
        dtRow.Hname = sLine(8)                              '//廃棄物の品目
        dtRow.Jname = sLine(9)                              '//廃棄物の荷姿
        dtRow.KindName = sLine(10)                          '//廃棄物の種類名
        Decimal.TryParse(sLine(11), dtRow.Quant)            '//数量
        Integer.TryParse(sLine(12), dtRow.UnCode)           '//単位コード
        Integer.TryParse(sLine(13), dtRow.ErrCnt)           '//WEBエラー情報
        Integer.TryParse(sLine(14), dtRow.web_KeyNum)       '//WEBから内部的に付けるキー
        ' Column 15 is the fallback manifest number when dcMno is not positive.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        ElseIf IsNumeric(sLine(15)) AndAlso CDec(sLine(15)) > 0 Then
            Decimal.TryParse(sLine(15), dtRow.web_Mno)      '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        '//エラー判定をおこなう為の下準備
        dtRow.ErrFlg = False
        If dtRow.ErrFlg Then SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R08)     '//WEB廃棄物内容物
        m_dtR08.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（放射線量）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtR32_(ByVal sLine As String(), ByVal dcMno As Decimal)
        ' Reads columns 0 to 11. There is no fallback manifest column here, unlike the other
        ' setters.
        Dim dtRow As dsSanpaiWEB.dtR32Row = Nothing

        dtRow = m_dtR32.NewdtR32Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        dtRow.RadialCode = sLine(2)                         '//放射線量コード
        dtRow.RadialName = sLine(3)                         '//放射線量名称
        Integer.TryParse(sLine(4), dtRow.RadialKbn1)        '//放射線量区分1(濃度(μSv/h))
        Integer.TryParse(sLine(5), dtRow.RadialKbn2)        '//放射線量区分2(放射線(Bq))
        ' The measured value is parsed as Double, and text that does not parse leaves 0.
        ' Non-numeric content is stored as text in Memo from column 9.
        Double.TryParse(sLine(6), dtRow.RadialValue)        '//放射線量数値
        Integer.TryParse(sLine(7), dtRow.RadialUnCode)      '//放射線量単位コード
        dtRow.RadialUnName = sLine(8)                       '//放射線量単位名称
        dtRow.Memo = sLine(9)                               '//数値以外データ
        Integer.TryParse(sLine(10), dtRow.ErrCnt)           '//WEBエラー情報
        Integer.TryParse(sLine(11), dtRow.web_KeyNum)       '//WEBから内部的に付けるキー

        ' Only a positive dcMno is kept; anything else stores 0.
        If dcMno > 0 Then
            dtRow.web_Mno = dcMno                           '//SMSマニフェスト番号
        Else
            dtRow.web_Mno = 0                               '//SMSマニフェスト番号
        End If

        '//エラー判定をおこなう為の下準備
        dtRow.ErrFlg = False
        If dtRow.ErrFlg Then SetdtR18ErrOn_(Me.m_dtR18.Count - 1, WEBDOWN_ERR_R08)     '//WEB廃棄物内容物
        m_dtR32.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データセット（エラー情報）
    ''' </summary>
    ''' <param name="sLine">行データ</param>
    ''' <remarks></remarks>
    Private Sub SetdtE01_(ByVal sLine As String(), ByVal iKey As Integer, ByVal dcMno As Decimal)
        ' Reads only columns 0 to 2. The key and manifest number come from the parameters, not
        ' from the line.
        Dim dtRow As dsSanpaiWEB.dtE01Row = Nothing

        dtRow = m_dtE01.NewdtE01Row
        dtRow.LayoutNo = sLine(0)                           '//レイアウト
        Integer.TryParse(sLine(1), dtRow.KinouNo)           '//機能コード
        dtRow.ErrCode = sLine(2)                            '//エラーコード
        dtRow.KeyNum = iKey                                 '//KeyNum
        dtRow.Mno = dcMno                                   '//Mno
        m_dtE01.Rows.Add(dtRow)
    End Sub

    ''' <summary>
    ''' データテーブルエラー設定（ＯＮ）
    ''' </summary>
    ''' <param name="iRow">m_dtR18行数</param>
    ''' <remarks></remarks>
    Private Sub SetdtR18ErrOn_(ByVal iRow As Integer, ByVal iKbn As Integer)
        ' OR accumulates flags, so setting the same bit twice changes nothing. E.g. ErrKbn 2 with
        ' iKbn 4 becomes 6, and OR with 4 again stays 6.
        m_dtR18(iRow).ErrKbn = m_dtR18(iRow).ErrKbn Or iKbn
    End Sub
    ''' <summary>
    ''' Warnings use a separate field, so one R18 row can carry the same bit as both an error and a
    ''' warning.
    ''' </summary>
    Private Sub SetdtR18WarnOn_(ByVal iRow As Integer, ByVal iKbn As Integer)
        m_dtR18(iRow).WarnKbn = m_dtR18(iRow).WarnKbn Or iKbn
    End Sub
    ''' <summary>
    ''' データテーブルクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataTableClear_()
        ' Each table that exists is emptied; a table that is Nothing is skipped instead of raising
        ' an exception.
        If Not Me.m_dtR18 Is Nothing Then Me.m_dtR18.Clear()
        If Not Me.m_dtR02 Is Nothing Then Me.m_dtR02.Clear()
        If Not Me.m_dtR19 Is Nothing Then Me.m_dtR19.Clear()
        If Not Me.m_dtR04 Is Nothing Then Me.m_dtR04.Clear()
        If Not Me.m_dtR13 Is Nothing Then Me.m_dtR13.Clear()
        If Not Me.m_dtR05 Is Nothing Then Me.m_dtR05.Clear()
        If Not Me.m_dtR06 Is Nothing Then Me.m_dtR06.Clear()
        If Not Me.m_dtR08 Is Nothing Then Me.m_dtR08.Clear()
        If Not Me.m_dtR32 Is Nothing Then Me.m_dtR32.Clear()
        If Not Me.m_dtE01 Is Nothing Then Me.m_dtE01.Clear()
    End Sub
#End Region

#Region "入力チェック"
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DoInputCheck_() As Boolean
        ' bRtn becomes True only when no check below leaves a message.
        Dim bRtn As Boolean = False
        Dim strMsg As String = ""

        ' Each failing check overwrites strMsg, so only the last failing check's message is shown.
        ' E.g. with no subscriber and no start date, the date-range message is shown.
        If cmbEdiCode.SelectedIndex = -1 Then
            strMsg = "加入者名が未設定です。"
        End If
        If rbnMdate.Checked = True AndAlso dteMdates.Value Is Nothing Then
            strMsg = "抽出日範囲が未設定です。"
        End If
        If rbnMdate.Checked = True AndAlso dteMdatee.Value Is Nothing Then
            strMsg = "抽出日範囲が未設定です。"
        End If
        If rbnMdate.Checked = True AndAlso cmbFindItem.SelectedIndex < 0 Then
            strMsg = "抽出項目が未設定です。"
        End If
        If rbnMno.Checked = True AndAlso numMnos.Value Is Nothing Then
            strMsg = "マニフェスト番号範囲が未設定です。"
        End If
        If rbnMno.Checked = True AndAlso numMnoe.Value Is Nothing Then
            strMsg = "マニフェスト番号範囲が未設定です。"
        End If
        ' An empty text still reaches the split loop below, where the single empty piece fails the
        ' length test, so that message replaces this one.
        If rbnNumber.Checked = True AndAlso edtMnos.Text.Length = 0 Then
            strMsg = "マニフェスト番号が指定されていません。"
        End If
        ' The check is on length only. Each comma-separated piece is stripped of line breaks,
        ' trimmed, and must be exactly 11 characters. The first bad piece stops the loop and is
        ' shown first; e.g. "12345678901, 123" reports "123", and a trailing comma reports an
        ' empty piece.
        If rbnNumber.Checked = True Then
            Dim wkMno() As String
            '//「,」区切り単位に取得する
            wkMno = edtMnos.Text.Split(","c)
            For Each wkMno1 As String In wkMno
                wkMno1 = CCode.CutCrLf(wkMno1)
                wkMno1 = wkMno1.Trim()
                If wkMno1.Length <> 11 Then
                    strMsg = wkMno1 & vbCrLf
                    strMsg = strMsg & "マニフェスト番号は、１１桁入力で入力してください。" & vbCrLf
                    strMsg = strMsg & "複数マニフェストを取り扱う場合は、「,」区切りで入力してください"
                    Exit For
                End If
            Next
        End If
        ' Any message shows an information box and returns False; no message returns True.
        If strMsg <> "" Then
            MessageBox.Show(strMsg, WEBDOWN_MSG_TITLE, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        Else
            bRtn = True
        End If

        Return bRtn

    End Function
#End Region

#Region "印刷"
    ''' <summary>
    ''' 帳票印刷
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PrintOut_()
        ' strText becomes the preview title.
        Dim strText As String = ""

        '//タイトル名を明確にする為
        If Me.m_tagPara.bManiKind = True Then
            strText = m_dicMani(Me.m_tagPara.iManiKind)
        Else
            strText = m_dicMani(-1)
        End If
        '//帳票印刷
        Using frmwk10 As New RALBETO.frmPrintPreviewSO
            frmwk10.SetWebKbn = m_iWeb
            frmwk10.SetPrint = WEBDOWN_PRN_DOWN
            frmwk10.SetUserID = My.Settings.UserID
            frmwk10.SetDgv = Me.dgvManiR18
            frmwk10.SetDtR19 = Me.m_dtR19
            frmwk10.SetDtR13 = Me.m_dtR13
            frmwk10.SetTitle = strText
            frmwk10.ShowDialog(Me)
        End Using
    End Sub
#End Region

End Class
