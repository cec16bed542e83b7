' Turns one already-split download record into a new row of the form's m_dtR18 table, copying its
' fields (indices 0 to 113) and then resolving local master codes and names through CAsp lookups.
' The lookups cover the emitter and its site, the disposal contractor and its site, the waste kind
' and name, the units, the by-product, and the disposal company and place. Each lookup either
' starts from the downloaded codes alone or also uses the stored web_ values (fields 102 to 113).
' Which one depends on m_bMemory and on the bit mask from WhereJwnetChangeR35_ when the acceptance
' check is visible. A category code (db_ManiKbn) is then derived, cmbKind is reloaded for that
' category, and the row is marked as an error or a warning before it is appended. The form fields
' m_bEnv, m_bMatch, m_bMemory, m_bLevel and cmbAutoSh steer the lookups, and one scratch array,
' sTmp, carries every lookup result into the row.
Imports CASTCommon
Imports CASTCommon.Lang
Imports CASTCommon.Web
Imports RALBETO.dsSanpaiWEB.dtR18DataTable
Imports RALBETO.dsSanpaiWEB.dtR18Row

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "定数"
    'グリッド・CSV設定 

#End Region

#Region "クラス変数"
    '********************************************************************************
    '   クラス変数
    '********************************************************************************
#End Region


#Region "データテーブル作成"
    '********************************************************************************
    'Summary  : Jwterデータテーブル作成
    '********************************************************************************
    Private Sub SetdtR35_(ByVal sLine() As String, ByVal dvJwnet As DataView)
        ' sLine must hold at least 114 entries, because indices up to 113 are read with no length
        ' check; a shorter array throws before any row is added.
        Dim R18R As dsSanpaiWEB.dtR18Row = Nothing
        Dim iBin As Integer = 0
        Dim iUnCode As Integer = 0
        Dim sSname As String = ""
        Dim sHadr As String = ""
        ' Shared scratch for every lookup below: slots 1 to 4 receive code and name pairs, and
        ' each section copies them into the row before the next lookup reuses them; slot 0 is
        ' never read.
        Dim sTmp() As Object = {"", "", "", "", ""}

        ' iBin joins fields 33, 34 and 35 as text before parsing, so "1", "2" and "0" give 120,
        ' later formatted as "0120"; if the joined text is not an integer, iBin stays 0 and the
        ' lookups use "0000".
        Integer.TryParse(sLine(33) & sLine(34) & sLine(35), iBin)

        ' The new row stays detached until the final Rows.Add, so nothing below appears in m_dtR18
        ' until every field and flag is set.
        R18R = m_dtR18.NewdtR18Row

        R18R.LayoutNo = sLine(0)
        ' TryParse writes 0 into the column when a field is blank or not numeric, so bad numeric
        ' fields become 0 instead of raising; text fields are copied as they are.
        Integer.TryParse(sLine(1), R18R.KinouNo)
        Decimal.TryParse(sLine(2), R18R.Mno)
        Integer.TryParse(sLine(3), R18R.ManiKbn)
        Integer.TryParse(sLine(4), R18R.Hagre)
        R18R.Mdate = sLine(5)
        Integer.TryParse(sLine(6), R18R.UnpanEndFlg)
        Integer.TryParse(sLine(7), R18R.SyobunEndFlg)
        Integer.TryParse(sLine(8), R18R.SaisyuEndFlg)
        R18R.KakinDay = sLine(9)
        R18R.TourokuDay = sLine(10)
        R18R.UnpanEndDay = sLine(11)
        R18R.SaisyuEndDay = sLine(12)
        R18R.YoyakuEndDay = sLine(13)
        Integer.TryParse(sLine(14), R18R.SyobunEndKbn)
        R18R.Hedino = sLine(15)
        R18R.Hname = sLine(16)
        R18R.Hyno = sLine(17)
        R18R.Hadr1 = sLine(18)
        R18R.Hadr2 = sLine(19)
        R18R.Hadr3 = sLine(20)
        R18R.Hadr4 = sLine(21)
        R18R.Htel = sLine(22)
        R18R.Hfax = sLine(23)
        R18R.Jname = sLine(24)
        R18R.Jyno = sLine(25)
        R18R.Jadr1 = sLine(26)
        R18R.Jadr2 = sLine(27)
        R18R.Jadr3 = sLine(28)
        R18R.Jadr4 = sLine(29)
        R18R.Jtel = sLine(30)
        R18R.Touroku = sLine(31)
        R18R.Hikiwata = sLine(32)
        Integer.TryParse(sLine(33), R18R.Lkind)
        Integer.TryParse(sLine(34), R18R.Mkind)
        Integer.TryParse(sLine(35), R18R.Skind)
        Integer.TryParse(sLine(36), R18R.Tkind)
        R18R.BunName = sLine(37)
        R18R.KindName = sLine(38)
        R18R.NameName = sLine(39)
        Decimal.TryParse(sLine(40), R18R.Quant)
        Integer.TryParse(sLine(41), R18R.UnCode)
        Integer.TryParse(sLine(42), R18R.KakuCode)
        Decimal.TryParse(sLine(43), R18R.KakuQuant)
        Integer.TryParse(sLine(44), R18R.KakuUncd)
        Integer.TryParse(sLine(45), R18R.FgCode)
        R18R.FgName = sLine(46)
        Integer.TryParse(sLine(47), R18R.FgQuant)
        R18R.SJedino = sLine(48)
        R18R.SJname = sLine(49)
        R18R.SJyno = sLine(50)
        R18R.SJadr1 = sLine(51)
        R18R.SJadr2 = sLine(52)
        R18R.SJadr3 = sLine(53)
        R18R.SJadr4 = sLine(54)
        R18R.SJtel = sLine(55)
        R18R.SJfax = sLine(56)
        Integer.TryParse(sLine(57), R18R.SJlno)
        R18R.SJ2edino = sLine(58)
        R18R.SJ2name = sLine(59)
        R18R.SJ2yno = sLine(60)
        R18R.SJ2adr1 = sLine(61)
        R18R.SJ2adr2 = sLine(62)
        R18R.SJ2adr3 = sLine(63)
        R18R.SJ2adr4 = sLine(64)
        R18R.SJ2tel = sLine(65)
        R18R.SJ2fax = sLine(66)
        Integer.TryParse(sLine(67), R18R.SJ2lno)
        Integer.TryParse(sLine(68), R18R.ShCode)
        R18R.ShName = sLine(69)
        Integer.TryParse(sLine(70), R18R.Sagre)
        R18R.Sdate = sLine(71)
        R18R.Ldate = sLine(72)
        Decimal.TryParse(sLine(73), R18R.Squant)
        Integer.TryParse(sLine(74), R18R.Suncode)
        R18R.Sunpan = sLine(75)
        R18R.Ssyaryou = sLine(76)
        R18R.Shoukoku = sLine(77)
        R18R.Stanto = sLine(78)
        R18R.ShoukokuDay = sLine(79)
        R18R.Smemo = sLine(80)
        Integer.TryParse(sLine(81), R18R.YoyakuKengen)
        Integer.TryParse(sLine(82), R18R.SaisyuKisai)
        Integer.TryParse(sLine(83), R18R.TyukanKanri)
        R18R.SSdate = sLine(84)
        R18R.SaisyuDay = sLine(85)
        R18R.SyuseiDay = sLine(86)
        Integer.TryParse(sLine(87), R18R.DeleteFlg)
        R18R.DeleteDay = sLine(88)
        R18R.LastDay = sLine(89)
        Integer.TryParse(sLine(90), R18R.R02cnt)
        Integer.TryParse(sLine(91), R18R.R19cnt)
        Integer.TryParse(sLine(92), R18R.R04cnt)
        Integer.TryParse(sLine(93), R18R.R13cnt)
        Integer.TryParse(sLine(94), R18R.R05cnt)
        Integer.TryParse(sLine(95), R18R.R06cnt)
        Integer.TryParse(sLine(96), R18R.R08cnt)
        Integer.TryParse(sLine(97), R18R.R32cnt)
        R18R.Other1 = sLine(98)
        R18R.Other2 = sLine(99)
        R18R.Other3 = sLine(100)
        Integer.TryParse(sLine(101), R18R.ErrCnt)
        ' Fields 102 to 113 are the web_ values that the memory-mode branches below reuse, though
        ' those branches read them straight from sLine rather than from these parsed columns.
        Integer.TryParse(sLine(102), R18R.web_KeyNum)
        Integer.TryParse(sLine(103), R18R.web_KindCode)
        Integer.TryParse(sLine(104), R18R.web_NameCode)
        Integer.TryParse(sLine(105), R18R.web_FgCode)
        Integer.TryParse(sLine(106), R18R.web_UnCode)
        Integer.TryParse(sLine(107), R18R.web_CoCode)
        Integer.TryParse(sLine(108), R18R.web_ShCode)
        Integer.TryParse(sLine(109), R18R.web_Ukbn)
        Integer.TryParse(sLine(110), R18R.web_hUnCode)
        Integer.TryParse(sLine(111), R18R.web_sUnCode)
        Integer.TryParse(sLine(112), R18R.web_ShiroNumber)
        Integer.TryParse(sLine(113), R18R.web_KingNumber)

        '2020/05/14 受付チェック
        Dim iUketukeChk As Integer = 0
        ' Each set bit of iUketukeChk sends one section below down the plain lookup path even in
        ' memory mode: 1 waste name, 4 quantity unit, 2 by-product, 8 disposal place, 16 transport
        ' unit; when the check is hidden, the mask stays 0 and only m_bMemory decides.
        If IsUketukeVisible_() = True Then
            iUketukeChk = WhereJwnetChangeR35_(dvJwnet, R18R)
        End If

        ' The site address fields 26 to 29 are joined without separators and passed to the emitter
        ' lookup as one string.
        sHadr = sLine(26) & sLine(27) & sLine(28) & sLine(29)

        ' Emitter lookup by EDI number (field 15), site name (field 24) and the joined address;
        ' the emitter code and name land in slots 1 and 2, the site code and name in slots 3 and
        ' 4.
        CAsp.JwnetM01ToCodeOrNameExt(sLine(15), sLine(24), sHadr, sTmp(1), sTmp(2), sTmp(3), sTmp(4), m_bLevel)


        '2021/12/08 ロードマップNo.201 排出事業場住所が取り込まれない不具合対応 BEGIN
        'A票発行用マスタに存在し拡張住所フィールドが追加された場合
        If m_bEnv = True Then
            ' Runs only when m_bEnv is on and m02 has all seven extended columns. With no emitter
            ' found, the lookup is retried with postal code, the four address lines and phone as
            ' separate fields. With an emitter but no site, the same retry may supply the site.
            If CSmsdb.IsExistsField("m02", {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) = True Then
                Dim org_sJname As String = ""
                Dim org_sJadr As String = ""

                '拡張住所項目が0件（ゼロ）の場合
                If sTmp(1).ToString() = "" Then

                    '拡張住所項目で排出事業場コード、拡張排出事業場情報を紐づける。
                    CAsp.JwnetM01ToCodeOrNameEx(sLine(15), sLine(24), sLine(25), sLine(26), sLine(27), sLine(28), sLine(29), sLine(30), sTmp(1), sTmp(2), sTmp(3), sTmp(4))

                    '拡張住所項目が1件（全て）あった場合
                ElseIf sTmp(3).ToString() = "" Then
                    '名称＆住所を保持
                    org_sJname = sTmp(1).ToString()
                    org_sJadr = sTmp(2).ToString()

                    '拡張住所項目で排出事業場コード、拡張排出事業場情報を紐づける。
                    '会社＆住所
                    CAsp.JwnetM01ToCodeOrNameEx(sLine(15), sLine(24), sLine(25), sLine(26), sLine(27), sLine(28), sLine(29), sLine(30), sTmp(1), sTmp(2), sTmp(3), sTmp(4))

                    ' A retry that changes the emitter code or name is discarded: the first
                    ' emitter is restored and the site slots are cleared, so a site is taken only
                    ' for the same emitter. Example: first pass code "12", retry code "15" keeps
                    ' "12" with no site.
                    If org_sJname <> sTmp(1).ToString() OrElse org_sJadr <> sTmp(2).ToString() Then
                        '名称＆住所が違う場合１件に戻す
                        sTmp(1) = org_sJname
                        sTmp(2) = org_sJadr
                        sTmp(3) = ""
                        sTmp(4) = ""
                    End If
                End If
            End If
        End If
        '2021/12/08 ロードマップNo.201 排出事業場住所が取り込まれない不具合対応 END

        Integer.TryParse(sTmp(1).ToString(), R18R.db_Hcode)
        ' Slots are read through ToString, so an empty result parses to code 0, which the error
        ' checks below treat as unresolved.
        R18R.db_Hname = sTmp(2).ToString()
        Integer.TryParse(sTmp(3).ToString(), R18R.db_Jcode)
        R18R.db_Jname = sTmp(4).ToString()


        '   SMSFMaster 検索(処分受託者)
        sHadr = sLine(51) & sLine(52) & sLine(53) & sLine(54)
        ' The contractor lookup reuses the same slots, with fields 48 and 49 and the joined
        ' address fields 51 to 54; the results become the contractor code and name and its site
        ' code and name.
        CAsp.JwnetM06ToCodeOrName(sLine(48), sLine(49), sHadr, sTmp(1), sTmp(2), sTmp(3), sTmp(4), Nothing)

        '2021/12/08 ロードマップNo.201 排出事業場住所が取り込まれない不具合対応(処分受託者対応) BEGIN
        'A票発行用マスタに存在し拡張住所フィールドが追加された場合
        If m_bEnv = True Then
            ' Same two-stage retry as for the emitter, checked against the m06 columns and using
            ' fields 48 to 55; a retry that changes the contractor is again rolled back to the
            ' first result with no site.
            If CSmsdb.IsExistsField("m06", {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) = True Then
                Dim org_sJname As String = ""
                Dim org_sJadr As String = ""

                '拡張住所項目が0件（ゼロ）の場合
                If sTmp(1).ToString() = "" Then
                    '拡張住所項目で排出事業場コード、拡張排出事業場情報を紐づける。
                    CAsp.JwnetM06ToCodeOrNameExt(sLine(48), sLine(49), sLine(50), sLine(51), sLine(52), sLine(53), sLine(54), sLine(55), sTmp(1), sTmp(2), sTmp(3), sTmp(4), Nothing)

                    '拡張住所項目が1件（全て）あった場合
                ElseIf sTmp(3).ToString() = "" Then
                    '名称＆住所を保持
                    org_sJname = sTmp(1).ToString()
                    org_sJadr = sTmp(2).ToString()

                    '拡張住所項目で排出事業場コード、拡張排出事業場情報を紐づける。会社＆住所
                    CAsp.JwnetM06ToCodeOrNameExt(sLine(48), sLine(49), sLine(50), sLine(51), sLine(52), sLine(53), sLine(54), sLine(55), sTmp(1), sTmp(2), sTmp(3), sTmp(4), Nothing)

                    If org_sJname <> sTmp(1).ToString() OrElse org_sJadr <> sTmp(2).ToString() Then
                        '名称＆住所が違う場合１件に戻す
                        sTmp(1) = org_sJname
                        sTmp(2) = org_sJadr
                        sTmp(3) = ""
                        sTmp(4) = ""
                    End If
                End If
            End If
        End If
        '2021/12/08 ロードマップNo.201 排出事業場住所が取り込まれない不具合対応(処分受託者対応) END

        Integer.TryParse(sTmp(1).ToString(), R18R.db_Scode)
        R18R.db_Sname = sTmp(2).ToString()
        Integer.TryParse(sTmp(3).ToString(), R18R.db_SJcode)
        R18R.db_SJname = sTmp(4).ToString()

        'フリーグリッド明細の場合
        If ((iUketukeChk And 1) = 1) OrElse m_bMemory = False Then
            ' Plain path: stored codes are ignored and the name is resolved from iBin alone; the
            ' Ex variant also passes the downloaded name text (field 39) when an emitter was found
            ' and m_bMatch and the emitter's jw_news setting both hold.
            If R18R.db_Hcode > 0 AndAlso m_bMatch = True AndAlso CAsp.GetM01(R18R.db_Hcode, CAsp.CNS_M01.jw_news) = True Then
                CAsp.JwnetM102ToNameEx(0, 0, iBin.ToString("0000"), R18R.NameName, sTmp(1), sTmp(2), sTmp(3), sTmp(4))
            Else
                CAsp.JwnetM102ToName(0, 0, iBin.ToString("0000"), sTmp(1), sTmp(2), sTmp(3), sTmp(4))
            End If
        Else
            'メモリ明細（保持してある値で抽出する場合)
            'M16-0-53 個別建廃フラグ=ON ＆ 品名一括マスタ参照
            If R18R.db_Hcode > 0 AndAlso m_bMatch = True AndAlso CAsp.GetM01(R18R.db_Hcode, CAsp.CNS_M01.jw_news) = True Then
                ' Memory path: the stored kind and name codes (fields 103 and 104) are passed only
                ' when both are numeric, otherwise 0 and 0 as in the plain path; the choice of Ex
                ' or plain follows the same emitter condition.
                If IsNumeric(sLine(103)) _
                AndAlso IsNumeric(sLine(104)) Then
                    CAsp.JwnetM102ToNameEx(sLine(103), sLine(104), iBin.ToString("0000"), R18R.NameName, sTmp(1), sTmp(2), sTmp(3), sTmp(4))
                Else
                    CAsp.JwnetM102ToNameEx(0, 0, iBin.ToString("0000"), R18R.NameName, sTmp(1), sTmp(2), sTmp(3), sTmp(4))
                End If
            Else
                If IsNumeric(sLine(103)) _
                    AndAlso IsNumeric(sLine(104)) Then
                    CAsp.JwnetM102ToName(sLine(103), sLine(104), iBin.ToString("0000"), sTmp(1), sTmp(2), sTmp(3), sTmp(4))
                Else
                    CAsp.JwnetM102ToName(0, 0, iBin.ToString("0000"), sTmp(1), sTmp(2), sTmp(3), sTmp(4))
                End If
            End If
        End If

        ' The kind code and name come from slots 1 and 2, the name code and name from slots 3 and
        ' 4.
        Integer.TryParse(sTmp(1).ToString(), R18R.db_KindCode)
        R18R.db_KindName = sTmp(2).ToString()
        Integer.TryParse(sTmp(3).ToString(), R18R.db_NameCode)
        R18R.db_NameName = sTmp(4).ToString()

        '数量単位コード     
        'フリーグリッド明細の場合
        If ((iUketukeChk And 4) = 4) OrElse m_bMemory = False Then
            ' Plain path for the quantity unit: the downloaded unit code (field 41) with no stored
            ' qualifier.
            Integer.TryParse(sLine(41), iUnCode)
            CAsp.JwnetM12ToName(0, iUnCode, sTmp(1), sTmp(2))
        Else
            'メモリ明細（保持してある値で抽出する場合)
            sSname = CSmsdb.GetMsdata("h_quant", R18R.web_KeyNum)

            ' Stored unit qualifiers are used only while the saved h_quant for this key still
            ' equals the downloaded quantity; for example, saved 10 against downloaded 12 falls
            ' back to the unit code alone. Within a match, field 110 is preferred when above 0,
            ' then field 106.
            If sSname.Length > 0 AndAlso CDec(sSname) = R18R.Quant Then
                If IsNumeric(sLine(110)) AndAlso CInt(sLine(110)) > 0 _
                    AndAlso IsNumeric(sLine(41)) Then
                    CAsp.JwnetM12ToName(sLine(110), sLine(41), sTmp(1), sTmp(2))
                ElseIf IsNumeric(sLine(106)) _
                AndAlso IsNumeric(sLine(41)) Then
                    CAsp.JwnetM12ToName(sLine(106), sLine(41), sTmp(1), sTmp(2))
                ElseIf IsNumeric(sLine(41)) Then
                    CAsp.JwnetM12ToName(0, sLine(41), sTmp(1), sTmp(2))
                Else
                    ' Both slots are cleared because the lookup was skipped; otherwise the
                    ' previous lookup's code would be copied into db_UnCode.
                    sTmp(1) = ""
                    sTmp(2) = ""
                End If
            Else
                If IsNumeric(sLine(41)) Then
                    CAsp.JwnetM12ToName(0, sLine(41), sTmp(1), sTmp(2))
                Else
                    sTmp(1) = ""
                    sTmp(2) = ""
                End If
            End If
        End If

        ' A blank or unresolved unit leaves db_UnCode at 0, which the error chain below reports.
        Integer.TryParse(sTmp(1).ToString(), R18R.db_UnCode)
        R18R.db_UnName = sTmp(2).ToString()

        '副産物数量単位    

        'フリーグリッド明細の場合
        If ((iUketukeChk And 2) = 2) OrElse m_bMemory = False Then
            ' By-product unit: field 45 alone on the plain path; in memory mode, field 105
            ' qualifies it when numeric.
            CAsp.JwnetM11ToName(0, sLine(45), sTmp(1), sTmp(2))
        Else
            'メモリ明細（保持してある値で抽出する場合)
            If IsNumeric(sLine(105)) Then
                CAsp.JwnetM11ToName(sLine(105), sLine(45), sTmp(1), sTmp(2))
            Else
                CAsp.JwnetM11ToName(0, sLine(45), sTmp(1), sTmp(2))
            End If
        End If

        Integer.TryParse(sTmp(1).ToString(), R18R.db_FgCode)
        R18R.db_FgName = sTmp(2).ToString()

        '2022/01/14 ロードマップNo.203対応 BEGIN
        'フリーグリッド明細の場合
        If ((iUketukeChk And 8) = 8) OrElse m_bMemory = False Then
            Integer.TryParse(sLine(68), iUnCode)
            ' Plain path: only the place number from field 68, with 0 for both company and place
            ' qualifiers.
            CAsp.JwnetM131ToName(0, 0, iUnCode, sTmp(1), sTmp(2), sTmp(3), sTmp(4))
        Else
            'メモリ明細（保持してある値で抽出する場合)
            If IsNumeric(sLine(107)) _
                AndAlso IsNumeric(sLine(108)) _
                AndAlso IsNumeric(sLine(68)) Then
                '処分会社コード、処分場所コード及び船番で船番情報を取得する
                CAsp.JwnetM131ToName(sLine(107), sLine(108), sLine(68), sTmp(1), sTmp(2), sTmp(3), sTmp(4))
            ElseIf IsNumeric(sLine(68)) Then
                '船番のみで取得する
                CAsp.JwnetM131ToName(0, 0, sLine(68), sTmp(1), sTmp(2), sTmp(3), sTmp(4))
            ElseIf IsNumeric(sLine(107)) _
                        AndAlso IsNumeric(sLine(108)) Then
                '処分会社コード、処分場所コードのみで検索する
                CAsp.JwnetM131ToName(sLine(107), sLine(108), 0, sTmp(1), sTmp(2), sTmp(3), sTmp(4))
            Else
                ' No usable number at all: every slot is cleared so the company and place resolve
                ' to 0 and blank instead of leftover values.
                sTmp(1) = ""
                sTmp(2) = ""
                sTmp(3) = ""
                sTmp(4) = ""
            End If
        End If

        ' In memory mode these slots came from the first numeric combination among fields 107, 108
        ' and 68 together, field 68 alone, or fields 107 and 108 with 0.
        Integer.TryParse(sTmp(1).ToString(), R18R.db_CoCode)
        R18R.db_CoName = sTmp(2).ToString()
        Integer.TryParse(sTmp(3).ToString(), R18R.db_ShCode)
        R18R.db_ShName = sTmp(4).ToString()
        '2022/01/14 ロードマップNo.203対応 END

        '   処分会社・処分場所が未設定の場合、自動セットする
        If Me.cmbAutoSh.SelectedIndex > 0 Then
            ' Auto-fill of disposal company and place runs only when an entry other than the first
            ' is chosen in cmbAutoSh; the item value selects the source.
            Select Case CInt(CType(Me.cmbAutoSh.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value)
                Case 1
                    ' Mode 1 fills a missing company or place from the waste kind and name through
                    ' clsManiCommon_Ex, then re-reads both names for the resulting codes so the
                    ' names match the codes.
                    If (R18R.db_CoCode = 0 OrElse R18R.db_ShCode = 0) AndAlso R18R.db_KindCode > 0 Then
                        Dim clsMani As New clsManiCommon_Ex(m_iWeb)

                        clsMani.SetMkindbyM102(0, False, R18R.db_KindCode, R18R.db_NameCode, R18R.db_CoCode, R18R.db_ShCode, 0)
                        R18R.db_CoName = CAsp.GetM13(R18R.db_CoCode, 1)
                        R18R.db_ShName = CAsp.GetM131(R18R.db_CoCode, R18R.db_ShCode, 1)
                    End If
                Case 2
                    If (R18R.db_CoCode = 0 OrElse R18R.db_ShCode = 0) AndAlso R18R.db_Scode > 0 Then
                        ' Mode 2 takes the company and facility numbers from the contractor's site
                        ' record in M06; TryParse leaves a code at 0 when that value is not
                        ' numeric.
                        Integer.TryParse(CAsp.GetM06(R18R.db_Scode, R18R.db_SJcode, CAsp.CNS_M06.jw_cocode), R18R.db_CoCode)

                        Integer.TryParse(CAsp.GetM06(R18R.db_Scode, R18R.db_SJcode, CAsp.CNS_M06.jw_shisetuno), R18R.db_ShCode)

                        R18R.db_CoName = CAsp.GetM13(R18R.db_CoCode, 1)
                        R18R.db_ShName = CAsp.GetM131(R18R.db_CoCode, R18R.db_ShCode, 1)
                    End If
                ' Any other item value clears company and place even if the lookup above found
                ' them, which the error checks below treat as a missing place.
                Case Else
                    R18R.db_CoCode = 0
                    R18R.db_CoName = ""
                    R18R.db_ShCode = 0
                    R18R.db_ShName = ""
            End Select
        End If


        R18R.db_Slno = 0     '   船番
        '数量単位コード     R18R.DB_SUNCODE
        'フリーグリッド明細の場合
        If ((iUketukeChk And 16) = 16) OrElse m_bMemory = False Then
            ' The transport quantity unit follows the quantity-unit section, using s_quant, Squant
            ' and field 111 over field 74, with no further fallback field.
            Integer.TryParse(sLine(74), iUnCode)
            CAsp.JwnetM12ToName(0, iUnCode, sTmp(1), sTmp(2))
        Else
            'メモリ明細（保持してある値で抽出する場合)
            sSname = CSmsdb.GetMsdata("s_quant", R18R.web_KeyNum)

            If sSname.Length > 0 AndAlso CDec(sSname) = R18R.Squant Then
                If IsNumeric(sLine(111)) AndAlso IsNumeric(sLine(74)) Then
                    CAsp.JwnetM12ToName(sLine(111), sLine(74), sTmp(1), sTmp(2))
                ElseIf IsNumeric(sLine(74)) Then
                    CAsp.JwnetM12ToName(0, sLine(74), sTmp(1), sTmp(2))
                Else
                    sTmp(1) = ""
                    sTmp(2) = ""
                End If
            Else
                If IsNumeric(sLine(74)) Then
                    CAsp.JwnetM12ToName(0, sLine(74), sTmp(1), sTmp(2))
                Else
                    sTmp(1) = ""
                    sTmp(2) = ""
                End If
            End If
        End If

        ' db_sUnCode is required only when the downloaded transport unit (Suncode) is above 0; see
        ' the error chain.
        Integer.TryParse(sTmp(1).ToString(), R18R.db_sUnCode)
        R18R.db_sUnName = sTmp(2).ToString()

        '中間処理方法名称
        If sLine(102).Length > 0 AndAlso IsNumeric(sLine(102)) Then
            ' The category comes from the saved data for key field 102 (column 10 of GetMsdata); a
            ' blank or non-numeric result gives 0, which triggers the default below.
            Short.TryParse(CAsp.GetMsdata(CInt(sLine(102)), 10), R18R.db_ManiKbn)
        End If
        'M16-61 建廃区分のデフォルト機能を追加
        If R18R.db_ManiKbn = 0 Then
            'INNER検索
            Dim dsdt As dsAspData.RALBETO_CODEDataTable
            Using ta As New dsAspDataTableAdapters.RALBETO_CODETableAdapter()
                ' Exactly one RALBETO_CODE row for 1013 and iBin gives 3. Otherwise a column 91 count
                ' above 1 gives 2, else 1. Column 91 is the value also stored as R19cnt.
                dsdt = ta.GetDataByIdNo(1013, iBin)
            End Using

            If dsdt.Count = 1 Then
                R18R.db_ManiKbn = 3
            ElseIf R18R.R19cnt > 1 Then
                R18R.db_ManiKbn = 2
            Else
                R18R.db_ManiKbn = 1
            End If
        Else
            '初期で建廃区分コード設定があった場合
            'マニフェスト・産廃コードが > 1 を優先する。
            If R18R.db_ManiKbn = 1 AndAlso R18R.R19cnt > 1 Then
                ' A stored category 1 is raised to 2 when R19cnt exceeds 1, the same rule as the
                ' default; stored 2 or 3 is kept. For example, stored 1 with R19cnt 2 becomes 2.
                R18R.db_ManiKbn = 2
            End If
        End If

        ' Categories 1 and 2 reload cmbKind with list 1 and category 3 with list 2. The kind is
        ' then kept only if its code is among the combo's item values; otherwise kind and name are
        ' cleared, so the row fails on db_KindCode = 0.
        Select Case R18R.db_ManiKbn
            Case 1
                R18R.db_ManiKbnName = "直行"
                CCmbAsp.m10_Inner_m101(cmbKind, 1)      '2022/08/17 移行(コンボ内自動リスト選択に移行)
                '20250120 START 
                'INNER情報の建廃区分コードをフリーグリッドのコンボの要素に含まない場合、コンボの値をクリアする
                If Me.cmbKind.FindStringExact(R18R.db_KindCode.ToString(), -1, GrapeCity.Win.Input.TargetMember.ListItemValue) = -1 Then
                    '20250120 END 
                    R18R.db_KindCode = 0
                    R18R.db_KindName = ""
                    R18R.db_NameCode = 0
                    R18R.db_NameName = ""
                End If
            Case 2
                R18R.db_ManiKbnName = "積替"
                CCmbAsp.m10_Inner_m101(cmbKind, 1)      '2022/08/17 移行(コンボ内自動リスト選択に移行)
                '20250120 START 
                'INNER情報の建廃区分コードをフリーグリッドのコンボの要素に含まない場合、コンボの値をクリアする
                If Me.cmbKind.FindStringExact(R18R.db_KindCode.ToString(), -1, GrapeCity.Win.Input.TargetMember.ListItemValue) = -1 Then
                    '20250120 END 
                    R18R.db_KindCode = 0
                    R18R.db_KindName = ""
                    R18R.db_NameCode = 0
                    R18R.db_NameName = ""
                End If
            Case 3
                R18R.db_ManiKbnName = "建設"
                CCmbAsp.m10_Inner_m101(cmbKind, 2)      '2022/08/17 移行(コンボ内自動リスト選択に移行)
                '20250120 START 
                'INNER情報の建廃区分コードをフリーグリッドのコンボの要素に含まない場合、コンボの値をクリアする
                If Me.cmbKind.FindStringExact(R18R.db_KindCode.ToString(), -1, GrapeCity.Win.Input.TargetMember.ListItemValue) = -1 Then
                    '20250120 END 
                    R18R.db_KindCode = 0
                    R18R.db_KindName = ""
                    R18R.db_NameCode = 0
                    R18R.db_NameName = ""
                End If
            Case Else
                ' An unknown category clears the category name and kind code; a category outside 1
                ' to 3 is not itself an error unless it is 0.
                R18R.db_ManiKbnName = ""
                R18R.db_KindCode = 0
        End Select

        '2023/09/25 生活環境事業部対応
        If R18R.db_Hcode = 0 Then
            ' The chain stops at the first missing master code, so ErrFlg becomes True if any
            ' required code is 0 and is set to False otherwise, overwriting any earlier value.
            R18R.ErrFlg = True

        ElseIf R18R.db_Jcode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_Scode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_SJcode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_KindCode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_UnCode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_FgCode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.db_ShCode = 0 Then
            R18R.ErrFlg = True

        ElseIf R18R.Suncode > 0 AndAlso R18R.db_sUnCode = 0 Then
            ' The transport unit counts only when the download supplied one: Suncode 0 with
            ' db_sUnCode 0 passes.
            R18R.ErrFlg = True

        ElseIf R18R.db_ManiKbn = 0 Then
            R18R.ErrFlg = True

        Else

            R18R.ErrFlg = False

        End If

        '2024/05/17 品名－建廃区分マスターに紐付かない場合、エラーにする
        'A票発行用マスタに存在し品名－建廃区分マスタが作成されている場合
        If m_bEnv = True Then
            ' With m_bEnv on, a kind not registered for this manifest and key sets ManiErr bit 1
            ' and forces ErrFlg, even when every code resolved.
            If IsMsdataKindAdd_(R18R.Mno, R18R.web_KeyNum, R18R.db_KindCode, Nothing) = False Then
                R18R.ManiErr = R18R.ManiErr Or 1
                If R18R.ErrFlg = False Then
                    R18R.ErrFlg = True
                End If
            End If
        End If

        'INNER削除フラグエラーを赤字にしない対応・'2022/09/02
        If R18R.DeleteFlg = 1 AndAlso R18R.ErrFlg = True Then
            ' Rows flagged as deleted (DeleteFlg 1) never stay as errors: the error becomes
            ' warning bit 1 in WarnKbn, while the ManiErr bits set above remain.
            R18R.ErrFlg = False
            R18R.WarnKbn = R18R.WarnKbn Or 1
        End If

        If R18R.ErrFlg = True Then
            ' ErrKbn bit 1 follows the final ErrFlg; the Or keeps any other bits already in ErrKbn
            ' and WarnKbn.
            R18R.ErrKbn = R18R.ErrKbn Or 1
        End If

        ' The row is appended only here, so each call that reaches this point adds exactly one row
        ' to m_dtR18.
        m_dtR18.Rows.Add(R18R)

    End Sub


#End Region


End Class
