''' <summary>
''' Extends the inherited web download form for one customer: it appends a fixed suffix to the
''' window caption on load and overrides MsdataKihonUpd_ to fill the header fields of an msdata row
''' from one downloaded R18 row. The override copies most values straight from the R18 row. It fills
''' null columns with defaults, so values already on an existing row are kept. It also derives codes
''' such as the waste class, the intermediate-treatment flag, the final trader and a lock date. At
''' the end it attaches the row to the table when needed.
''' </summary>
Public Class frmWebDownloadEx
    Inherits RALBETO.frmWebDownload

    ''' <summary>
    ''' Appends the suffix to whatever caption the inherited form already carries.
    ''' </summary>
    Private Sub frmWebDownloadEx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " 大本紙料様向け"
    End Sub

    ''' <summary>
    ''' dr may be a new detached row or one already in dt. That is why many columns are written only
    ''' when they are null, while others are overwritten on every call.
    ''' </summary>
    Protected Overloads Overrides Sub MsdataKihonUpd_(ByRef dt As RALBETO.dsAspData.msdataDataTable, ByRef dr As RALBETO.dsAspData.msdataRow, ByVal drR18 As dsSanpaiWEB.dtR18Row)


        '伝票基本部処理振分け
        'マニフェスト区分
        dr.h_code = drR18.db_Hcode

        If dr.Isord_noNull Then
            dr.ord_no = ""
        End If

        dr.m_kbn = drR18.db_ManiKbn
        If dr.Ismani_kbnNull Then dr.mani_kbn = 0
        ' CInt needs a numeric Mdate, or it throws. The custom format copies the slashes
        ' literally, so an eight-digit yyyymmdd value gets a slash after its fourth and sixth
        ' digits.
        dr.m_date = CInt(drR18.Mdate).ToString("0000/00/00").ToString
        dr.m_no = drR18.Mno
        dr.j_code = drR18.db_Jcode
        If dr.IsshozokuNull Then dr.shozoku = ""
        dr.shimei = drR18.Hikiwata
        '30.09.25 add 廃棄区分の追加
        If drR18.Lkind < 70 Then

            '30.12.16 一般廃棄物
            dr.t_kbn = 0
        Else
            '30.09.19 特管廃棄物区分を追加
            dr.t_kbn = -1

        End If
        ' Lkind values below 70 give class 0 and all others give -1. For example, 69 gives 0 and
        ' 70 gives -1.
        dr.kind_code = drR18.db_KindCode
        dr.name_code = drR18.db_NameCode
        '30.08.05  引合単位を優先に変更
        Select Case drR18.KakuCode
            Case 1
                dr.quant = drR18.Quant
                dr.un_code = drR18.db_UnCode
            Case 2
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
        '13/03/27 中間管理 修正 ----------------------------------------------------------
        Select Case drR18.TyukanKanri
            Case 1
                dr.midd_dis = "2"
            Case 2
                dr.midd_dis = "0"
            Case 3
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
        ' On the branch taken when the M06 lookup yields zero, last_date is set again further down
        ' from Ldate alone, whatever ManiKbn is.
        If drR18.ManiKbn = 3 AndAlso IsNumeric(drR18.Ldate) Then
            dr.last_date = CInt(drR18.Ldate).ToString("0000/00/00").ToString
        Else
            dr.Setlast_dateNull()
        End If

        ' A lookup result that Val reads as zero takes the discharger fields from R18. Any other
        ' result keeps the row's own values and only defaults those that are null.
        If Val(CAsp.GetM06(drR18.db_Scode, drR18.db_SJcode, 11)) = 0 Then
            dr.s_code = drR18.db_Scode
            If dr.Iss_l_noNull Then
                dr.s_l_no = drR18.db_Slno
            End If

            ' The all-zero site number marks an unregistered discharge site. That case sets bit 5
            ' (value 32) in report and leaves the tanto and date fields untouched.
            If drR18.SJedino <> "0000000" Then
                dr.s_tanto = drR18.Stanto
                If IsNumeric(drR18.Sdate) Then
                    dr.s_date = CInt(drR18.Sdate).ToString("0000/00/00")
                Else
                    dr.Sets_dateNull()
                End If
                dr.report = dr.report + 0
            Else
                '排出事業場未登録
                dr.report = dr.report Or 2 ^ 5
            End If

            dr.sj_code = drR18.db_SJcode

            If IsNumeric(drR18.Ldate) Then
                dr.last_date = CInt(drR18.Ldate).ToString("0000/00/00")
            Else
                dr.Setlast_dateNull()
            End If
        Else
            If dr.Iss_codeNull Then dr.s_code = 0
            If dr.Iss_l_noNull Then dr.s_l_no = 0

            If dr.Iss_tantoNull Then dr.s_tanto = ""
            If dr.Issj_codeNull Then dr.sj_code = 0
        End If
        ' The ss_ date and code columns are reset on every call, while place and number keep any
        ' existing value.
        dr.Setss_dateNull()
        If dr.Isss_placeNull Then
            dr.ss_place = 0
        End If
        dr.ss_scode = 0
        dr.ss_sjcode = 0
        If dr.Isss_numberNull Then
            dr.ss_number = ""
        End If
        If dr.Isctrt_noteNull Then
            dr.ctrt_note = ""
        End If
        If dr.Isa_dateNull Then dr.Seta_dateNull()
        If dr.Isd_dateNull Then dr.Setd_dateNull()
        If dr.Ise_dateNull Then dr.Sete_dateNull()
        If dr.IsprintoutNull Then dr.printout = False
        If dr.IsjizenkyogiNull Then dr.jizenkyogi = ""
        If dr.Iskei_codeNull Then dr.kei_code = 0
        If dr.Iskei_nameNull Then dr.kei_name = ""
        If dr.IsnotdispNull Then
            dr.notdisp = False
        End If
        ' ManiKbn 2 gives Style 0, and every other ManiKbn gives Style 3.
        If drR18.ManiKbn = 2 Then
            dr.Style = 0
        Else
            dr.Style = 3
        End If

        ' The two note texts and their use flags are cleared each time, so earlier text does not
        ' carry over.
        dr.last_s_note = ""
        dr.ss_snote = ""
        dr.useLast_s_note = False
        dr.useSs_snote = False

        ' A new note gets the label plus the name. An existing note gets only the name, added on a
        ' new line when the note does not already hold it.
        If drR18.IsSJ2edinoNull OrElse drR18.SJ2edino = "" Then
            If dr.Isnote_com1Null Then
                dr.note_com1 = ""
            End If
        Else
            If dr.Isnote_com1Null Then
                dr.note_com1 = "再処分委託先：" & drR18.SJ2name
            ElseIf Not dr.note_com1.Contains(drR18.SJ2name) Then
                dr.note_com1 = dr.note_com1 & vbCrLf & drR18.SJ2name
            End If
        End If
        ' sn_code follows db_Scode on both branches of the M06 check, even when s_code was kept.
        dr.sn_code = drR18.db_Scode
        If dr.Issn2_codeNull Then dr.sn2_code = 0
        If dr.Issf_codeNull Then dr.sf_code = 0

        dr.hina_flag = False
        If dr.Issync_numberNull Then dr.sync_number = 0
        If dr.Isshiro_numberNull Then dr.shiro_number = 0

        If dr.Isking_numNull Then dr.king_num = 0
        If dr.Isking_syncNull Then dr.king_sync = False
        If dr.Isss_tantoNull Then dr.ss_tanto = ""
        ' Every row written here is stamped with the current RALBETO id and web_kbn 9.
        dr.ralbeto_id = m_cWeb.Get_RalbetoID
        dr.web_kbn = 9
        '30.08.04 最終処分情報
        '30.08.06 最終処分は、大本紙料の属性とする
        Select Case drR18.KakuCode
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
        ' Both raw quantities are stored here no matter which one was chosen for quant above.
        dr.h_quant = drR18.Quant
        dr.h_un_code = drR18.db_UnCode
        dr.s_quant = drR18.Squant
        dr.s_un_code = drR18.db_sUnCode
        If dr.Isfinal_co_codeNull Then
            dr.final_co_code = 0
        End If
        If dr.Isfinal_sh_codeNull Then
            dr.final_sh_code = 0
        End If
        ' Any nonzero end flag locks the row.
        dr.lock_kbn = drR18.SaisyuEndFlg <> 0

        If dr.Iscom_number1Null Then dr.com_number1 = ""
        If dr.Iscom_number2Null Then dr.com_number2 = ""
        If dr.Iscom_number3Null Then dr.com_number3 = ""
        If dr.Iscom_bikou1Null Then dr.com_bikou1 = ""
        If dr.Iscom_bikou2Null Then dr.com_bikou2 = ""
        If dr.Iscom_bikou3Null Then dr.com_bikou3 = ""
        If dr.Iscom_bikou4Null Then dr.com_bikou4 = ""
        If dr.Iscom_bikou5Null Then dr.com_bikou5 = ""

        ' TourokuDay goes through the same yyyymmdd formatting and then CDate, so the lock date
        ' falls 180 days after registration.
        dr.lock_date = DateAdd(DateInterval.Day, 180, CDate(CInt(drR18.TourokuDay).ToString("0000/00/00")))

        If dr.Ism01mailNull Then dr.m01mail = ""
        If dr.Ishimo_bikouNull Then dr.himo_bikou = ""
        dr.s_com_bikou = drR18.Smemo

        ' DataRowCollection.Add throws for a row that already belongs to a table. A row that is
        ' already attached is therefore only updated in place.
        If dt.Count = 0 OrElse dr.RowState = DataRowState.Detached Then
            dt.Rows.Add(dr)
        End If
    End Sub
End Class
