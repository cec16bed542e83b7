' Writes one downloaded manifest into the local data. The dtR18 header row, plus the R02, R04,
' R05, R06, R13 and R19 rows selected by matching web_Mno, become an msdata row, its msjwnet
' companion row and one msdata_un row per R19 row. MsdataTryParse_ finds or creates the msdata
' row, and m_bEnv decides whether the manifest number or the key is tried first. MsdataKihonUpd_
' fills the header, defaults null columns and clears the disposer and final-disposal fields that
' MsdataSsUpd_ and MsdataLsUpd_ then refill. MsdataUnUpd_ saves each section at once and reads
' style and lock values from the msdata row, while the other msdata methods change rows only in
' memory apart from their m02/m06 address updates. SetEnableBtn_ separately switches buttons and
' function keys on or off.
Imports RALBETO.Cls_King_Const
Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

    '======================================================================
    'プロパティ
    '----------------------------------------------------------------------

    '=====================================================================

    '処理対象外動作モード
    Private Sub SetEnableBtn_(ByVal oObj As Control, ByVal bEnable As Boolean)
        ' Walks the direct children of oObj and sets Enabled on every Button and GrapeCity
        ' FunctionKey it finds. It recurses only into GroupBox children, so controls inside other
        ' containers such as panels are not reached, and oObj itself is left as it is.
        Dim oCol As IEnumerator

        oCol = oObj.Controls.GetEnumerator
        Do While oCol.MoveNext
            Dim oSet As Control
            oSet = CType(oCol.Current, Control)

            Select Case True
                Case TypeOf oSet Is System.Windows.Forms.Button
                    CType(oSet, Button).Enabled = bEnable
                Case TypeOf oSet Is GrapeCity.Win.Input.FunctionKey
                    CType(oSet, GrapeCity.Win.Input.FunctionKey).Enabled = bEnable
                Case TypeOf oSet Is GroupBox
                    SetEnableBtn_(oSet, bEnable)
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' Picks the msdata row to update for one downloaded manifest. With m_bEnv set, the manifest
    ''' number dcMno is tried first and the key only as a fallback; otherwise the key is tried first
    ''' and the manifest number second. When nothing fits, dr is a new row from dt that is not added
    ''' here; MsdataKihonUpd_ adds it later when dt is empty or the row is still Detached.
    ''' </summary>
    Private Sub MsdataTryParse_(ByVal ds As dsAspDataTableAdapters.msdataTableAdapter _
                                , ByRef dt As dsAspData.msdataDataTable _
                                , ByRef dr As dsAspData.msdataRow _
                                , ByVal iKey As Integer _
                                , ByVal dcMno As Decimal)
        '環境構築用期間処理
        If m_bEnv Then
            dt = ds.GetDataByMno(dcMno)
            If dt.Count > 0 Then
                dr = dt.Item(0)
            Else
                dt = ds.GetDataByKey(iKey)
                ' A key match that already carries a manifest number (m_no not 0) is not reused. A
                ' fresh row is made instead, and because dt is non-empty here that row stays
                ' Detached until MsdataKihonUpd_ adds it.
                If dt.Count > 0 AndAlso dt.Item(0).m_no = 0 Then
                    dr = dt.Item(0)
                Else
                    dr = dt.NewmsdataRow
                End If
            End If
        Else
            'T直後以降
            dt = ds.GetDataByKey(iKey)
            If dt.Count > 0 Then
                dr = dt.Item(0)
            Else
                dt = ds.GetDataByMno(dcMno)
                If dt.Count > 0 Then
                    dr = dt.Item(0)
                Else
                    dr = dt.NewmsdataRow
                End If
            End If
        End If

        ' report is used as a bit set, and MsdataKihonUpd_ and MsdataUnUpd_ Or flags into it. It
        ' must hold a number before those operations, so a null report starts at 0.
        If dr.IsreportNull Then dr.report = 0
    End Sub

    ''' <summary>
    ''' Keeps one msjwnet row in dtJwnet in step with the msdata row. The first existing row is
    ''' reused; otherwise a new one keyed by dr.key_num is added, with u_entry set only at creation.
    ''' dr must already hold key_num, u_date and its dates. iYb is stored as yb_code as given;
    ''' MsdataYbUpd_ yields such a value through its ByRef argument. Nothing is saved here.
    ''' </summary>
    Private Sub MsdataJwnetUpd_(ByVal dt As dsAspData.msdataDataTable _
                                , ByRef dr As dsAspData.msdataRow _
                                , ByVal drR18 As dsSanpaiWEB.dtR18Row _
                                , ByRef dtJwnet As dsAspData.msjwnetDataTable _
                                , ByVal iYb As Integer)
        Dim drJw As dsAspData.msjwnetRow = Nothing

        'JWNET取込み行の確認
        If dtJwnet.Count = 0 Then
            drJw = dtJwnet.NewmsjwnetRow
            drJw.key_num = dr.key_num
            drJw.u_entry = dr.u_date
            dtJwnet.AddmsjwnetRow(drJw)
        Else
            drJw = dtJwnet.Item(0)
        End If

        drJw.m_no = drR18.Mno
        drJw.m_date = dr.m_date
        drJw.h_edino = drR18.Hedino
        drJw.h_name = drR18.Hname
        drJw.j_name = drR18.Jname
        drJw.kindl_code = drR18.Lkind
        drJw.kindm_code = drR18.Mkind
        drJw.kinds_code = drR18.Skind
        drJw.kindt_code = drR18.Tkind
        drJw.kind_code1 = dr.kind_code
        drJw.kind_code2 = dr.name_code
        drJw.h_quant = drR18.Quant
        drJw.hun_code = drR18.UnCode
        drJw.fg_code = drR18.FgCode
        drJw.s_edino = drR18.SJedino
        drJw.s_name = drR18.SJname
        drJw.sh_code = drR18.ShCode
        ' These three columns go through the column indexer rather than the typed properties, so a
        ' DBNull date in dr is carried over as DBNull instead of raising the typed-property
        ' exception. l_date takes its value from dr's last_date column.
        drJw("s_date") = dr("s_date")
        drJw("l_date") = dr("last_date")
        drJw.s_quant = drR18.Squant
        drJw.sun_code = drR18.Suncode
        drJw("ss_date") = dr("ss_date")
        drJw.yb_code = iYb
        drJw.u_last = dr.u_date
        drJw.u_date = dr.u_date
        drJw.u_tanto = dr.u_tanto
    End Sub

    ''' <summary>
    ''' 基本情報更新
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <param name="dr"></param>
    ''' <param name="drR18"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub MsdataKihonUpd_(ByRef dt As dsAspData.msdataDataTable _
                                              , ByRef dr As dsAspData.msdataRow _
                                              , ByVal drR18 As dsSanpaiWEB.dtR18Row)

        ' Copies the header fields of the downloaded manifest into dr. It resets the columns that
        ' MsdataSsUpd_ and MsdataLsUpd_ refill, while most other columns are only defaulted when
        ' null, so locally entered values survive a repeated download. With m_bEnv set it also
        ' writes JWNET address data into m02/m06. At the end it adds dr to dt when dr is new.
        dr.h_code = drR18.db_Hcode
        '備考１（ASP(H20新規登録シートにより物理メール入力欄が追加されたことによる)物理メールがNULLの場合初期化）
        If dr.Isord_noNull Then
            dr.ord_no = ""
        End If

        'マニ区分 1:紙表示、2:電子表示
        dr.m_kbn = drR18.db_ManiKbn

        'マニフェスト種類区分
        If dr.Ismani_kbnNull Then
            dr.mani_kbn = 0
        End If
        ' CInt turns the yyyymmdd value into a number, and the custom format inserts the slashes
        ' as literals. For example, Mdate 20130212 becomes "2013/02/12". Every date below uses the
        ' same conversion; unlike Ldate and Sdate, Mdate is not checked with IsNumeric first.
        dr.m_date = CInt(drR18.Mdate).ToString("0000/00/00").ToString
        dr.m_no = drR18.Mno

        dr.j_code = drR18.db_Jcode
        If dr.IsshozokuNull Then
            dr.shozoku = ""
        End If

        dr.shimei = drR18.Hikiwata
        '02/20拡充2へ対応
        If drR18.Lkind < 70 Then
            dr.t_kbn = 0
        Else
            dr.t_kbn = -1
        End If

        '種類コード
        dr.kind_code = drR18.db_KindCode
        '品名コード
        dr.name_code = drR18.db_NameCode

        '  数量設定='2013/02/12拡充２対応
        Select Case drR18.KakuCode
            Case 1 '排出事業所
                dr.quant = drR18.Quant
                dr.un_code = drR18.db_UnCode

            Case 2 '収集運搬
                If drR18.Squant > 0 Then
                    dr.quant = drR18.Squant
                    dr.un_code = drR18.db_sUnCode
                Else
                    dr.quant = drR18.Quant
                    dr.un_code = drR18.db_UnCode
                End If

            Case Else
                If dr.IsquantNull Then
                    dr.quant = drR18.Quant
                    dr.un_code = drR18.db_UnCode
                End If
        End Select

        dr.fg_code = drR18.db_FgCode
        dr.fg_name = drR18.db_FgName

        If dr.Isyb_code1Null Then
            dr.yb_code1 = 0
            dr.yb_name1 = ""
        End If

        dr.co_code1 = drR18.db_CoCode
        dr.sh_code1 = drR18.db_ShCode
        ' TyukanKanri maps to the midd_dis text codes: 1 gives "2", 2 gives "0", 3 gives "1". Any
        ' other value, including 0, is treated like 2.
        Select Case drR18.TyukanKanri
            Case 1  '”中間処理委託”
                dr.midd_dis = "2"
            Case 2  '”中間処理”
                dr.midd_dis = "0"
            Case 3      '”処分”
                dr.midd_dis = "1"
            Case Else
                dr.midd_dis = "0"
        End Select

        If dr.Islast_disNull Then
            dr.last_dis = "0"
        End If
        If dr.Islast_s_codeNull Then
            dr.last_s_code = 0
        End If
        If dr.Islast_sj_codeNull Then
            dr.last_sj_code = 0
        End If

        ' last_date is set here only for ManiKbn 3 with a numeric Ldate. The branch below sets it
        ' again from Ldate whenever the M06 check yields 0, and in that case ManiKbn no longer
        ' matters.
        If drR18.ManiKbn = 3 AndAlso IsNumeric(drR18.Ldate) Then '完了マニフェスト
            dr.last_date = CInt(drR18.Ldate).ToString("0000/00/00").ToString
        Else
            dr.Setlast_dateNull()
        End If

        '実際に置き換えを行っていく。ただし引き継ぐものはやらない。
        If Val(CAsp.GetM06(drR18.db_Scode, drR18.db_SJcode, 11)) = 0 Then
            dr.s_code = drR18.db_Scode
            If dr.Iss_l_noNull Then
                dr.s_l_no = drR18.db_Slno
            End If
            ' When SJedino is the literal "0000000", s_tanto and s_date keep their stored values
            ' and the WEBDOWN_ERR_R194 bit is Or'ed into report instead.
            If drR18.SJedino <> "0000000" Then
                dr.s_tanto = drR18.Stanto
                If IsNumeric(drR18.Sdate) Then
                    dr.s_date = CInt(drR18.Sdate).ToString("0000/00/00")
                Else
                    dr.Sets_dateNull()
                End If
                dr.report += 0
            Else
                dr.report = dr.report Or WEBDOWN_ERR_R194
            End If
            dr.sj_code = drR18.db_SJcode
            '最終日を処分者情報から取得する
            If IsNumeric(drR18.Ldate) Then
                dr.last_date = CInt(drR18.Ldate).ToString("0000/00/00")
            Else
                dr.Setlast_dateNull()
            End If
        Else
            If dr.Iss_codeNull Then
                dr.s_code = 0
            End If
            If dr.Iss_l_noNull Then
                dr.s_l_no = 0
            End If
            If dr.Iss_tantoNull Then
                dr.s_tanto = ""
            End If
            If dr.Issj_codeNull Then
                dr.sj_code = 0
            End If
        End If
        ' ss_date is cleared and ss_scode/ss_sjcode are zeroed on every import. This way
        ' MsdataSsUpd_ sees a null ss_date and always applies the first matching R13 row; a stale
        ' stored date could otherwise block the new disposer data.
        dr.Setss_dateNull()
        If dr.Isss_placeNull Then dr.ss_place = 0
        dr.ss_scode = 0
        dr.ss_sjcode = 0
        If dr.Isss_numberNull Then dr.ss_number = ""
        If dr.Isctrt_noteNull Then dr.ctrt_note = ""
        If dr.Isa_dateNull Then dr.Seta_dateNull()
        If dr.Isd_dateNull Then dr.Setd_dateNull()
        If dr.Ise_dateNull Then dr.Sete_dateNull()
        If dr.IsprintoutNull Then dr.printout = False
        If dr.IsjizenkyogiNull Then dr.jizenkyogi = ""
        If dr.Iskei_codeNull Then dr.kei_code = 0
        If dr.Iskei_nameNull Then dr.kei_name = ""
        If dr.IsnotdispNull Then dr.notdisp = False
        '仮処理の為に事前作業として冷暗区を取得
        '02/22  書式設定（未定）
        '現場での画面では見えない仮変数つくれば
        If drR18.ManiKbn = 2 Then
            '04/02仕様変更
            '電子A票を優先したい
            '今までは　冷蔵Yだったらカラー　以外あった場合、紙
            'Ｗeb 電子A票あった場合    
            '委託料金未入力はどうやって判定？
            If CAsp.GetM01(drR18.db_Hcode, 23) Then '冷蔵
                ' For ManiKbn 2, only the M01 column 24 check, with column 23 false, leads to
                ' Style 2. Column 23 true and the fallback both give Style 1, and every other
                ' ManiKbn gets Style 3.
                dr.Style = 1 '電子Ｆ票
            ElseIf CAsp.GetM01(drR18.db_Hcode, 24) Then '冷凍
                dr.Style = 2
            Else
                dr.Style = 1
            End If
        Else
            dr.Style = 3
        End If

        '01/24Ver7.D51 仕様変更　リピート入力をした時に内容入れられるように
        dr.last_s_note = ""
        ' These notes and their use flags are reset here and refilled only by MsdataLsUpd_ and
        ' MsdataSsUpd_. Those methods must therefore run after this one, or the downloaded notes
        ' are lost.
        dr.ss_snote = ""

        dr.useLast_s_note = False
        dr.useSs_snote = False

        ' While SJ2edino is set, SJ2name is appended on a new line to an existing note_com1
        ' that does not already contain it. Only a null note gets the label prefix.
        If drR18.IsSJ2edinoNull OrElse drR18.SJ2edino = "" Then
            If dr.Isnote_com1Null Then dr.note_com1 = ""
        Else
            If dr.Isnote_com1Null Then
                dr.note_com1 = "再処分委託先：" & drR18.SJ2name
            ElseIf Not dr.note_com1.Contains(drR18.SJ2name) Then
                dr.note_com1 &= vbCrLf & drR18.SJ2name
            End If
        End If

        dr.sn_code = drR18.db_Scode
        If dr.Issn2_codeNull Then dr.sn2_code = 0
        If dr.Issf_codeNull Then dr.sf_code = 0

        dr.hina_flag = False
        If dr.Issync_numberNull Then dr.sync_number = 0
        If dr.Isshiro_numberNull Then dr.shiro_number = 0
        If dr.Isking_numNull Then dr.king_num = 0
        If dr.Isking_syncNull Then dr.king_sync = False
        If dr.Isss_tantoNull Then dr.ss_tanto = ""
        dr.ralbeto_id = m_cWeb.Get_RalbetoID
        dr.web_kbn = 9 ' WEB

        '仮保存実物移送先の変換
        Select Case drR18.KakuCode
            ' KakuCode maps to final_trader as follows: 1 gives 1, 2 gives 5, 3 gives 2, 4 gives
            ' 3, 5 gives 4, and anything else gives 0.
            Case 1
                dr.final_trader = 1
            Case 2
                dr.final_trader = 5
            Case 3
                dr.final_trader = 2
            Case 4
                dr.final_trader = 3
            Case 5
                dr.final_trader = 4
            Case Else
                dr.final_trader = 0
        End Select

        ' h_quant and s_quant always take the raw Quant and Squant with their units, independent
        ' of the quant chosen by KakuCode above.
        dr.h_quant = drR18.Quant
        dr.h_un_code = drR18.db_UnCode

        '10/01 Mod
        dr.s_quant = drR18.Squant
        dr.s_un_code = drR18.db_sUnCode

        If dr.Isfinal_co_codeNull Then dr.final_co_code = 0
        If dr.Isfinal_sh_codeNull Then dr.final_sh_code = 0

        dr.lock_kbn = drR18.SaisyuEndFlg
        If dr.Iscom_number1Null Then dr.com_number1 = ""
        If dr.Iscom_number2Null Then dr.com_number2 = ""
        If dr.Iscom_number3Null Then dr.com_number3 = ""
        If dr.Iscom_bikou1Null Then dr.com_bikou1 = ""
        If dr.Iscom_bikou2Null Then dr.com_bikou2 = ""
        If dr.Iscom_bikou3Null Then dr.com_bikou3 = ""
        If dr.Iscom_bikou4Null Then dr.com_bikou4 = ""
        If dr.Iscom_bikou5Null Then dr.com_bikou5 = ""

        ' lock_date is 180 calendar days after the registration day. For example, TourokuDay
        ' 20130212 gives 2013/08/11. CDate parses the slashed text under the current culture.
        ' MsdataUnUpd_ later copies this value into each join row.
        dr.lock_date = DateAdd(DateInterval.Day, 180, CDate(CInt(drR18.TourokuDay).ToString("0000/00/00")))

        '取得したデータから最終的に作成していく。いくらなんでも量多すぎ。
        If dr.Ism01mailNull Then dr.m01mail = "" '備考１（物理メールアドレスTEL)

        If dr.Ishimo_bikouNull Then dr.himo_bikou = "" '紐付け先備考
        dr.s_com_bikou = drR18.Smemo

        ' The JWNET name, postcode, address lines and phone are written into the m02 row keyed by
        ' db_Hcode/db_Jcode and the m06 row keyed by db_Scode/db_SJcode. This happens only when
        ' every jw_ column exists and both codes are present. Any exception is caught and ignored,
        ' so the manifest update carries on.
        If m_bEnv Then
            Using ta As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                Try
                    If CSmsdb.IsExistsField("m02", {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) Then
                        If Not drR18.Isdb_HcodeNull AndAlso Not drR18.Isdb_JcodeNull Then
                            ta.UpdateQueryM02Jwnet(drR18.Jname, drR18.Jyno, drR18.Jadr1, drR18.Jadr2, drR18.Jadr3, drR18.Jadr4, drR18.Jtel, drR18.db_Hcode, drR18.db_Jcode)
                        End If
                    End If
                    If CSmsdb.IsExistsField("m06", {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) Then
                        If Not drR18.Isdb_ScodeNull AndAlso Not drR18.Isdb_SJcodeNull Then
                            ta.UpdateQueryM06Jwnet(drR18.SJname, drR18.SJyno, drR18.SJadr1, drR18.SJadr2, drR18.SJadr3, drR18.SJadr4, drR18.SJtel, drR18.db_Scode, drR18.db_SJcode)
                        End If
                    End If
                Catch ex As Exception
                End Try
            End Using
        End If

        ' A row found by MsdataTryParse_ is already in dt and is left alone. A new row is added
        ' exactly once, either because dt is empty or because the row is still Detached after a
        ' lookup that returned rows.
        If dt.Count = 0 OrElse dr.RowState = DataRowState.Detached Then dt.Rows.Add(dr)
    End Sub

    Private Sub MsdataYbUpd_(ByRef dr As dsAspData.msdataRow _
                             , ByVal dcMno As Decimal _
                             , ByRef iYb As Integer)
        ' Only the first R02 row whose web_Mno equals dcMno is used, because of the Exit For. With
        ' no match, dr keeps its yb_code1/yb_name1 and iYb keeps the caller's value.
        ' MsdataKihonUpd_ sets yb_code1 only when it is null, so a match here always takes effect.
        Dim aDrR02() As DataRow = m_dtR02.Select("web_Mno = " & dcMno.ToString)
        Dim dtR02Row As dsSanpaiWEB.dtR02Row = Nothing
        For Each dtR02Row In aDrR02
            dr.yb_code1 = dtR02Row.db_YbCode
            dr.yb_name1 = dtR02Row.db_YbName
            iYb = dtR02Row.YbCode
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' For each R19 section of the manifest, loads or creates the msdata_un row keyed by key_num
    ''' and kukan, fills it and saves it through the table adapter. Every value is mirrored into a
    ''' MsdataJoinMsdataunRow, which is passed to m_cWeb.Edi_ReUpdate. The method also Or's section
    ''' bits into drMd.report, may replace drMd.quant, and reads drMd's Style, lock_kbn and
    ''' lock_date, so drMd must already be filled.
    ''' </summary>
    Private Sub MsdataUnUpd_(ByRef drMd As dsAspData.msdataRow _
                             , ByVal drR18 As dsSanpaiWEB.dtR18Row _
                             , ByRef dsUn As dsAspDataTableAdapters.MsdataJoinMsdataunTableAdapter _
                             , ByRef dtUn As dsAspData.MsdataJoinMsdataunDataTable _
                             , ByVal dtNow As Date)
        Dim drms_unRow As dsAspData.msdata_unRow = Nothing
        Dim dtms_unDataTable As dsAspData.msdata_unDataTable = Nothing

        Dim drMunRow As dsAspData.MsdataJoinMsdataunRow = Nothing

        Dim aDrR19() As DataRow = m_dtR19.Select("web_Mno = " & drR18.Mno.ToString)
        Dim drR19 As dsSanpaiWEB.dtR19Row = Nothing
        ' These fields are reset for each manifest. m_dcYuka sums converted valuable quantities
        ' over all sections, but m_bYuka is reassigned per section and so reflects only the last
        ' section that reaches that line. m_bMsg is only reset here.
        m_bYuka = False
        m_bMsg = False
        m_dcYuka = 0

        ' dtUn is cleared once. For an existing msdata_un row it is replaced by the adapter's
        ' result, and because the parameter is ByRef, the caller ends up holding the last table
        ' loaded.
        dtUn.Clear()

        Using ta As New dsAspDataTableAdapters.msdata_unTableAdapter
            For Each drR19 In aDrR19
                dtms_unDataTable = ta.GetDataByKey(drMd.key_num, drR19.Kukan)
                '運搬項目行数の確認
                If dtms_unDataTable.Count = 0 Then
                    drms_unRow = dtms_unDataTable.Newmsdata_unRow
                    drMunRow = dtUn.NewMsdataJoinMsdataunRow
                    drms_unRow.key_num = drMd.key_num
                    drMunRow.key_num = drMd.key_num
                    drms_unRow.kukan = drR19.Kukan
                    drMunRow.kukan = drR19.Kukan
                Else
                    drms_unRow = dtms_unDataTable.Item(0)
                    dtUn = dsUn.GetDataByKey(drms_unRow.key_num, drms_unRow.kukan)
                    If dtUn.Count = 0 Then
                        drMunRow = dtUn.NewMsdataJoinMsdataunRow
                        drMunRow.key_num = drms_unRow.key_num
                        drMunRow.kukan = drms_unRow.kukan
                    Else
                        drMunRow = dtUn(0)
                    End If
                End If

                drms_unRow.t_code = drR19.db_Tcode
                drMunRow.t_code = drms_unRow.t_code

                If drms_unRow.Ist_l_noNull Then
                    drms_unRow.t_l_no = 0
                    drMunRow.t_l_no = 0
                End If
                If drms_unRow.Ist_l_notoNull Then
                    drms_unRow.t_l_noto = 0
                    drMunRow.t_l_noto = 0
                End If

                drms_unRow.tn_code = drR19.db_Tcode
                drMunRow.tn_code = drms_unRow.tn_code

                ' When Tedino is "0000000", only t_code, t_l_no, tn_code and t_t_kbn are set, and
                ' the person, vehicle, date and quantity fields keep their stored values. Bit
                ' (kukan - 1) is also Or'ed into drMd.report; for example, kukan 3 sets the value
                ' 4.
                If drR19.Tedino = "0000000" Then
                    '運搬の伝票番号が元伝票番号と一致したら自委託
                    If drR18.db_ManiKbn = 3 AndAlso drR19.Ujkbn = 1 Then
                        drms_unRow.t_t_kbn = True '有償(1)→True
                        drMunRow.t_t_kbn = True '有償(1)→True
                    Else
                        drms_unRow.t_t_kbn = False '無償(0)→False
                        drMunRow.t_t_kbn = False '無償(0)→False
                    End If
                    '自荷降にする
                    drMd.report = drMd.report Or (1 << (drms_unRow.kukan - 1))
                Else
                    drms_unRow.tp_code = CAsp.GetMPerson(drR19.Utanto)
                    drMunRow.tp_code = drms_unRow.tp_code
                    ' When the section's EDI number equals Hedino, the person and vehicle come
                    ' from the U fields of R19; otherwise they come from the T fields. The vehicle
                    ' text is passed through GetDataKing.CutStr with length 24 in both cases.
                    If drR19.Tedino = drR18.Hedino Then
                        drms_unRow.t_tanto = drR19.Utanto
                        drMunRow.t_tanto = drms_unRow.t_tanto
                        drms_unRow.t_sha_code = CAsp.GetMcarToKey(drR19.Usyaryou)
                        drMunRow.t_sha_code = drms_unRow.t_sha_code
                        drms_unRow.t_sharyou = GetDataKing.CutStr(drR19.Usyaryou, 24)
                        drMunRow.t_sharyou = drms_unRow.t_sharyou
                    Else
                        drms_unRow.t_tanto = drR19.Ttanto
                        drMunRow.t_tanto = drms_unRow.t_tanto
                        drms_unRow.t_sha_code = CAsp.GetMcarToKey(drR19.Tsyaryou)
                        drMunRow.t_sha_code = drms_unRow.t_sha_code
                        drms_unRow.t_sharyou = GetDataKing.CutStr(drR19.Tsyaryou, 24)
                        drMunRow.t_sharyou = drms_unRow.t_sharyou
                    End If

                    ' A t_sha_code of 0 means CAsp.GetMcarToKey returned no car code, so the kind
                    ' name is looked up from UhCode. Otherwise the kind comes from the car master
                    ' through that code.
                    If drms_unRow.t_sha_code = 0 Then
                        drms_unRow.t_shasyu = CAsp.GetEdikToKname(drR19.UhCode)
                        drMunRow.T_shasyu = drms_unRow.t_shasyu
                    Else
                        drms_unRow.t_shasyu = GetDataKing.CarKindName(GetDataKing.CarKind(drms_unRow.t_sha_code))
                        drMunRow.T_shasyu = drms_unRow.t_shasyu
                    End If

                    '運搬終了（一部引渡以外の時に設定送信考慮)
                    If Val(CAsp.GetM03(drR19.db_Tcode, 11)) = 0 Then
                        '読込データ NULLの場合と処分完了以外と判断
                        If drR19.IsTdateNull OrElse drR19.Tdate = "" Then
                            ' This is reached only when Val of the M03 column 11 value for the
                            ' carrier is 0; otherwise t_date keeps its stored value. A null or
                            ' empty Tdate clears t_date, and any other Tdate is formatted like the
                            ' header dates.
                            drms_unRow.Sett_dateNull()
                            drMunRow.Sett_dateNull()
                        Else
                            drms_unRow.t_date = CInt(drR19.Tdate).ToString("0000/00/00")
                            drMunRow.t_date = drms_unRow.t_date
                        End If
                    End If
                    drms_unRow.t_yuka = drR19.Tyquant
                    drMunRow.t_yuka = drms_unRow.t_yuka

                    drms_unRow.t_yuka_un_code = drR19.db_yUnCode
                    drMunRow.t_yuka_un_code = drms_unRow.t_yuka_un_code
                    m_bYuka = drms_unRow.t_yuka > 0

                    If m_bYuka Then
                        ' The result of ConvertYkQuant_ for this section is added to the running
                        ' total only when the section's t_yuka is positive.
                        m_dcYuka += ConvertYkQuant_(drMd, drms_unRow)
                    End If
                    ' tj_code keeps the carrier code only when Ujkbn is 1; otherwise it is 0.
                    If drR19.Ujkbn = 1 Then '有償
                        drms_unRow.tj_code = drR19.db_TJcode
                        drMunRow.tj_code = drms_unRow.tj_code
                    Else
                        drms_unRow.tj_code = 0
                        drMunRow.tj_code = drms_unRow.tj_code
                    End If
                    If drR18.db_ManiKbn = 3 AndAlso drR19.Ujkbn = 1 Then
                        drms_unRow.t_t_kbn = True '有償(1)→True
                        drMunRow.t_t_kbn = True '有償(1)→True
                    Else
                        drms_unRow.t_t_kbn = False '無償(0)→False
                        drMunRow.t_t_kbn = False '無償(0)→False
                    End If
                    If drR18.db_ManiKbn = 3 AndAlso drR19.Tyquant > 0 Then
                        '完了の場合有価物区分1にする
                        drms_unRow.t_yuka_kbn = True
                        drMunRow.t_yuka_kbn = True
                    Else
                        drms_unRow.t_yuka_kbn = False
                        drMunRow.t_yuka_kbn = False
                    End If
                    drms_unRow.t_quant = drR19.Tquant
                    drMunRow.t_quant = drms_unRow.t_quant
                    drms_unRow.t_un_code = drR19.db_tUnCode
                    drMunRow.t_un_code = drms_unRow.t_un_code
                    ' The section whose kukan plus 2 equals KakuCode supplies the manifest
                    ' quantity, but only when its Tquant is positive. For example, KakuCode 3
                    ' takes section 1 and KakuCode 4 takes section 2. This overrides the quant set
                    ' in MsdataKihonUpd_.
                    If drR18.KakuCode = drms_unRow.kukan + 2 AndAlso drR19.Tquant > 0 Then
                        drMd.quant = drR19.Tquant
                        drMd.un_code = drR19.db_tUnCode
                    End If
                    drms_unRow.t_com_bikou = drR19.Tbikou
                    drMunRow.t_com_bikou = drms_unRow.t_com_bikou
                End If

                drms_unRow.u_date = dtNow
                drMunRow.u_date = drms_unRow.u_date
                drms_unRow.u_tanto = My.Settings.UserID
                drMunRow.u_tanto = drms_unRow.u_tanto

                ' A new row is attached to its table before Update so the adapter inserts it,
                ' while a loaded row is updated in place. Each section is written inside the loop,
                ' so sections already saved stay saved if a later one throws.
                If dtms_unDataTable.Count = 0 OrElse drms_unRow.RowState = DataRowState.Detached Then
                    dtms_unDataTable.Rows.Add(drms_unRow)
                End If
                ta.Update(drms_unRow)

                ' The join row receives the manifest number, style and lock values from drMd,
                ' which is why MsdataKihonUpd_ must have set them before this method runs.
                drMunRow.m_no = drMd.m_no
                drMunRow.style = drMd.Style
                drMunRow.lock_kbn = drMd.lock_kbn
                drMunRow.lock_date = drMd.lock_date
                m_cWeb.Edi_ReUpdate(drMunRow, CWebUtl.TB_MSDATAUN, 2, 1, True, False)
            Next
        End Using

        If Not dtms_unDataTable Is Nothing Then dtms_unDataTable.Dispose()
    End Sub


    ''' <summary>
    ''' Sets last_dis from the R04 rows: "1" when there are none, "0" when rows exist but none has
    ''' db_SScode above 0, and "2" when one does. With "2", the codes and note come from the last
    ''' row that has db_SScode above 0. The note is name, a space, phone, CRLF, then postcode and
    ''' the four address lines joined with no separators.
    ''' </summary>
    Private Sub MsdataLsUpd_(ByRef dr As dsAspData.msdataRow _
                             , ByVal dcMno As Decimal)
        Dim aDrR04() As DataRow = m_dtR04.Select("web_Mno = " & dcMno.ToString)
        Dim dtR04Row As dsSanpaiWEB.dtR04Row = Nothing

        Dim strNote As String = ""
        If aDrR04.GetLength(0) > 0 Then
            dr.last_dis = "0"

            For Each dtR04Row In aDrR04
                If dtR04Row.db_SScode > 0 Then
                    strNote = dtR04Row.SSname & " " & dtR04Row.SStel & vbCrLf
                    strNote += dtR04Row.SSyno & dtR04Row.SSadr1 & dtR04Row.SSadr2 _
                               & dtR04Row.SSadr3 & dtR04Row.SSadr4
                    dr.last_dis = "2"
                    dr.last_s_code = dtR04Row.db_SScode
                    dr.last_sj_code = dtR04Row.db_SSjcode
                    dr.last_s_note = strNote
                    dr.useLast_s_note = False '伝票経路表示フラグ
                End If
            Next
        Else
            dr.last_dis = "1"
        End If

    End Sub

    Private Sub MsdataSsUpd_(ByRef dr As dsAspData.msdataRow _
                             , ByVal dcMno As Decimal)
        ' Applies R13 rows in order. A row wins when ss_date is null or its SSdate is later than
        ' the stored ss_date, compared as yyyyMMdd text. After MsdataKihonUpd_ clears ss_date, the
        ' first row always applies and later rows replace it only with a later date.
        ' db_useSs_snote picks between the built address note and db_ss_snote.
        Dim aDrR13() As DataRow = m_dtR13.Select("web_Mno = " & dcMno.ToString)
        Dim dtR13Row As dsSanpaiWEB.dtR13Row = Nothing

        '処分先情報
        Dim strNote As String = ""
        Dim bUse As Boolean = False
        For Each dtR13Row In aDrR13
            If bUse OrElse dr.Isss_dateNull OrElse (dr.ss_date.ToString("yyyyMMdd") < dtR13Row.SSdate) Then
                strNote = dtR13Row.SSname & " " & dtR13Row.SStel & vbCrLf
                strNote += dtR13Row.SSyno & dtR13Row.SSadr1 & dtR13Row.SSadr2 _
                          & dtR13Row.SSadr3 & dtR13Row.SSadr4
                dr.ss_scode = dtR13Row.db_SScode
                dr.ss_sjcode = dtR13Row.db_SSjcode
                dr.ss_date = CInt(dtR13Row.SSdate).ToString("0000/00/00")
                dr.useSs_snote = dtR13Row.db_useSs_snote '伝票経路表示フラグ
                If dtR13Row.db_useSs_snote Then
                    dr.ss_snote = strNote
                Else
                    dr.ss_snote = dtR13Row.db_ss_snote
                End If
                bUse = False
            End If

            'マスタ送信処理
            '10/30 フラグごとに処理実行
            'マスタ送信処理追加 
            '=========================================================
            If m_bEnv AndAlso CSmsdb.IsExistsField("m06", {"jw_name", "jw_zip", "jw_adr1", "jw_adr2", "jw_adr3", "jw_adr4", "jw_tel"}) Then
                ' With m_bEnv set, the m06 address update runs for every R13 row, not only the
                ' winning ones. It needs the jw_ columns and both codes, and any exception is
                ' ignored.
                Using ta As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                    Try
                        If Not dtR13Row.Isdb_SScodeNull AndAlso Not dtR13Row.Isdb_SSjcodeNull Then
                            ta.UpdateQueryM06Jwnet(dtR13Row.SSname, dtR13Row.SSyno, dtR13Row.SSadr1, dtR13Row.SSadr2, dtR13Row.SSadr3, dtR13Row.SSadr4, dtR13Row.SStel, dtR13Row.db_SScode, dtR13Row.db_SSjcode)
                        End If
                    Catch ex As Exception
                    End Try
                End Using
            End If
            '=========================================================
        Next

    End Sub

    ''' <summary>
    ''' RenNo 1 to 3 fill com_number1 to com_number3, and other numbers are ignored. When several
    ''' rows share a number, the last one wins. Numbers without a row keep their stored value, which
    ''' MsdataKihonUpd_ defaults to "" only when null.
    ''' </summary>
    Private Sub MsdataRenUpd_(ByRef dr As dsAspData.msdataRow _
                              , ByVal dcMno As Decimal)
        Dim aDrR05() As DataRow = m_dtR05.Select("web_Mno = " & dcMno.ToString)
        Dim dtR05Row As dsSanpaiWEB.dtR05Row = Nothing

        For Each dtR05Row In aDrR05
            Select Case dtR05Row.RenNo
                Case 1
                    dr.com_number1 = dtR05Row.RenNum
                Case 2
                    dr.com_number2 = dtR05Row.RenNum
                Case 3
                    dr.com_number3 = dtR05Row.RenNum
            End Select
        Next
    End Sub

    ''' <summary>
    ''' BikouNo 1 to 5 fill com_bikou1 to com_bikou5, and other numbers are ignored. Duplicates
    ''' resolve to the last row, and missing numbers keep their stored text.
    ''' </summary>
    Private Sub MsdataMemoUpd_(ByRef dr As dsAspData.msdataRow _
                               , ByVal dcMno As Decimal)
        Dim aDrR06() As DataRow = m_dtR06.Select("web_Mno = " & dcMno.ToString)
        Dim dtR06Row As dsSanpaiWEB.dtR06Row = Nothing

        For Each dtR06Row In aDrR06
            Select Case dtR06Row.BikouNo
                Case 1
                    dr.com_bikou1 = dtR06Row.Bikou
                Case 2
                    dr.com_bikou2 = dtR06Row.Bikou
                Case 3
                    dr.com_bikou3 = dtR06Row.Bikou
                Case 4
                    dr.com_bikou4 = dtR06Row.Bikou
                Case 5
                    dr.com_bikou5 = dtR06Row.Bikou
            End Select
        Next
    End Sub
End Class
